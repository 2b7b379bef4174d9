' Client-side calls to remote SOAP operations of Service1 that read and update shop-floor data
' such as activity owners, translations, pallet flag numbers, record numbers for a card, and
' planned orders for a machine. Most operations here come as a blocking function built on Invoke,
' a Begin/End pair built on BeginInvoke and EndInvoke, and an event-based Async overload pair. In
' each of these, the object array must list the arguments in the order of the attributed function
' with the same name, because the base class serializes the array against that function's
' parameters. Each Async pair fills a per-operation callback field on its first use and reuses it,
' and a private handler turns the library's InvokeCompletedEventArgs into the operation's own
' Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Shorter overload that forwards with userState Nothing; with no state object, a handler
    ''' cannot tell this reply from other outstanding calls of the same operation.
    ''' </summary>
    Public Overloads Sub fensavo_get_machines_running_part_no_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String)
        Me.fensavo_get_machines_running_part_no_15_2_105Async(company_id, company_key, part_no, op_number, department, zone, category, tool_id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the reply later arrives through the matching Completed event. userState
    ''' comes back unchanged in the event arguments so a caller can match replies to requests, and a
    ''' non-Nothing state still in use by an outstanding call is rejected by the base class.
    ''' </summary>
    Public Overloads Sub fensavo_get_machines_running_part_no_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal userState As Object)
        ' The callback delegate is built only on the first Async call on this instance and shared
        ' by every later call of this operation.
        If (Me.fensavo_get_machines_running_part_no_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_machines_running_part_no_15_2_105OperationCompleted = AddressOf Me.Onfensavo_get_machines_running_part_no_15_2_105OperationCompleted
        End If
        ' The eight values keep declaration order, so op_number, the only Integer, is boxed at
        ' index 3; InvokeAsync runs the stored callback once the reply or a failure arrives.
        Me.InvokeAsync("fensavo_get_machines_running_part_no_15_2_105", New Object() {company_id, company_key, part_no, op_number, department, zone, category, tool_id}, Me.fensavo_get_machines_running_part_no_15_2_105OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the library's completion data as Object; it holds the results array, any exception,
    ''' the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub Onfensavo_get_machines_running_part_no_15_2_105OperationCompleted(ByVal arg As Object)
        ' Tests the implicit backing field of the Completed event; with no subscriber, the reply
        ' is dropped, errors included, and nothing is reported.
        If (Not (Me.fensavo_get_machines_running_part_no_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes on as the raw object array, and Error and Cancelled are forwarded so a
            ' handler can see a failed or cancelled call.
            RaiseEvent fensavo_get_machines_running_part_no_15_2_105Completed(Me, New fensavo_get_machines_running_part_no_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute gives the SOAP action and the wrapped literal style, under which the base
    ''' class wraps record_no, owner, user and ignore_owner in one element named after the
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_update_internal_activity_owner_15_2_105", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_internal_activity_owner_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal user As String, ByVal ignore_owner As Boolean) As Boolean
        ' Invoke looks this function up by the name string and serializes the array against its
        ' parameters, so the string must equal the function name and the array must keep parameter
        ' order; a SOAP fault or transport error is thrown from here.
        Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_owner_15_2_105", New Object() {company_id, company_key, record_no, owner, user, ignore_owner})
        ' The return value is element 0 of the reply; CType unboxes it, and a Nothing element
        ' would become False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Returns at once without waiting; callback, if given, runs when the reply is in, and
    ''' asyncState is exposed as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_update_internal_activity_owner_15_2_105(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal user As String, ByVal ignore_owner As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_internal_activity_owner_15_2_105", New Object() {company_id, company_key, record_no, owner, user, ignore_owner}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult from the matching Begin call; EndInvoke waits for the reply if it is
    ''' not yet in and rethrows any failure of the request.
    ''' </summary>
    Public Function Endfensavo_update_internal_activity_owner_15_2_105(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call, so both paths give the same Boolean for the same
        ' reply.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, which lets several of these calls be outstanding at once.
    ''' </summary>
    Public Overloads Sub fensavo_update_internal_activity_owner_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal user As String, ByVal ignore_owner As Boolean)
        Me.fensavo_update_internal_activity_owner_15_2_105Async(company_id, company_key, record_no, owner, user, ignore_owner, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_update_internal_activity_owner_15_2_105Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal user As String, ByVal ignore_owner As Boolean, ByVal userState As Object)
        ' Lazily creates the shared completion callback for this operation, as the other Async
        ' methods do for theirs.
        If (Me.fensavo_update_internal_activity_owner_15_2_105OperationCompleted Is Nothing) Then
            Me.fensavo_update_internal_activity_owner_15_2_105OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_owner_15_2_105OperationCompleted
        End If
        ' ignore_owner, a Boolean, sits last at index 5, matching its place in the blocking
        ' function's parameter list.
        Me.InvokeAsync("fensavo_update_internal_activity_owner_15_2_105", New Object() {company_id, company_key, record_no, owner, user, ignore_owner}, Me.fensavo_update_internal_activity_owner_15_2_105OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_internal_activity_owner_15_2_105OperationCompleted(ByVal arg As Object)
        ' Without a subscriber to the Completed event, the result and any error of this call are
        ' lost.
        If (Not (Me.fensavo_update_internal_activity_owner_15_2_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full completion data, so the event arguments carry the Boolean result
            ' only inside the raw results array.
            RaiseEvent fensavo_update_internal_activity_owner_15_2_105Completed(Me, New fensavo_update_internal_activity_owner_15_2_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only company_id and no company_key, unlike the other operations here, so the request
    ''' holds a single element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_default_translation", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_default_translation(ByVal company_id As String) As String()
        ' A one-element array still has to be built because Invoke takes the arguments as an
        ' object array.
        Dim results() As Object = Me.Invoke("fensavo_get_default_translation", New Object() {company_id})
        ' CType keeps a missing array as Nothing rather than an empty array, so callers should
        ' test for Nothing before reading Length.
        Return CType(results(0),String())
    End Function
    
    Public Function Beginfensavo_get_default_translation(ByVal company_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same single-argument array as the blocking call; asyncState is handed back unchanged
        ' through the IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_default_translation", New Object() {company_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_default_translation(ByVal asyncResult As System.IAsyncResult) As String()
        ' Waits if needed and rethrows any request failure before the cast is reached.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Forwards with userState Nothing, so replies cannot be matched to requests by state.
    ''' </summary>
    Public Overloads Sub fensavo_get_default_translationAsync(ByVal company_id As String)
        Me.fensavo_get_default_translationAsync(company_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_default_translationAsync(ByVal company_id As String, ByVal userState As Object)
        ' The callback field is set once per instance and reused for later translation requests.
        If (Me.fensavo_get_default_translationOperationCompleted Is Nothing) Then
            Me.fensavo_get_default_translationOperationCompleted = AddressOf Me.Onfensavo_get_default_translationOperationCompleted
        End If
        ' The reply comes back on the Completed event raised by the handler below, not as a return
        ' value.
        Me.InvokeAsync("fensavo_get_default_translation", New Object() {company_id}, Me.fensavo_get_default_translationOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_default_translationOperationCompleted(ByVal arg As Object)
        ' If nothing subscribes to the Completed event, the translation array and any error are
        ' discarded.
        If (Not (Me.fensavo_get_default_translationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string array stays inside invokeArgs.Results and is not unpacked here.
            RaiseEvent fensavo_get_default_translationCompleted(Me, New fensavo_get_default_translationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends machine_id before card_no, while the find-and-update operation below takes card_no
    ''' first, so swapped String arguments would still compile but reach the service in the wrong
    ''' elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_set_running_wo_pallet_flag_no", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_running_wo_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer) As Boolean
        ' Example: machine_id "M1", card_no "C7" and pallet_flag_no 3 give the array {company_id,
        ' company_key, "M1", "C7", 3}.
        Dim results() As Object = Me.Invoke("fensavo_set_running_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no})
        ' A Nothing element would turn into False, the same value as a reported failure.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_set_running_wo_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five-value array as the blocking call, so both paths send identical requests.
        Return Me.BeginInvoke("fensavo_set_running_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_set_running_wo_pallet_flag_no(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Any exception raised during the request appears here, not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_set_running_wo_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer)
        ' Forwards with userState Nothing so that several flag updates can be in flight at once.
        Me.fensavo_set_running_wo_pallet_flag_noAsync(company_id, company_key, machine_id, card_no, pallet_flag_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_set_running_wo_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal pallet_flag_no As Integer, ByVal userState As Object)
        ' The first Async call on this instance stores the completion delegate, and later calls
        ' reuse it.
        If (Me.fensavo_set_running_wo_pallet_flag_noOperationCompleted Is Nothing) Then
            Me.fensavo_set_running_wo_pallet_flag_noOperationCompleted = AddressOf Me.Onfensavo_set_running_wo_pallet_flag_noOperationCompleted
        End If
        ' pallet_flag_no, the only Integer, is boxed at index 4.
        Me.InvokeAsync("fensavo_set_running_wo_pallet_flag_no", New Object() {company_id, company_key, machine_id, card_no, pallet_flag_no}, Me.fensavo_set_running_wo_pallet_flag_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_set_running_wo_pallet_flag_noOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the flag update still runs on the server, but its result is
        ' lost.
        If (Not (Me.fensavo_set_running_wo_pallet_flag_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error are passed through so a handler can tell a failed update from a
            ' False result.
            RaiseEvent fensavo_set_running_wo_pallet_flag_noCompleted(Me, New fensavo_set_running_wo_pallet_flag_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes card_no then machine_id, the reverse of fensavo_set_running_wo_pallet_flag_no, and
    ''' sends no flag number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_find_and_update_last_pallet_flag_no", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_find_and_update_last_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As Boolean
        ' Example: card_no "C7" and machine_id "M1" give the array {company_id, company_key, "C7",
        ' "M1"}; swapping them here would send the values under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_find_and_update_last_pallet_flag_no", New Object() {company_id, company_key, card_no, machine_id})
        ' The Boolean reply is element 0; a Nothing element would become False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function Beginfensavo_find_and_update_last_pallet_flag_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order must match the blocking function, since both go through the same method
        ' lookup by name.
        Return Me.BeginInvoke("fensavo_find_and_update_last_pallet_flag_no", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_find_and_update_last_pallet_flag_no(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of the request started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub fensavo_find_and_update_last_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
        ' Forwards with userState Nothing.
        Me.fensavo_find_and_update_last_pallet_flag_noAsync(company_id, company_key, card_no, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_find_and_update_last_pallet_flag_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
        ' Lazy, one-time set-up of the completion callback for this operation.
        If (Me.fensavo_find_and_update_last_pallet_flag_noOperationCompleted Is Nothing) Then
            Me.fensavo_find_and_update_last_pallet_flag_noOperationCompleted = AddressOf Me.Onfensavo_find_and_update_last_pallet_flag_noOperationCompleted
        End If
        ' InvokeAsync returns at once; the Boolean reaches callers only through the Completed
        ' event.
        Me.InvokeAsync("fensavo_find_and_update_last_pallet_flag_no", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_find_and_update_last_pallet_flag_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_find_and_update_last_pallet_flag_noOperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply and any error are dropped without notice.
        If (Not (Me.fensavo_find_and_update_last_pallet_flag_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results array and the cancel flag, error and userState.
            RaiseEvent fensavo_find_and_update_last_pallet_flag_noCompleted(Me, New fensavo_find_and_update_last_pallet_flag_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI and the Invoke string must both read exactly
    ''' fensavo_SF90_get_last_record_no_by_card_no.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_SF90_get_last_record_no_by_card_no", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_SF90_get_last_record_no_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Integer
        ' Three String arguments in declaration order; the reply's element 0 is read as an
        ' Integer.
        Dim results() As Object = Me.Invoke("fensavo_SF90_get_last_record_no_by_card_no", New Object() {company_id, company_key, card_no})
        ' CType turns a Nothing element into 0, so at this level a zero record number cannot be
        ' told apart from an empty reply.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_SF90_get_last_record_no_by_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_SF90_get_last_record_no_by_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_SF90_get_last_record_no_by_card_no(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Waits if needed and rethrows any request failure before the Integer is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking call, including 0 for a Nothing element.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_SF90_get_last_record_no_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        ' Forwards with userState Nothing.
        Me.fensavo_SF90_get_last_record_no_by_card_noAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_SF90_get_last_record_no_by_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' Creates the shared completion callback on the first Async call only.
        If (Me.fensavo_SF90_get_last_record_no_by_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_SF90_get_last_record_no_by_card_noOperationCompleted = AddressOf Me.Onfensavo_SF90_get_last_record_no_by_card_noOperationCompleted
        End If
        ' The record number reaches callers through the Completed event, not through a return
        ' value.
        Me.InvokeAsync("fensavo_SF90_get_last_record_no_by_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_SF90_get_last_record_no_by_card_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_SF90_get_last_record_no_by_card_noOperationCompleted(ByVal arg As Object)
        ' The Integer result is discarded if no handler is attached.
        If (Not (Me.fensavo_SF90_get_last_record_no_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed unpacked, with the Integer still at element 0.
            RaiseEvent fensavo_SF90_get_last_record_no_by_card_noCompleted(Me, New fensavo_SF90_get_last_record_no_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two string literals are joined at compile time into one action string that ends in
    ''' _20_0_4, matching the name given to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_SF90_get_last_record_no_by_card_no_20_0_" & _ 
        "4", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_SF90_get_last_record_no_by_card_no_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal bolBlasting As Boolean) As Integer
        ' Same as the three-argument lookup plus bolBlasting at index 3; it is a separate server
        ' operation, not an overload, so it has its own action and name string.
        Dim results() As Object = Me.Invoke("fensavo_SF90_get_last_record_no_by_card_no_20_0_4", New Object() {company_id, company_key, card_no, bolBlasting})
        ' A Nothing element becomes 0 here as well.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_SF90_get_last_record_no_by_card_no_20_0_4(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal bolBlasting As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' bolBlasting must stay fourth, matching the blocking function's parameters.
        Return Me.BeginInvoke("fensavo_SF90_get_last_record_no_by_card_no_20_0_4", New Object() {company_id, company_key, card_no, bolBlasting}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_SF90_get_last_record_no_by_card_no_20_0_4(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Rethrows any failure of the request started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_SF90_get_last_record_no_by_card_no_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal bolBlasting As Boolean)
        ' Forwards with userState Nothing.
        Me.fensavo_SF90_get_last_record_no_by_card_no_20_0_4Async(company_id, company_key, card_no, bolBlasting, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_SF90_get_last_record_no_by_card_no_20_0_4Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal bolBlasting As Boolean, ByVal userState As Object)
        ' The callback field for this operation is separate from the one for the three-argument
        ' form, so each keeps its own Completed event.
        If (Me.fensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted Is Nothing) Then
            Me.fensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted = AddressOf Me.Onfensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted
        End If
        ' The Boolean flag is boxed into the array like the other values.
        Me.InvokeAsync("fensavo_SF90_get_last_record_no_by_card_no_20_0_4", New Object() {company_id, company_key, card_no, bolBlasting}, Me.fensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the record number and any error are discarded.
        If (Not (Me.fensavo_SF90_get_last_record_no_by_card_no_20_0_4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the _20_0_4 event, which is separate from the event of the three-argument
            ' operation.
            RaiseEvent fensavo_SF90_get_last_record_no_by_card_no_20_0_4Completed(Me, New fensavo_SF90_get_last_record_no_by_card_no_20_0_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This and the next two operations share the same eight String parameters and DataSet return
    ''' and differ only in the operation name, so the name alone decides which server operation
    ''' runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_planned_orders_machine_15_2_115", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_15_2_115(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' The eight strings go in declaration order, with erp_connection last at index 7.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_15_2_115", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
        ' A Nothing reply stays Nothing after CType, so callers should test for Nothing before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_planned_orders_machine_15_2_115(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eight-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_15_2_115", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_planned_orders_machine_15_2_115(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits if needed and rethrows any failure before the DataSet cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_planned_orders_machine_15_2_115Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_planned_orders_machine_15_2_115Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_planned_orders_machine_15_2_115Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
        ' Lazily stores the completion callback for this operation.
        If (Me.fensavo_get_planned_orders_machine_15_2_115OperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_15_2_115OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_15_2_115OperationCompleted
        End If
        ' The DataSet reaches callers only through the Completed event.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_15_2_115", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_15_2_115OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_planned_orders_machine_15_2_115OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the DataSet and any error are discarded.
        If (Not (Me.fensavo_get_planned_orders_machine_15_2_115CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet stays inside the raw results array passed to the event arguments.
            RaiseEvent fensavo_get_planned_orders_machine_15_2_115Completed(Me, New fensavo_get_planned_orders_machine_15_2_115CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters as the _15_2_115 operation; only the action and name string differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_planned_orders_machine_16_1_13", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' The name string must equal this function's name so that Invoke serializes the array
        ' against these eight parameters.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_13", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
        ' A Nothing reply stays Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_planned_orders_machine_16_1_13(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same array order as the blocking call.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_13", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_planned_orders_machine_16_1_13(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the matching Begin request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_planned_orders_machine_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_planned_orders_machine_16_1_13Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_planned_orders_machine_16_1_13Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
        ' The callback field is separate from those of the other planned-orders operations.
        If (Me.fensavo_get_planned_orders_machine_16_1_13OperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_16_1_13OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_13OperationCompleted
        End If
        ' The reply comes back through this operation's own Completed event.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_13", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_16_1_13OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_planned_orders_machine_16_1_13OperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is dropped.
        If (Not (Me.fensavo_get_planned_orders_machine_16_1_13CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results and the cancel flag, error and userState.
            RaiseEvent fensavo_get_planned_orders_machine_16_1_13Completed(Me, New fensavo_get_planned_orders_machine_16_1_13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Third planned-orders operation, with the same parameters and return type as the two above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.shopfloor.example/ws/Service1/fensavo_get_planned_orders_machine_16_1_37", RequestNamespace:="http://www.shopfloor.example/ws/Service1", ResponseNamespace:="http://www.shopfloor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_planned_orders_machine_16_1_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String) As System.Data.DataSet
        ' The name string selects both the server operation and the attributed function used for
        ' serialization.
        Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_37", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection})
        ' A Nothing reply stays Nothing after the cast.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_planned_orders_machine_16_1_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eight-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_37", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_planned_orders_machine_16_1_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure before the DataSet is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_planned_orders_machine_16_1_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String)
        ' Forwards with userState Nothing.
        Me.fensavo_get_planned_orders_machine_16_1_37Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_planned_orders_machine_16_1_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal userState As Object)
        ' Stores the completion callback on the first call only.
        If (Me.fensavo_get_planned_orders_machine_16_1_37OperationCompleted Is Nothing) Then
            Me.fensavo_get_planned_orders_machine_16_1_37OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_37OperationCompleted
        End If
        ' The completion handler for this operation is named in the callback field set just above,
        ' and the DataSet arrives through its Completed event.
        Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_37", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection}, Me.fensavo_get_planned_orders_machine_16_1_37OperationCompleted, userState)
    End Sub
    
End Class
