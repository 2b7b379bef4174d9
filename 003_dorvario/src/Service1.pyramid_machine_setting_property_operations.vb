' Client-side SOAP proxy members that send each remote operation to the web service through the
' base SoapHttpClientProtocol and turn the reply into a typed value. An operation can come in up
' to four shapes: a blocking call built on Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and two Async overloads built on InvokeAsync that report back through a Completed
' event. The Async shapes share per-operation state in the class: a callback field filled on first
' use, and a private handler that turns the base class's InvokeCompletedEventArgs into the
' operation's own event arguments. Every call packs its arguments into an object array in
' parameter order, and each typed call reads its return value from element zero of the result
' array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the unique work-order number request without blocking. The method returns at once,
    ''' and the outcome arrives later through the matching Completed event, which the handler below
    ''' raises. The payload is just company_id and company_key, sent in that order.
    ''' </summary>
    Public Overloads Sub fensavo_get_unique_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The completion delegate is created once and then reused by every later asynchronous call
        ' of this operation on the same proxy instance. Later calls skip the assignment because
        ' the field is no longer Nothing.
        If (Me.fensavo_get_unique_work_order_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_unique_work_order_noOperationCompleted = AddressOf Me.Onfensavo_get_unique_work_order_noOperationCompleted
        End If
        ' InvokeAsync serializes the two arguments, sends the request, and posts the completion
        ' delegate through the synchronization context captured at call time, so in a UI
        ' application the handler runs on the calling thread. userState comes back untouched in
        ' the event arguments, so the handler can tell which call finished.
        Me.InvokeAsync("fensavo_get_unique_work_order_no", New Object() {company_id, company_key}, Me.fensavo_get_unique_work_order_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion notice for the unique work-order request. The parameter
    ''' is typed Object because SendOrPostCallback requires it, and the cast below relies on the
    ''' base class passing InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub Onfensavo_get_unique_work_order_noOperationCompleted(ByVal arg As Object)
        ' VB stores the event's subscriber list in the hidden field with the Event suffix. When
        ' nothing is attached, the result and any error are silently dropped and nothing is
        ' thrown.
        If (Not (Me.fensavo_get_unique_work_order_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they are into the
            ' operation-specific arguments. A handler must check Error and Cancelled before it
            ' trusts the results.
            RaiseEvent fensavo_get_unique_work_order_noCompleted(Me, New fensavo_get_unique_work_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the signed-in employee lookup to its SOAP action. Literal use with the Wrapped style
    ''' sends the four parameters as child elements of one request element named after the
    ''' operation. Renaming a parameter here therefore changes the XML element name the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_signed_in_15_2_164", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_employee_signed_in_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal erp_connection_type As Integer) As System.Data.DataSet
        ' Invoke blocks until the reply is read, and it throws on a SOAP fault or a transport
        ' failure instead of returning. Example: ("C1", "K1", "E7", 2) is packed in that order,
        ' and erp_connection_type goes out as an integer element.
        Dim results() As Object = Me.Invoke("fensavo_get_employee_signed_in_15_2_164", New Object() {company_id, company_key, strEmployee, erp_connection_type})
        ' The method has no ByRef parameters, so the result array holds only the return value. If
        ' the reply carries no DataSet, element zero is Nothing and CType passes Nothing through
        ' to the caller.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same lookup on the IAsyncResult pattern. callback runs when the reply arrives,
    ''' asyncState is exposed as AsyncState, and the returned handle must later be handed to the End
    ''' method below.
    ''' </summary>
    Public Function Beginfensavo_get_employee_signed_in_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal erp_connection_type As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_employee_signed_in_15_2_164", New Object() {company_id, company_key, strEmployee, erp_connection_type}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call started by the Begin method. EndInvoke waits if the reply has not arrived
    ''' yet, and it rethrows any failure of the call, so errors surface here and not in the
    ''' callback.
    ''' </summary>
    Public Function Endfensavo_get_employee_signed_in_15_2_164(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without userState: it forwards Nothing, so several of these calls running at once
    ''' cannot be told apart in the Completed handler by their state.
    ''' </summary>
    Public Overloads Sub fensavo_get_employee_signed_in_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal erp_connection_type As Integer)
        Me.fensavo_get_employee_signed_in_15_2_164Async(company_id, company_key, strEmployee, erp_connection_type, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the employee lookup. The DataSet arrives through the Completed event
    ''' instead of as a return value.
    ''' </summary>
    Public Overloads Sub fensavo_get_employee_signed_in_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal strEmployee As String, ByVal erp_connection_type As Integer, ByVal userState As Object)
        If (Me.fensavo_get_employee_signed_in_15_2_164OperationCompleted Is Nothing) Then
            Me.fensavo_get_employee_signed_in_15_2_164OperationCompleted = AddressOf Me.Onfensavo_get_employee_signed_in_15_2_164OperationCompleted
        End If
        ' The four values are packed in the same order as in the blocking call. The base class
        ' finds the attributed method by the operation name and maps the array onto that method's
        ' parameters by position.
        Me.InvokeAsync("fensavo_get_employee_signed_in_15_2_164", New Object() {company_id, company_key, strEmployee, erp_connection_type}, Me.fensavo_get_employee_signed_in_15_2_164OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_employee_signed_in_15_2_164OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the employee DataSet and any error from this call are discarded.
        If (Not (Me.fensavo_get_employee_signed_in_15_2_164CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_employee_signed_in_15_2_164Completed(Me, New fensavo_get_employee_signed_in_15_2_164CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action string is split with &amp; _ only to keep the line short. The compiler joins the
    ''' pieces into one constant, which must match the server's action for the card-number update
    ''' character for character.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_complementary_pyramid_info_by_" & _ 
        "card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_complementary_pyramid_info_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal p_order_no As Integer, ByVal strCard_no As String) As String
        ' Example: order 42 with card "A1" sends p_order_no as the integer 42 and strCard_no as
        ' the text "A1", both after the two credential strings.
        Dim results() As Object = Me.Invoke("fensavo_set_complementary_pyramid_info_by_card_no", New Object() {company_id, company_key, p_order_no, strCard_no})
        ' The string reply is returned exactly as received. If the element is absent the result is
        ' Nothing, so callers cannot count on non-empty text.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' asyncState is a convenient place to carry the order number, so the callback knows which card
    ''' update finished.
    ''' </summary>
    Public Function Beginfensavo_set_complementary_pyramid_info_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal p_order_no As Integer, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_set_complementary_pyramid_info_by_card_no", New Object() {company_id, company_key, p_order_no, strCard_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The CType only unwraps the Object element into a String. Any failure of the call has already
    ''' been thrown by EndInvoke before this line runs.
    ''' </summary>
    Public Function Endfensavo_set_complementary_pyramid_info_by_card_no(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with a Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_set_complementary_pyramid_info_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order_no As Integer, ByVal strCard_no As String)
        Me.fensavo_set_complementary_pyramid_info_by_card_noAsync(company_id, company_key, p_order_no, strCard_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the cached completion delegate with every other asynchronous card-number update
    ''' started on this proxy.
    ''' </summary>
    Public Overloads Sub fensavo_set_complementary_pyramid_info_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order_no As Integer, ByVal strCard_no As String, ByVal userState As Object)
        If (Me.fensavo_set_complementary_pyramid_info_by_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_set_complementary_pyramid_info_by_card_noOperationCompleted = AddressOf Me.Onfensavo_set_complementary_pyramid_info_by_card_noOperationCompleted
        End If
        ' The Integer order number is boxed into the object array. The base class serializes it by
        ' the parameter's declared type, so its position must match p_order_no.
        Me.InvokeAsync("fensavo_set_complementary_pyramid_info_by_card_no", New Object() {company_id, company_key, p_order_no, strCard_no}, Me.fensavo_set_complementary_pyramid_info_by_card_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_set_complementary_pyramid_info_by_card_noOperationCompleted(ByVal arg As Object)
        ' Handlers see the server's string reply or the call's error; unsubscribed results are
        ' dropped here.
        If (Not (Me.fensavo_set_complementary_pyramid_info_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_set_complementary_pyramid_info_by_card_noCompleted(Me, New fensavo_set_complementary_pyramid_info_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up a work order by machine_id, card_no and work_order_no. All three are strings, so a
    ''' number such as 1001 is sent as the text "1001", not converted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_work_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String) As System.Data.DataSet
        ' Five parameters map to five array slots. A parameter added to the signature must also be
        ' added to this array and to the Begin and Async variants, or the request goes out without
        ' that element.
        Dim results() As Object = Me.Invoke("fensavo_get_work_order", New Object() {company_id, company_key, machine_id, card_no, work_order_no})
        ' The DataSet is rebuilt on the client from the schema and data in the reply, so its
        ' tables and columns are whatever the server returned.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Carries the same five values as the blocking call, followed by the IAsyncResult plumbing.
    ''' </summary>
    Public Function Beginfensavo_get_work_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_work_order", New Object() {company_id, company_key, machine_id, card_no, work_order_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the handle from the matching Begin call. Any failure of the lookup is thrown
    ''' from here.
    ''' </summary>
    Public Function Endfensavo_get_work_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the work-order lookup with no caller state.
    ''' </summary>
    Public Overloads Sub fensavo_get_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String)
        Me.fensavo_get_work_orderAsync(company_id, company_key, machine_id, card_no, work_order_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Any userState may be passed through; it is returned unchanged in the event arguments.
    ''' </summary>
    Public Overloads Sub fensavo_get_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal userState As Object)
        If (Me.fensavo_get_work_orderOperationCompleted Is Nothing) Then
            Me.fensavo_get_work_orderOperationCompleted = AddressOf Me.Onfensavo_get_work_orderOperationCompleted
        End If
        ' Each call sends a separate request, so several lookups can be outstanding at once. Their
        ' completions arrive in whatever order the server answers.
        Me.InvokeAsync("fensavo_get_work_order", New Object() {company_id, company_key, machine_id, card_no, work_order_no}, Me.fensavo_get_work_orderOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_work_orderOperationCompleted(ByVal arg As Object)
        ' Raises the work-order event only when a handler is attached; otherwise the DataSet and
        ' any error are lost.
        If (Not (Me.fensavo_get_work_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_work_orderCompleted(Me, New fensavo_get_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the internal activity action list filtered by show_finished, activity_owner and
    ''' selection_owner. The attribute's action text is two pieces that the compiler joins into one
    ''' constant.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_15_" & _ 
        "2_165", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_action_list_15_2_165(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String) As System.Data.DataSet
        ' show_finished is serialized as an XML boolean, so True goes out as "true" and False as
        ' "false". The two owner strings follow in declared order.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_15_2_165", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner})
        ' The result is element zero of the reply, or Nothing when the server returned no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same five inputs as the blocking call; asyncState comes back as AsyncState on the returned
    ''' handle.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_action_list_15_2_165(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_15_2_165", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and returns the action-list DataSet, rethrowing any failure of the call.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_action_list_15_2_165(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing state to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_action_list_15_2_165Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String)
        Me.fensavo_get_internal_activity_action_list_15_2_165Async(company_id, company_key, show_finished, activity_owner, selection_owner, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_internal_activity_action_list_15_2_165Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal userState As Object)
        ' The delegate is bound lazily, so the first asynchronous action-list call on each proxy
        ' instance creates it.
        If (Me.fensavo_get_internal_activity_action_list_15_2_165OperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_action_list_15_2_165OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_15_2_165OperationCompleted
        End If
        ' The Boolean flag is boxed into the array between the credentials and the owner strings,
        ' matching the parameter order.
        Me.InvokeAsync("fensavo_get_internal_activity_action_list_15_2_165", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner}, Me.fensavo_get_internal_activity_action_list_15_2_165OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_internal_activity_action_list_15_2_165OperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when no handler listens.
        If (Not (Me.fensavo_get_internal_activity_action_list_15_2_165CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_internal_activity_action_list_15_2_165Completed(Me, New fensavo_get_internal_activity_action_list_15_2_165CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads part-type property settings for machine_ids, part_no and part_type_record_no.
    ''' machine_ids is passed through as a single string, and the client does not split or check it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_setting_part_type_propert" & _ 
        "y", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_setting_part_type_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal part_no As String, ByVal part_type_record_no As Integer) As System.Data.DataSet
        ' Example: ("C1", "K1", "M1", "P9", 5) sends record number 5 as an integer after the two
        ' strings.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_setting_part_type_property", New Object() {company_id, company_key, machine_ids, part_no, part_type_record_no})
        ' A missing DataSet in the reply gives Nothing, which callers must handle before they read
        ' any tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the property lookup; keep the returned handle for the End call.
    ''' </summary>
    Public Function Beginfensavo_get_machine_setting_part_type_property(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal part_no As String, ByVal part_type_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_setting_part_type_property", New Object() {company_id, company_key, machine_ids, part_no, part_type_record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the property DataSet, or throws the fault the call produced.
    ''' </summary>
    Public Function Endfensavo_get_machine_setting_part_type_property(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without state; it delegates with Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_setting_part_type_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal part_no As String, ByVal part_type_record_no As Integer)
        Me.fensavo_get_machine_setting_part_type_propertyAsync(company_id, company_key, machine_ids, part_no, part_type_record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous property lookup shares one cached delegate per proxy instance.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_setting_part_type_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_ids As String, ByVal part_no As String, ByVal part_type_record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_get_machine_setting_part_type_propertyOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_setting_part_type_propertyOperationCompleted = AddressOf Me.Onfensavo_get_machine_setting_part_type_propertyOperationCompleted
        End If
        ' The five values keep the same positions as in the blocking call.
        Me.InvokeAsync("fensavo_get_machine_setting_part_type_property", New Object() {company_id, company_key, machine_ids, part_no, part_type_record_no}, Me.fensavo_get_machine_setting_part_type_propertyOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_setting_part_type_propertyOperationCompleted(ByVal arg As Object)
        ' The event fires only when a subscriber exists.
        If (Not (Me.fensavo_get_machine_setting_part_type_propertyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_setting_part_type_propertyCompleted(Me, New fensavo_get_machine_setting_part_type_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads machine settings for the machine view using machine_id, part_type_record_link, part_no
    ''' and show_all_machines. Together with the credentials, six values go out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_settings_machine_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_settings_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_machines As Boolean) As System.Data.DataSet
        ' The order is string, string, string, integer, string, boolean. Moving show_all_machines
        ' ahead of part_no in this array would make the send fail, because the base class
        ' serializes each slot by the type of the parameter at that position.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_settings_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link, part_no, show_all_machines})
        ' The machine-view DataSet is unwrapped from element zero; it is Nothing when the server
        ' sends none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' asyncState can hold the machine_id, so the callback knows which view finished.
    ''' </summary>
    Public Function Beginfensavo_get_machine_settings_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_machines As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_settings_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link, part_no, show_all_machines}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the machine-view call and rethrows any failure from it.
    ''' </summary>
    Public Function Endfensavo_get_machine_settings_machine_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the machine-view read without caller state.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_settings_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_machines As Boolean)
        Me.fensavo_get_machine_settings_machine_viewAsync(company_id, company_key, machine_id, part_type_record_link, part_no, show_all_machines, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the cached completion delegate once the first call has set it.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_settings_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_machines As Boolean, ByVal userState As Object)
        If (Me.fensavo_get_machine_settings_machine_viewOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_settings_machine_viewOperationCompleted = AddressOf Me.Onfensavo_get_machine_settings_machine_viewOperationCompleted
        End If
        ' Passes the six values in declared order to the background request.
        Me.InvokeAsync("fensavo_get_machine_settings_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link, part_no, show_all_machines}, Me.fensavo_get_machine_settings_machine_viewOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_settings_machine_viewOperationCompleted(ByVal arg As Object)
        ' No subscriber means the machine-view result is not delivered anywhere.
        If (Not (Me.fensavo_get_machine_settings_machine_viewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_settings_machine_viewCompleted(Me, New fensavo_get_machine_settings_machine_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a material cancellation from card, machine, part, reporting resource, operation
    ''' number and work order, and returns a Boolean outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_cancellation_Pyramid", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_material_cancellation_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strPart_no As String, ByVal strErp_reporting_resource As String, ByVal iOp_number As Integer, ByVal strWo As String) As Boolean
        ' Eight values are packed. Example: ("C1", "K1", "A1", "M1", "P9", "R1", 10, "W5") sends
        ' iOp_number as the integer 10, and every other input as text.
        Dim results() As Object = Me.Invoke("fensavo_create_material_cancellation_Pyramid", New Object() {company_id, company_key, strCard_no, strMachine_id, strPart_no, strErp_reporting_resource, iOp_number, strWo})
        ' A Nothing element would become False under CType to Boolean, so a missing value reads
        ' the same as a False reply from the server.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the cancellation; the Boolean is only available after the End call.
    ''' </summary>
    Public Function Beginfensavo_create_material_cancellation_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strPart_no As String, ByVal strErp_reporting_resource As String, ByVal iOp_number As Integer, ByVal strWo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_material_cancellation_Pyramid", New Object() {company_id, company_key, strCard_no, strMachine_id, strPart_no, strErp_reporting_resource, iOp_number, strWo}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unwraps the Boolean with the same Nothing-to-False conversion as the blocking call, after
    ''' rethrowing any failure.
    ''' </summary>
    Public Function Endfensavo_create_material_cancellation_Pyramid(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards all eight inputs with a Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_create_material_cancellation_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strPart_no As String, ByVal strErp_reporting_resource As String, ByVal iOp_number As Integer, ByVal strWo As String)
        Me.fensavo_create_material_cancellation_PyramidAsync(company_id, company_key, strCard_no, strMachine_id, strPart_no, strErp_reporting_resource, iOp_number, strWo, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_create_material_cancellation_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strPart_no As String, ByVal strErp_reporting_resource As String, ByVal iOp_number As Integer, ByVal strWo As String, ByVal userState As Object)
        ' Binds the cancellation completion handler on the first asynchronous use.
        If (Me.fensavo_create_material_cancellation_PyramidOperationCompleted Is Nothing) Then
            Me.fensavo_create_material_cancellation_PyramidOperationCompleted = AddressOf Me.Onfensavo_create_material_cancellation_PyramidOperationCompleted
        End If
        ' The eight values keep the same positions as in the blocking call; iOp_number stays
        ' seventh.
        Me.InvokeAsync("fensavo_create_material_cancellation_Pyramid", New Object() {company_id, company_key, strCard_no, strMachine_id, strPart_no, strErp_reporting_resource, iOp_number, strWo}, Me.fensavo_create_material_cancellation_PyramidOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_material_cancellation_PyramidOperationCompleted(ByVal arg As Object)
        ' Delivers the cancellation outcome only to attached handlers.
        If (Not (Me.fensavo_create_material_cancellation_PyramidCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_material_cancellation_PyramidCompleted(Me, New fensavo_create_material_cancellation_PyramidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads the last process value for one record number and returns it as a string. The client
    ''' does not parse or convert the text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_opc_last_process_value_by_record" & _ 
        "_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_opc_last_process_value_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
        ' Example: record_no 7 sends the integer 7 after the two credential strings.
        Dim results() As Object = Me.Invoke("fensavo_get_opc_last_process_value_by_record_no", New Object() {company_id, company_key, record_no})
        ' Returns the reply text, or Nothing when the element is absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form of the process-value read.
    ''' </summary>
    Public Function Beginfensavo_get_opc_last_process_value_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_opc_last_process_value_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the process-value reply and returns it as a string.
    ''' </summary>
    Public Function Endfensavo_get_opc_last_process_value_by_record_no(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Overload without state.
    ''' </summary>
    Public Overloads Sub fensavo_get_opc_last_process_value_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_get_opc_last_process_value_by_record_noAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate for the process-value completion is cached on first use.
    ''' </summary>
    Public Overloads Sub fensavo_get_opc_last_process_value_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_get_opc_last_process_value_by_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_opc_last_process_value_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_opc_last_process_value_by_record_noOperationCompleted
        End If
        ' Sends three values: two credential strings and the integer record number.
        Me.InvokeAsync("fensavo_get_opc_last_process_value_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_opc_last_process_value_by_record_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_opc_last_process_value_by_record_noOperationCompleted(ByVal arg As Object)
        ' The string result is handed only to existing subscribers.
        If (Not (Me.fensavo_get_opc_last_process_value_by_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_opc_last_process_value_by_record_noCompleted(Me, New fensavo_get_opc_last_process_value_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a DataTable of edited part-type property settings from the machine view and returns a
    ''' Boolean outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_setting_part_type_prop" & _ 
        "erty_from_machine_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_setting_part_type_property_from_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable) As Boolean
        ' The DataTable is serialized with its schema and rows. It needs a non-empty TableName,
        ' because DataTable serialization refuses a table with no name.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_setting_part_type_property_from_machine_view", New Object() {company_id, company_key, data})
        ' As with the other Boolean calls, a missing reply element converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The table is serialized when the request is sent, so it should not be changed before that
    ''' has happened.
    ''' </summary>
    Public Function Beginfensavo_update_machine_setting_part_type_property_from_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_machine_setting_part_type_property_from_machine_view", New Object() {company_id, company_key, data}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the update's Boolean outcome, or throws the call's failure.
    ''' </summary>
    Public Function Endfensavo_update_machine_setting_part_type_property_from_machine_view(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards the table with a Nothing state.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_setting_part_type_property_from_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable)
        Me.fensavo_update_machine_setting_part_type_property_from_machine_viewAsync(company_id, company_key, data, Nothing)
    End Sub
    
    ''' <summary>
    ''' The table reference is placed in the argument array and serialized by the base class as part
    ''' of the request.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_setting_part_type_property_from_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal userState As Object)
        If (Me.fensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted = AddressOf Me.Onfensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted
        End If
        ' Three values go out: the two credential strings and the table.
        Me.InvokeAsync("fensavo_update_machine_setting_part_type_property_from_machine_view", New Object() {company_id, company_key, data}, Me.fensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted(ByVal arg As Object)
        ' The update outcome reaches the caller only through an attached handler.
        If (Not (Me.fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_machine_setting_part_type_property_from_machine_viewCompleted(Me, New fensavo_update_machine_setting_part_type_property_from_machine_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Calls the test operation, which has no return value. The attribute still binds it to its own
    ''' SOAP action with the same Literal, Wrapped settings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_test_asynch_call", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub fensavo_test_asynch_call(ByVal company_id As String, ByVal company_key As String)
        ' The result array is ignored, but Invoke still blocks until the reply arrives and throws
        ' on a fault, so this call is synchronous despite the operation's name.
        Me.Invoke("fensavo_test_asynch_call", New Object() {company_id, company_key})
    End Sub
    
End Class
