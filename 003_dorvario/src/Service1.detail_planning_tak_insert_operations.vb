' Wraps a set of SOAP web-service operations for detail planning, machine analysis, automatic stop
' reasons, module settings and TAK data insert-table reports, all sent through the inherited
' SoapHttpClientProtocol. Each operation comes in up to three call styles: a blocking function
' over Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async pair over
' InvokeAsync. Every style passes the blocking method's name as a string, so the base class reads
' that method's SoapDocumentMethodAttribute. On the event path, a lazily created delegate field
' hands completion to a private On…OperationCompleted handler, which raises the matching
' …Completed event. The first element of the returned object array is cast to Boolean, DataSet or
' String.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub Onfensavo_create_detail_planning_16_1_77OperationCompleted(ByVal arg As Object)
        ' Tests the hidden field Visual Basic declares for the …Completed event. When nothing is
        ' subscribed, the completion is dropped, so neither the result nor any Error reaches the
        ' caller. Handlers must be attached before the operation finishes, not after.
        If (Not (Me.fensavo_create_detail_planning_16_1_77CompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the handler is used as a SendOrPostCallback.
            ' InvokeAsync posts an InvokeCompletedEventArgs to it, so the cast holds for
            ' completions started through this class's InvokeAsync calls.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged into the
            ' operation-specific args type. The event is raised on the synchronization context
            ' that was current when InvokeAsync was called, such as a UI thread, so handlers there
            ' may touch that context's objects.
            RaiseEvent fensavo_create_detail_planning_16_1_77Completed(Me, New fensavo_create_detail_planning_16_1_77CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_detail_planning_bundle_book"& _ 
        "ed_machine_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_detail_planning_bundle_booked_machine_id( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal bundle_no As Integer,  _
                ByVal booked_machine_id As String _
            ) As Boolean
        ' Blocks the calling thread until the response arrives or the inherited Timeout expires.
        ' The array is matched by position to this method's parameters, so its order must follow
        ' the signature exactly. A SOAP fault surfaces here as SoapException and a transport
        ' failure as WebException.
        Dim results() As Object = Me.Invoke("fensavo_update_detail_planning_bundle_booked_machine_id", New Object() {company_id, company_key, bundle_no, booked_machine_id})
        ' The proxy declares no ByRef parameters, so results holds only the return value at index
        ' 0. The Boolean is passed back unchanged, and the proxy adds no check of its own.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_detail_planning_bundle_booked_machine_id( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal bundle_no As Integer,  _
                ByVal booked_machine_id As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object _
            ) As System.IAsyncResult
        ' Returns at once with an IAsyncResult. The callback runs on a thread-pool thread, not on
        ' the caller's context as the Async event path does, and asyncState comes back as
        ' IAsyncResult.AsyncState. The argument array must match the one in the blocking method.
        Return Me.BeginInvoke("fensavo_update_detail_planning_bundle_booked_machine_id", New Object() {company_id, company_key, bundle_no, booked_machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_detail_planning_bundle_booked_machine_id(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits if the call has not finished, and rethrows here any fault or transport error from
        ' the call. Errors from a Begin call therefore surface only when End is called. The
        ' asyncResult must come from the Begin method of this same operation, because the next
        ' line assumes a Boolean result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_detail_planning_bundle_booked_machine_idAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal bundle_no As Integer,  _
                ByVal booked_machine_id As String _
            )
        ' Forwards with a Nothing userState. The base class needs a distinct userState for each
        ' call outstanding at the same time, so calling this overload again before the first call
        ' completes raises InvalidOperationException.
        Me.fensavo_update_detail_planning_bundle_booked_machine_idAsync(company_id, company_key, bundle_no, booked_machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_detail_planning_bundle_booked_machine_idAsync( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal bundle_no As Integer,  _
                ByVal booked_machine_id As String,  _
                ByVal userState As Object _
            )
        ' The completion delegate is created once and then reused by every later call on this
        ' instance. If two threads race here, both assign an equivalent delegate to the same
        ' method, so the result is the same either way.
        If (Me.fensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted Is Nothing) Then
            Me.fensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted = AddressOf Me.Onfensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted
        End If
        ' Captures the current synchronization context and returns without waiting. userState
        ' identifies the call for CancelAsync, and a cancelled call completes with Cancelled set
        ' to True. Its parameter list must stay identical to those of the blocking and Begin
        ' methods.
        Me.InvokeAsync("fensavo_update_detail_planning_bundle_booked_machine_id", New Object() {company_id, company_key, bundle_no, booked_machine_id}, Me.fensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed InvokeAsync call of this operation. It is reached only through the
    ''' delegate wired in the Async overload, never directly.
    ''' </summary>
    Private Sub Onfensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted(ByVal arg As Object)
        ' Checks the event's subscriber field, not the delegate field tested in the Async
        ' overload. Those are separate fields: one holds the callback for the base class, the
        ' other holds the user's handlers.
        If (Not (Me.fensavo_update_detail_planning_bundle_booked_machine_idCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds a new args object for each completion, so handlers for overlapping calls each
            ' see their own Results and UserState.
            RaiseEvent fensavo_update_detail_planning_bundle_booked_machine_idCompleted(Me, New fensavo_update_detail_planning_bundle_booked_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_analysis_16_1_77", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_machine_analysis_16_1_77( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal machine_id_from As String,  _
                ByVal machine_id_to As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal bolOrder_by_machine_id As Boolean _
            ) As System.Data.DataSet
        ' Sends fifteen values in signature order. The paired from/to arguments and the dates go
        ' out as strings without parsing or validation here, so their format is whatever the
        ' service expects. Swapping two adjacent strings would still compile and be sent.
        Dim results() As Object = Me.Invoke("fensavo_report_machine_analysis_16_1_77", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, bolOrder_by_machine_id})
        ' The DataSet is rebuilt from the XML in the response. If the response carries no DataSet,
        ' results(0) is Nothing, the cast yields Nothing, and callers must test for it before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_machine_analysis_16_1_77( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal machine_id_from As String,  _
                ByVal machine_id_to As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal bolOrder_by_machine_id As Boolean,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object _
            ) As System.IAsyncResult
        ' Adding or reordering a parameter of this operation means changing five places alike: the
        ' blocking function, Begin, both Async overloads, and the arrays inside them.
        Return Me.BeginInvoke("fensavo_report_machine_analysis_16_1_77", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, bolOrder_by_machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_machine_analysis_16_1_77(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Pairs only with Beginfensavo_report_machine_analysis_16_1_77. A result from another
        ' operation's Begin call would make the DataSet cast below fail or misread.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any exception from the request has already been rethrown by EndInvoke, so reaching this
        ' line means a response was received.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_machine_analysis_16_1_77Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal machine_id_from As String,  _
                ByVal machine_id_to As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal bolOrder_by_machine_id As Boolean _
            )
        ' With no userState, only one call of this report can be pending on this instance at a
        ' time. Pass a unique object through the other overload to run several at once.
        Me.fensavo_report_machine_analysis_16_1_77Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, bolOrder_by_machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_machine_analysis_16_1_77Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal machine_id_from As String,  _
                ByVal machine_id_to As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal bolOrder_by_machine_id As Boolean,  _
                ByVal userState As Object _
            )
        ' Uses the same lazy delegate wiring as the other operations, but with its own field, so
        ' each operation's completions reach only its own handler.
        If (Me.fensavo_report_machine_analysis_16_1_77OperationCompleted Is Nothing) Then
            Me.fensavo_report_machine_analysis_16_1_77OperationCompleted = AddressOf Me.Onfensavo_report_machine_analysis_16_1_77OperationCompleted
        End If
        ' All fifteen arguments are captured in the array before the call returns. Later changes
        ' to the caller's variables do not affect the request.
        Me.InvokeAsync("fensavo_report_machine_analysis_16_1_77", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, bolOrder_by_machine_id}, Me.fensavo_report_machine_analysis_16_1_77OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the posted completion for the machine-analysis report and forwards it to
    ''' …16_1_77Completed subscribers.
    ''' </summary>
    Private Sub Onfensavo_report_machine_analysis_16_1_77OperationCompleted(ByVal arg As Object)
        ' When there are no subscribers, the deserialized DataSet is discarded with the args
        ' object.
        If (Not (Me.fensavo_report_machine_analysis_16_1_77CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet sits inside Results as an Object. The operation-specific args type wraps
            ' it for subscribers.
            RaiseEvent fensavo_report_machine_analysis_16_1_77Completed(Me, New fensavo_report_machine_analysis_16_1_77CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_automatic_stop_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_automatic_stop_reasons(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' Only company_id and company_key are sent, so whatever this operation does is decided on
        ' the server from those two values.
        Dim results() As Object = Me.Invoke("fensavo_set_automatic_stop_reasons", New Object() {company_id, company_key})
        ' The returned Boolean is the only feedback the caller gets. No DataSet or message
        ' accompanies it.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_set_automatic_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two values plus the standard callback and state, following the same Begin pattern as the
        ' other operations.
        Return Me.BeginInvoke("fensavo_set_automatic_stop_reasons", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_set_automatic_stop_reasons(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Must be called exactly once for each Begin call, or the operation's result and any
        ' exception are never observed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the sole element of the results array, as in the blocking form.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_automatic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the full overload with a Nothing userState.
        Me.fensavo_set_automatic_stop_reasonsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_automatic_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field is set on first use and stays for the life of the proxy instance.
        If (Me.fensavo_set_automatic_stop_reasonsOperationCompleted Is Nothing) Then
            Me.fensavo_set_automatic_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_set_automatic_stop_reasonsOperationCompleted
        End If
        ' The two-element array must match the blocking method's two parameters in order.
        Me.InvokeAsync("fensavo_set_automatic_stop_reasons", New Object() {company_id, company_key}, Me.fensavo_set_automatic_stop_reasonsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the automatic-stop-reasons operation, reached through the delegate
    ''' set in the Async overload.
    ''' </summary>
    Private Sub Onfensavo_set_automatic_stop_reasonsOperationCompleted(ByVal arg As Object)
        ' Without subscribers, a failed call is lost here silently rather than thrown.
        If (Not (Me.fensavo_set_automatic_stop_reasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any fault from the request. Subscribers should check it and Cancelled
            ' before using the Boolean in Results.
            RaiseEvent fensavo_set_automatic_stop_reasonsCompleted(Me, New fensavo_set_automatic_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_module_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal module_name As String) As System.Data.DataSet
        ' special_function travels as an XML integer and the other arguments as strings.
        ' machine_id and module_name are sent exactly as given, with no trimming or defaulting
        ' here.
        Dim results() As Object = Me.Invoke("fensavo_get_module_settings", New Object() {company_id, company_key, machine_id, special_function, module_name})
        ' Returns the service's DataSet, or Nothing when the response holds none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_module_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal module_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values in the same order as the blocking call, followed by callback and
        ' asyncState.
        Return Me.BeginInvoke("fensavo_get_module_settings", New Object() {company_id, company_key, machine_id, special_function, module_name}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_module_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the request finishes if it is still running, then rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast assumes asyncResult came from Beginfensavo_get_module_settings.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal module_name As String)
        ' Delegates to the userState overload with Nothing, so only one such call can be
        ' outstanding per instance.
        Me.fensavo_get_module_settingsAsync(company_id, company_key, machine_id, special_function, module_name, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_module_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal special_function As Integer, ByVal module_name As String, ByVal userState As Object)
        ' Initializes the module-settings completion delegate on first use.
        If (Me.fensavo_get_module_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_module_settingsOperationCompleted = AddressOf Me.Onfensavo_get_module_settingsOperationCompleted
        End If
        ' Returns immediately. The DataSet arrives later through
        ' fensavo_get_module_settingsCompleted on the captured context.
        Me.InvokeAsync("fensavo_get_module_settings", New Object() {company_id, company_key, machine_id, special_function, module_name}, Me.fensavo_get_module_settingsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the base class's completion into the module-settings event.
    ''' </summary>
    Private Sub Onfensavo_get_module_settingsOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nothing listens.
        If (Not (Me.fensavo_get_module_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards UserState so a handler can tell which of several outstanding requests
            ' finished.
            RaiseEvent fensavo_get_module_settingsCompleted(Me, New fensavo_get_module_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_insert_table_16_1_78", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_table_16_1_78( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            ) As String
        ' Sends twenty-one values, including dsMachine_id, which is written into the request body
        ' as XML. The operation name string is the only thing that tells this operation apart from
        ' its siblings with identical signatures below. Copying a member without updating every
        ' name string would silently call a different server operation.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_table_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
        ' The String result is returned as received. Nothing is parsed or checked here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_TAK_data_insert_table_16_1_78( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object _
            ) As System.IAsyncResult
        ' dsMachine_id is serialized when the request body is written, which on this path can
        ' happen after Begin returns. The caller should leave the DataSet unchanged until End
        ' completes.
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_table_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_TAK_data_insert_table_16_1_78(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any failure from the request, including a fault raised while the DataSet
        ' argument was being written.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A missing string element comes back as Nothing rather than an empty string, so callers
        ' should handle both.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_16_1_78Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            )
        ' Forwards with a Nothing userState. The same single-outstanding-call limit applies as for
        ' the other Async overloads.
        Me.fensavo_report_TAK_data_insert_table_16_1_78Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_16_1_78Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal userState As Object _
            )
        ' Each TAK variant keeps its own completion delegate field, so completions from different
        ' variants never share a handler.
        If (Me.fensavo_report_TAK_data_insert_table_16_1_78OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_table_16_1_78OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_table_16_1_78OperationCompleted
        End If
        ' As with Begin, the request body, including dsMachine_id, may be written after this
        ' returns. Keep the DataSet unchanged until the Completed event fires.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_table_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_table_16_1_78OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the captured context once the 16_1_78 request finishes, fails or is cancelled.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_insert_table_16_1_78OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the returned string and any error are discarded.
        If (Not (Me.fensavo_report_TAK_data_insert_table_16_1_78CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results in the 16_1_78 args type. Handlers for the sibling TAK operations
            ' do not receive it.
            RaiseEvent fensavo_report_TAK_data_insert_table_16_1_78Completed(Me, New fensavo_report_TAK_data_insert_table_16_1_78CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_insert_table_20_0_16", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_table_20_0_16( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            ) As String
        ' Same twenty-one values and order as the 16_1_78 form, but addressed to the 20_0_16
        ' operation by name, so the server may treat the same arguments differently.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_table_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
        ' The single results element is cast straight to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_TAK_data_insert_table_20_0_16( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object _
            ) As System.IAsyncResult
        ' The argument array here must stay in step with the blocking 20_0_16 method's signature,
        ' because the base class maps values by position.
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_table_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_TAK_data_insert_table_20_0_16(ByVal asyncResult As System.IAsyncResult) As String
        ' Pairs only with Beginfensavo_report_TAK_data_insert_table_20_0_16. An IAsyncResult from
        ' a sibling TAK Begin call would still cast, since all return String, and would yield that
        ' sibling's result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing when the response carries no string element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_16Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            )
        ' Same forwarding as the other parameterless-state overloads, with the same
        ' one-call-at-a-time limit.
        Me.fensavo_report_TAK_data_insert_table_20_0_16Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_16Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal userState As Object _
            )
        ' Initializes the 20_0_16 completion delegate once per proxy instance.
        If (Me.fensavo_report_TAK_data_insert_table_20_0_16OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_table_20_0_16OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_table_20_0_16OperationCompleted
        End If
        ' Returns at once. The result arrives through
        ' fensavo_report_TAK_data_insert_table_20_0_16Completed.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_table_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_table_20_0_16OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the 20_0_16 operation only.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_insert_table_20_0_16OperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, the result is dropped and no exception is raised anywhere.
        If (Not (Me.fensavo_report_TAK_data_insert_table_20_0_16CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error and Cancelled through, so handlers must check them before trusting
            ' Results.
            RaiseEvent fensavo_report_TAK_data_insert_table_20_0_16Completed(Me, New fensavo_report_TAK_data_insert_table_20_0_16CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_insert_table_20_0_17", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_table_20_0_17( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            ) As String
        ' Identical argument list, sent to the 20_0_17 operation. The name string in this call, in
        ' Begin and in the Async overload must all read 20_0_17 to stay consistent.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_table_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
        ' The String reply is returned untouched.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_TAK_data_insert_table_20_0_17( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal callback As System.AsyncCallback,  _
                ByVal asyncState As Object _
            ) As System.IAsyncResult
        ' dsMachine_id should not be modified until the matching End call, since it may still be
        ' read while the request is written.
        Return Me.BeginInvoke("fensavo_report_TAK_data_insert_table_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_TAK_data_insert_table_20_0_17(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for and finalizes the 20_0_17 request, rethrowing its failure if there was one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast to String holds for any IAsyncResult from a TAK Begin call, so using the
        ' matching Begin method matters.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_17Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            )
        ' Supplies Nothing as userState to the full overload below.
        Me.fensavo_report_TAK_data_insert_table_20_0_17Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_17Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String,  _
                ByVal userState As Object _
            )
        ' Lazily assigns the 20_0_17 completion delegate.
        If (Me.fensavo_report_TAK_data_insert_table_20_0_17OperationCompleted Is Nothing) Then
            Me.fensavo_report_TAK_data_insert_table_20_0_17OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_table_20_0_17OperationCompleted
        End If
        ' The completion is posted to the context captured here, typically the calling UI thread.
        Me.InvokeAsync("fensavo_report_TAK_data_insert_table_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_table_20_0_17OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the posted InvokeCompletedEventArgs into the 20_0_17 event.
    ''' </summary>
    Private Sub Onfensavo_report_TAK_data_insert_table_20_0_17OperationCompleted(ByVal arg As Object)
        ' Does nothing when there are no listeners.
        If (Not (Me.fensavo_report_TAK_data_insert_table_20_0_17CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each completion gets a fresh args object that carries its own UserState.
            RaiseEvent fensavo_report_TAK_data_insert_table_20_0_17Completed(Me, New fensavo_report_TAK_data_insert_table_20_0_17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_TAK_data_insert_table_20_0_18", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_TAK_data_insert_table_20_0_18( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal department_from As String,  _
                ByVal department_to As String,  _
                ByVal category_from As String,  _
                ByVal category_to As String,  _
                ByVal zone_from As String,  _
                ByVal zone_to As String,  _
                ByVal dsMachine_id As System.Data.DataSet,  _
                ByVal start_date As String,  _
                ByVal stop_date As String,  _
                ByVal username As String,  _
                ByVal shift_from As String,  _
                ByVal shift_to As String,  _
                ByVal tool_id_from As String,  _
                ByVal tool_id_to As String,  _
                ByVal group_by_term As String,  _
                ByVal intFrom_availability_level As Integer,  _
                ByVal intTo_availability_level As Integer,  _
                ByVal part_from As String,  _
                ByVal part_to As String _
            ) As String
        ' Sends the same twenty-one values to the 20_0_18 operation and blocks until the reply,
        ' throwing SoapException on a fault and WebException on a transport error.
        Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_table_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
        ' Returns the first and only results element as a String, which is Nothing if the reply
        ' held none.
        Return CType(results(0),String)
    End Function
    
End Class
