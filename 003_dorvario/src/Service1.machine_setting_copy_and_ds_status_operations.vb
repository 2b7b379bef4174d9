' Client-side calls for a group of remote SOAP operations on the Service1 proxy: seeding and
' copying per-machine part settings, checking a card number, finding machines by an ERP resource,
' two stop-reason report variants, and three status exchanges that send a DataSet and get one
' back. Most operations come as a set of four: a blocking method built on Invoke, a Begin/End pair
' built on BeginInvoke/EndInvoke, and an event-based Async method built on InvokeAsync. The Async
' method routes completion through a private handler into a public Completed event. Every path
' packs the arguments into an Object array in parameter order and reads the reply from a results
' array. In that array, index 0 holds the return value and, for the DataSet exchanges, index 1
' holds the DataSet sent back. The only state the members share is one lazily created completion
' delegate per operation, kept on the instance and reused by later Async calls.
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
        ''' Starts the internal activity checklist query without blocking. The twenty-four values
        ''' travel positionally, so the array built below must keep the same order as the parameter
        ''' list. rows goes as an Integer array, and every other filter value goes as text.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_id_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal userState As Object)
            ' The completion delegate is built only on the first Async call for this operation and
            ' then kept on the instance, so later calls reuse it instead of allocating a new one.
            ' Concurrent calls therefore share one handler and are told apart only by their
            ' userState.
            If (Me.fensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted
            End If
            ' InvokeAsync returns at once. The handler below runs when the reply or a failure
            ' arrives, posted through the AsyncOperation the base class captures for this call, so
            ' in a UI application it runs back on the calling context.
            Me.InvokeAsync("fensavo_get_internal_activity_checklist_action_id_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, Me.fensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion data into the typed event args. The test reads the
        ''' hidden backing field VB creates for the Event declaration. With no subscriber the reply
        ''' is dropped, and so is any error, because errors are reported here rather than thrown.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this handler an InvokeCompletedEventArgs boxed as Object, so
                ' the cast holds for calls started through the Async method above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Subscribers
                ' must check Error and Cancelled before using the returned data, since a failed
                ' call still raises this event.
                RaiseEvent fensavo_get_internal_activity_checklist_action_id_23_1_0Completed(Me, New fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapAction string is split across two lines with &amp; _ and joins into one value.
        ''' Any stray character at the break would change the action the server matches on. With
        ''' Literal use and Wrapped style, the request element is named after the operation, and
        ''' each parameter becomes a child element named after the VB parameter. Renaming a
        ''' parameter therefore changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_machine_setting_add_empty_part_s"& _ 
            "ettings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_machine_setting_add_empty_part_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal part_type_id As Integer) As Boolean
            ' Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException; nothing here catches either.
            Dim results() As Object = Me.Invoke("fensavo_machine_setting_add_empty_part_settings", New Object() {company_id, company_key, machine_id, part_no, part_type_id})
            ' The Boolean result sits at index 0. Under Option Strict Off the conversion is also
            ' explicit, so a Nothing in that slot becomes False rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns immediately with an IAsyncResult. The callback, if given, runs on a worker
        ''' thread rather than through the captured context that the Async method uses, so UI code
        ''' must marshal back itself.
        ''' </summary>
        Public Function Beginfensavo_machine_setting_add_empty_part_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal part_type_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_machine_setting_add_empty_part_settings", New Object() {company_id, company_key, machine_id, part_no, part_type_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from the matching Begin call. EndInvoke blocks if the call has
        ''' not finished and rethrows the failure of the remote call here.
        ''' </summary>
        Public Function Endfensavo_machine_setting_add_empty_part_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so its completion cannot be
        ''' matched to a particular call by state.
        ''' </summary>
        Public Overloads Sub fensavo_machine_setting_add_empty_part_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal part_type_id As Integer)
            Me.fensavo_machine_setting_add_empty_part_settingsAsync(company_id, company_key, machine_id, part_no, part_type_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods. Passing a distinct userState per
        ''' concurrent call is what lets the Completed event, and the base class, tell the calls
        ''' apart.
        ''' </summary>
        Public Overloads Sub fensavo_machine_setting_add_empty_part_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal part_type_id As Integer, ByVal userState As Object)
            If (Me.fensavo_machine_setting_add_empty_part_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_machine_setting_add_empty_part_settingsOperationCompleted = AddressOf Me.Onfensavo_machine_setting_add_empty_part_settingsOperationCompleted
            End If
            ' Array order here must match the blocking and Begin variants; all three send the same
            ' five values to the same operation.
            Me.InvokeAsync("fensavo_machine_setting_add_empty_part_settings", New Object() {company_id, company_key, machine_id, part_no, part_type_id}, Me.fensavo_machine_setting_add_empty_part_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the empty-settings call only when a handler is attached;
        ''' otherwise the outcome is discarded silently.
        ''' </summary>
        Private Sub Onfensavo_machine_setting_add_empty_part_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_machine_setting_add_empty_part_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_machine_setting_add_empty_part_settingsCompleted(Me, New fensavo_machine_setting_add_empty_part_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Copies settings for one machine from a source part and type to a target part and type.
        ''' Because the values bind by position and both type ids are Integers, swapping the from
        ''' and to pairs would compile and copy in the wrong direction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_machine_setting_copy_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_machine_setting_copy_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_part_no As String, ByVal from_part_type_id As Integer, ByVal to_part_no As String, ByVal to_part_type_id As Integer) As Boolean
            ' Example: copying on machine "M1" from part "A" type 1 to part "B" type 2 sends
            ' {company_id, company_key, "M1", "A", 1, "B", 2} in exactly that order.
            Dim results() As Object = Me.Invoke("fensavo_machine_setting_copy_settings", New Object() {company_id, company_key, machine_id, from_part_no, from_part_type_id, to_part_no, to_part_type_id})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the copy. The seven values are listed in the same order as in the
        ''' blocking call, followed by the callback and the caller's state object.
        ''' </summary>
        Public Function Beginfensavo_machine_setting_copy_settings(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_part_no As String, ByVal from_part_type_id As Integer, ByVal to_part_no As String, ByVal to_part_type_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_machine_setting_copy_settings", New Object() {company_id, company_key, machine_id, from_part_no, from_part_type_id, to_part_no, to_part_type_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same Boolean the blocking copy would, read from index 0 after EndInvoke has
        ''' rethrown any failure.
        ''' </summary>
        Public Function Endfensavo_machine_setting_copy_settings(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without state; it forwards Nothing, so completions from several such calls look
        ''' alike in the event.
        ''' </summary>
        Public Overloads Sub fensavo_machine_setting_copy_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_part_no As String, ByVal from_part_type_id As Integer, ByVal to_part_no As String, ByVal to_part_type_id As Integer)
            Me.fensavo_machine_setting_copy_settingsAsync(company_id, company_key, machine_id, from_part_no, from_part_type_id, to_part_no, to_part_type_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_machine_setting_copy_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_part_no As String, ByVal from_part_type_id As Integer, ByVal to_part_no As String, ByVal to_part_type_id As Integer, ByVal userState As Object)
            If (Me.fensavo_machine_setting_copy_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_machine_setting_copy_settingsOperationCompleted = AddressOf Me.Onfensavo_machine_setting_copy_settingsOperationCompleted
            End If
            ' The captured userState is returned untouched in the Completed event args, so callers
            ' can attach their own context to this copy request.
            Me.InvokeAsync("fensavo_machine_setting_copy_settings", New Object() {company_id, company_key, machine_id, from_part_no, from_part_type_id, to_part_no, to_part_type_id}, Me.fensavo_machine_setting_copy_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data for the copy operation. An error or a cancellation arrives
        ''' here as data inside the event args, not as an exception.
        ''' </summary>
        Private Sub Onfensavo_machine_setting_copy_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_machine_setting_copy_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_machine_setting_copy_settingsCompleted(Me, New fensavo_machine_setting_copy_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the server about a card number and gets a single Boolean back. Only the three
        ''' string values are sent; no local check is made on strCard_no.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_card_no_was_started_earlier", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_card_no_was_started_earlier(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Boolean
            ' Blocking call; an empty or Nothing card number is sent as-is and left to the server
            ' to interpret.
            Dim results() As Object = Me.Invoke("fensavo_card_no_was_started_earlier", New Object() {company_id, company_key, strCard_no})
            ' Index 0 carries the answer; a Nothing there would convert to False, which looks the
            ' same as a real False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the card check and returns at once; the result is collected later through the
        ''' matching End call.
        ''' </summary>
        Public Function Beginfensavo_card_no_was_started_earlier(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_card_no_was_started_earlier", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call; any remote failure is thrown
        ''' from here.
        ''' </summary>
        Public Function Endfensavo_card_no_was_started_earlier(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Stateless overload forwarding Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_card_no_was_started_earlierAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_card_no_was_started_earlierAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' First Async call creates and stores the completion delegate; all later card checks on
        ''' this instance reuse it.
        ''' </summary>
        Public Overloads Sub fensavo_card_no_was_started_earlierAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_card_no_was_started_earlierOperationCompleted Is Nothing) Then
                Me.fensavo_card_no_was_started_earlierOperationCompleted = AddressOf Me.Onfensavo_card_no_was_started_earlierOperationCompleted
            End If
            ' The three values go out in the same order as in the blocking method.
            Me.InvokeAsync("fensavo_card_no_was_started_earlier", New Object() {company_id, company_key, strCard_no}, Me.fensavo_card_no_was_started_earlierOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the card-check Completed event if anyone listens; the Boolean is carried inside
        ''' the Results array.
        ''' </summary>
        Private Sub Onfensavo_card_no_was_started_earlierOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_card_no_was_started_earlierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_card_no_was_started_earlierCompleted(Me, New fensavo_card_no_was_started_earlierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up machines by an ERP resource search string and returns the server's DataSet. The
        ''' shape of its tables is decided by the server, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_with_erp_resource", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_with_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal search_erp_resource As String) As System.Data.DataSet
            ' Blocking call with the three string values in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_with_erp_resource", New Object() {company_id, company_key, search_erp_resource})
            ' CType on a Nothing reference yields Nothing, so callers must check for a missing
            ' DataSet before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the callback receives the IAsyncResult to pass to the End method.
        ''' </summary>
        Public Function Beginfensavo_get_machine_with_erp_resource(ByVal company_id As String, ByVal company_key As String, ByVal search_erp_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_with_erp_resource", New Object() {company_id, company_key, search_erp_resource}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same index-0 DataSet conversion as the blocking call, after EndInvoke has rethrown any
        ''' error.
        ''' </summary>
        Public Function Endfensavo_get_machine_with_erp_resource(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_with_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_erp_resource As String)
            Me.fensavo_get_machine_with_erp_resourceAsync(company_id, company_key, search_erp_resource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup shared by every Async call of this lookup on the instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_with_erp_resourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_erp_resource As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_with_erp_resourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_with_erp_resourceOperationCompleted = AddressOf Me.Onfensavo_get_machine_with_erp_resourceOperationCompleted
            End If
            ' Starts the lookup; the DataSet reaches subscribers inside the Results array of the
            ' event args.
            Me.InvokeAsync("fensavo_get_machine_with_erp_resource", New Object() {company_id, company_key, search_erp_resource}, Me.fensavo_get_machine_with_erp_resourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds typed args only when a handler exists, so an unobserved lookup result is
        ''' discarded.
        ''' </summary>
        Private Sub Onfensavo_get_machine_with_erp_resourceOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_with_erp_resourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_with_erp_resourceCompleted(Me, New fensavo_get_machine_with_erp_resourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stop-reason report taking twenty values. Dates travel as strings, so their format is
        ''' whatever the server parses. type_of_date and the two availability levels are the only
        ''' Integers and bind by position among the strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stopreason_analys_16_1_67", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys_16_1_67(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
            ' The array order must mirror the parameter list exactly. Moving one string, such as
            ' shift_from, would shift every later value into the wrong server parameter without
            ' any compile error.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_16_1_67", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level})
            ' Returns the report DataSet from index 0, or Nothing if the server sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form with the same twenty values followed by the callback and state.
        ''' </summary>
        Public Function Beginfensavo_report_stopreason_analys_16_1_67(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stopreason_analys_16_1_67", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the report call; remote errors surface here rather than in the callback.
        ''' </summary>
        Public Function Endfensavo_report_stopreason_analys_16_1_67(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty values plus Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_stopreason_analys_16_1_67Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
            Me.fensavo_report_stopreason_analys_16_1_67Async(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the report's completion delegate on first use.
        ''' </summary>
        Public Overloads Sub fensavo_report_stopreason_analys_16_1_67Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
            If (Me.fensavo_report_stopreason_analys_16_1_67OperationCompleted Is Nothing) Then
                Me.fensavo_report_stopreason_analys_16_1_67OperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_16_1_67OperationCompleted
            End If
            ' Same twenty-value order as the blocking and Begin forms.
            Me.InvokeAsync("fensavo_report_stopreason_analys_16_1_67", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, Me.fensavo_report_stopreason_analys_16_1_67OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the report's results, error, cancel flag and state to Completed subscribers when
        ''' any are attached.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analys_16_1_67OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_stopreason_analys_16_1_67CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stopreason_analys_16_1_67Completed(Me, New fensavo_report_stopreason_analys_16_1_67CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Second stop-reason report with the same parameter list as the one above. Only the
        ''' operation name and action differ, so a change to one report's signature does not carry
        ''' over to the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_stopreason_analys_20_0_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stopreason_analys_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
            ' Twenty values in the same order as the other report; the server chooses the report
            ' by operation name alone.
            Dim results() As Object = Me.Invoke("fensavo_report_stopreason_analys_20_0_23", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level})
            ' The DataSet at index 0 is returned, or Nothing if the slot is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of this report variant; the callback and state come after the twenty values.
        ''' </summary>
        Public Function Beginfensavo_report_stopreason_analys_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_stopreason_analys_20_0_23", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends this report call; the IAsyncResult must come from this variant's Begin method, not
        ''' the other report's.
        ''' </summary>
        Public Function Endfensavo_report_stopreason_analys_20_0_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Stateless overload for this variant.
        ''' </summary>
        Public Overloads Sub fensavo_report_stopreason_analys_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
            Me.fensavo_report_stopreason_analys_20_0_23Async(company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy creation of this variant's own delegate, separate from the other report's.
        ''' </summary>
        Public Overloads Sub fensavo_report_stopreason_analys_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal user_language As String, ByVal system_language As String, ByVal start_date As String, ByVal stop_date As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal type_of_date As Integer, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
            If (Me.fensavo_report_stopreason_analys_20_0_23OperationCompleted Is Nothing) Then
                Me.fensavo_report_stopreason_analys_20_0_23OperationCompleted = AddressOf Me.Onfensavo_report_stopreason_analys_20_0_23OperationCompleted
            End If
            ' Sends the twenty values to this variant's operation name.
            Me.InvokeAsync("fensavo_report_stopreason_analys_20_0_23", New Object() {company_id, company_key, username, user_language, system_language, start_date, stop_date, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, type_of_date, from_availability_level, to_availability_level}, Me.fensavo_report_stopreason_analys_20_0_23OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this variant's Completed event with the raw results passed through.
        ''' </summary>
        Private Sub Onfensavo_report_stopreason_analys_20_0_23OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_stopreason_analys_20_0_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_stopreason_analys_20_0_23Completed(Me, New fensavo_report_stopreason_analys_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet plus a log flag and receives a Boolean and a replacement DataSet. ds is
        ''' ByRef because the reply overwrites the caller's variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ds_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ds_status(ByRef ds As System.Data.DataSet, ByVal log As Boolean) As Boolean
            ' The outgoing ds is serialized into the request, so edits made to it after this point
            ' do not reach the server.
            Dim results() As Object = Me.Invoke("fensavo_ds_status", New Object() {ds, log})
            ' results(1) holds the DataSet returned for the ByRef parameter. It is a fresh object
            ' built from the reply, so other references to the original DataSet do not see the
            ' server's changes. A Nothing reply sets the caller's variable to Nothing.
            ds = CType(results(1),System.Data.DataSet)
            ' ds is reassigned before returning, so the caller's variable is updated even when the
            ' Boolean is False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' ds is ByVal here because the updated DataSet only becomes available in the End call.
        ''' </summary>
        Public Function Beginfensavo_ds_status(ByVal ds As System.Data.DataSet, ByVal log As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ds_status", New Object() {ds, log}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef ds receives the DataSet the server sent back, at index 1 of the results.
        ''' </summary>
        Public Function Endfensavo_ds_status(ByVal asyncResult As System.IAsyncResult, ByRef ds As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Assigned before the Boolean is returned, just as in the blocking form.
            ds = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_ds_statusAsync(ByVal ds As System.Data.DataSet, ByVal log As Boolean)
            Me.fensavo_ds_statusAsync(ds, log, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup for the status exchange.
        ''' </summary>
        Public Overloads Sub fensavo_ds_statusAsync(ByVal ds As System.Data.DataSet, ByVal log As Boolean, ByVal userState As Object)
            If (Me.fensavo_ds_statusOperationCompleted Is Nothing) Then
                Me.fensavo_ds_statusOperationCompleted = AddressOf Me.Onfensavo_ds_statusOperationCompleted
            End If
            ' Sends the DataSet and the log flag; the returned DataSet arrives only through the
            ' event args.
            Me.InvokeAsync("fensavo_ds_status", New Object() {ds, log}, Me.fensavo_ds_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The whole Results array is passed on, so both the Boolean at index 0 and the returned
        ''' DataSet at index 1 reach the event args.
        ''' </summary>
        Private Sub Onfensavo_ds_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ds_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ds_statusCompleted(Me, New fensavo_ds_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the same in-and-out DataSet exchange as fensavo_ds_status, but without the log
        ''' flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/ds_ct_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ds_ct_status(ByRef ds As System.Data.DataSet) As Boolean
            ' Sends only the DataSet; the server's reply carries a Boolean and a DataSet.
            Dim results() As Object = Me.Invoke("ds_ct_status", New Object() {ds})
            ' Replaces the caller's variable with the DataSet at index 1, or with Nothing if none
            ' was sent back.
            ds = CType(results(1),System.Data.DataSet)
            ' The Boolean is read only after ds has been updated.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin takes ds ByVal; the replacement DataSet is collected in the End call.
        ''' </summary>
        Public Function Beginds_ct_status(ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ds_ct_status", New Object() {ds}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the returned DataSet into the caller's ByRef variable after EndInvoke rethrows
        ''' any failure.
        ''' </summary>
        Public Function Endds_ct_status(ByVal asyncResult As System.IAsyncResult, ByRef ds As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ds = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Stateless overload forwarding Nothing.
        ''' </summary>
        Public Overloads Sub ds_ct_statusAsync(ByVal ds As System.Data.DataSet)
            Me.ds_ct_statusAsync(ds, Nothing)
        End Sub
        
        ''' <summary>
        ''' First Async call stores the completion delegate for reuse by later calls.
        ''' </summary>
        Public Overloads Sub ds_ct_statusAsync(ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.ds_ct_statusOperationCompleted Is Nothing) Then
                Me.ds_ct_statusOperationCompleted = AddressOf Me.Onds_ct_statusOperationCompleted
            End If
            ' Starts the exchange; subscribers find the returned DataSet in the Results array of
            ' the event args.
            Me.InvokeAsync("ds_ct_status", New Object() {ds}, Me.ds_ct_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event only when it has subscribers, carrying the two-slot Results
        ''' array.
        ''' </summary>
        Private Sub Onds_ct_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ds_ct_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ds_ct_statusCompleted(Me, New ds_ct_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another single-DataSet exchange: the DataSet goes out, and the server's reply replaces
        ''' it and adds a Boolean, under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/call_status_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function call_status_ds(ByRef ds As System.Data.DataSet) As Boolean
            ' Blocking call sending just the DataSet.
            Dim results() As Object = Me.Invoke("call_status_ds", New Object() {ds})
            ' Index 1 holds the DataSet sent back; the caller's ds is overwritten with it, or with
            ' Nothing.
            ds = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; ds is ByVal because the reply is read only in the End call.
        ''' </summary>
        Public Function Begincall_status_ds(ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("call_status_ds", New Object() {ds}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the ByRef ds from index 1 and returns the Boolean from index 0.
        ''' </summary>
        Public Function Endcall_status_ds(ByVal asyncResult As System.IAsyncResult, ByRef ds As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ds = CType(results(1),System.Data.DataSet)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub call_status_dsAsync(ByVal ds As System.Data.DataSet)
            Me.call_status_dsAsync(ds, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates this operation's completion delegate on first use and reuses it afterwards.
        ''' </summary>
        Public Overloads Sub call_status_dsAsync(ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.call_status_dsOperationCompleted Is Nothing) Then
                Me.call_status_dsOperationCompleted = AddressOf Me.Oncall_status_dsOperationCompleted
            End If
            ' Starts the exchange; the server's DataSet and Boolean come back through the
            ' completion delegate set above.
            Me.InvokeAsync("call_status_ds", New Object() {ds}, Me.call_status_dsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
