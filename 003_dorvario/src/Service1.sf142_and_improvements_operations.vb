' Exposes remote SOAP operations as typed Visual Basic methods on the Service1 client, most of
' them in three call styles: a blocking call, a Begin/End pair, and an event-based Async call with
' a completion handler. Each style packs its arguments into an object array in parameter order and
' hands it, with the operation name, to the SoapHttpClientProtocol base (Invoke, BeginInvoke or
' InvokeAsync). The base sends the request using the method's SoapDocumentMethodAttribute and
' returns the reply as an object array, whose first element is cast to the declared return type.
' For Async calls, a per-operation delegate field is created on first use and reused after that.
' Each private On...OperationCompleted handler turns the framework's completion arguments into the
' operation's typed event arguments and raises its event. An End method must be given the
' IAsyncResult returned by the matching Begin method.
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
        ''' Completion handler for fensavo_load_all_report_layout Async calls. InvokeAsync calls it
        ''' with the framework's InvokeCompletedEventArgs, which it wraps in the operation-specific
        ''' event args type.
        ''' </summary>
        Private Sub Onfensavo_load_all_report_layoutOperationCompleted(ByVal arg As Object)
            ' The event is raised only when something has subscribed to it. With no subscriber,
            ' the result, any error and the cancelled flag are dropped without notice.
            If (Not (Me.fensavo_load_all_report_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a subscriber
                ' must check Error and Cancelled before it reads the result.
                RaiseEvent fensavo_load_all_report_layoutCompleted(Me, New fensavo_load_all_report_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and the request and response namespaces that
        ''' Invoke writes into the message. Literal use with the Wrapped parameter style means the
        ''' three arguments travel as child elements of one wrapper element named after the
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_SF142", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_SF142(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Boolean
            ' Invoke looks up this operation's metadata by the name string, so the string must
            ' match the method name. The array elements are matched to the parameters by position:
            ' {company_id, company_key, strCard_no}. The call blocks until the reply arrives, and
            ' a SOAP fault or transport failure comes back as an exception instead of a return
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_check_SF142", New Object() {company_id, company_key, strCard_no})
            ' results(0) holds the operation's return value. For example, a reply carrying true
            ' yields True. The CType conversion of an Object that is Nothing to Boolean yields
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking. The IAsyncResult it returns must later be
        ''' passed to Endfensavo_check_SF142 to read the answer, and the callback, if given, runs
        ''' when the reply arrives.
        ''' </summary>
        Public Function Beginfensavo_check_SF142(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_SF142", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_SF142(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the call has not finished yet and rethrows any failure from it.
            ' Errors from a Begin call therefore appear here, not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean is taken from the reply exactly as in the blocking method, so both paths
            ' give the same answer for the same response.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_SF142Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            ' Calls the full overload with Nothing as the user state. Such a call cannot be told
            ' apart from other Nothing-state calls when the completion event fires.
            Me.fensavo_check_SF142Async(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_SF142Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and stored in the field.
            ' Every later call for this operation reuses that one delegate instead of allocating a
            ' new one.
            If (Me.fensavo_check_SF142OperationCompleted Is Nothing) Then
                Me.fensavo_check_SF142OperationCompleted = AddressOf Me.Onfensavo_check_SF142OperationCompleted
            End If
            ' InvokeAsync returns at once. When the call completes, it invokes the stored delegate
            ' through the synchronization context captured at call time, so a caller on a UI
            ' thread gets its completion back on that thread. userState tells overlapping calls
            ' apart and is the key that CancelAsync takes. A userState already held by a pending
            ' call is rejected.
            Me.InvokeAsync("fensavo_check_SF142", New Object() {company_id, company_key, strCard_no}, Me.fensavo_check_SF142OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an Async SF142 check completes. It turns the raw completion object into
        ''' fensavo_check_SF142CompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub Onfensavo_check_SF142OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed check, including any exception it carried, is
            ' not reported anywhere.
            If (Not (Me.fensavo_check_SF142CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array. Reading its Boolean through the
                ' args object is left to that type.
                RaiseEvent fensavo_check_SF142Completed(Me, New fensavo_check_SF142CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation with its own action string. It takes a fourth argument, machine_id,
        ''' after the same three that fensavo_check_SF142 takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_SF142_20_0_10", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_SF142_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String) As Boolean
            ' Argument order is company_id, company_key, strCard_no, machine_id, so machine_id
            ' sits at index 3. Swapping two String arguments is not caught at compile time; the
            ' wrong values would simply be sent.
            Dim results() As Object = Me.Invoke("fensavo_check_SF142_20_0_10", New Object() {company_id, company_key, strCard_no, machine_id})
            ' Returns the Boolean from the first reply element, in the same way as the
            ' three-argument check.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_SF142_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same four-element array as the blocking call. Both arrays must be kept in
            ' step if parameters are added or reordered.
            Return Me.BeginInvoke("fensavo_check_SF142_20_0_10", New Object() {company_id, company_key, strCard_no, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_SF142_20_0_10(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult from Beginfensavo_check_SF142_20_0_10, not one from
            ' another operation's Begin method. A failure during the call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_SF142_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState, so only one such call at a time can be identified
            ' in the completion event.
            Me.fensavo_check_SF142_20_0_10Async(company_id, company_key, strCard_no, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_SF142_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field is filled lazily on the first Async call and shared by all later
            ' calls for this operation.
            If (Me.fensavo_check_SF142_20_0_10OperationCompleted Is Nothing) Then
                Me.fensavo_check_SF142_20_0_10OperationCompleted = AddressOf Me.Onfensavo_check_SF142_20_0_10OperationCompleted
            End If
            ' Starts the four-argument check and returns immediately. The result arrives only
            ' through the fensavo_check_SF142_20_0_10Completed event.
            Me.InvokeAsync("fensavo_check_SF142_20_0_10", New Object() {company_id, company_key, strCard_no, machine_id}, Me.fensavo_check_SF142_20_0_10OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_SF142_20_0_10OperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached at completion time. A handler
            ' attached after completion misses the result.
            If (Not (Me.fensavo_check_SF142_20_0_10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the error and cancelled flag through unchanged, so a subscriber must test
                ' them before it reads the Boolean.
                RaiseEvent fensavo_check_SF142_20_0_10Completed(Me, New fensavo_check_SF142_20_0_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This check shares its three inputs with fensavo_check_SF142 but is a distinct operation
        ''' with its own action. Only the Boolean in results(0) comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_check_SF142_card_exists", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_SF142_card_exists(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Boolean
            ' The argument list matches fensavo_check_SF142, but the name string differs, so
            ' Invoke uses this method's own action. Copying a call and leaving the other name
            ' string in place would quietly run the other check.
            Dim results() As Object = Me.Invoke("fensavo_check_SF142_card_exists", New Object() {company_id, company_key, strCard_no})
            ' As in the other checks, the only value returned is the Boolean in the first reply
            ' element.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_SF142_card_exists(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the existence check. The answer must be collected with
            ' Endfensavo_check_SF142_card_exists using the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_check_SF142_card_exists", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_SF142_card_exists(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the call finishes if it has not already, and rethrows any failure from
            ' the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_SF142_card_existsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            ' Forwards to the overload below with a Nothing user state.
            Me.fensavo_check_SF142_card_existsAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_SF142_card_existsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The delegate is built only once and kept for reuse across all Async existence checks
            ' on this client.
            If (Me.fensavo_check_SF142_card_existsOperationCompleted Is Nothing) Then
                Me.fensavo_check_SF142_card_existsOperationCompleted = AddressOf Me.Onfensavo_check_SF142_card_existsOperationCompleted
            End If
            ' Sends the three arguments in the same positions as the blocking form and returns
            ' before the reply arrives.
            Me.InvokeAsync("fensavo_check_SF142_card_exists", New Object() {company_id, company_key, strCard_no}, Me.fensavo_check_SF142_card_existsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_SF142_card_existsOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the completion, including any exception, is discarded.
            If (Not (Me.fensavo_check_SF142_card_existsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw results so that subscribers get the Boolean
                ' for this operation specifically.
                RaiseEvent fensavo_check_SF142_card_existsCompleted(Me, New fensavo_check_SF142_card_existsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends company_id, company_key and a card number, and returns a String instead of a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_prev_card_no", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_prev_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As String
            ' The name string must equal the method name so that Invoke can find the operation's
            ' metadata. The array order follows the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_prev_card_no", New Object() {company_id, company_key, strCard_no})
            ' CType to String does not turn Nothing into an empty string. If the first reply
            ' element is Nothing, the caller receives Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_prev_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking. The String is read later from
            ' Endfensavo_get_prev_card_no.
            Return Me.BeginInvoke("fensavo_get_prev_card_no", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_prev_card_no(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows any error from the request, so callers that use the Begin/End
            ' style handle failures at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking form, so a Nothing reply element also
            ' reaches the caller as Nothing here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_prev_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            ' Forwards with a Nothing userState, which leaves concurrent calls indistinguishable
            ' in the completion event.
            Me.fensavo_get_prev_card_noAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_prev_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The delegate is created once and stored, so repeated Async calls share a single
            ' handler reference.
            If (Me.fensavo_get_prev_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_prev_card_noOperationCompleted = AddressOf Me.Onfensavo_get_prev_card_noOperationCompleted
            End If
            ' Returns at once. The String result comes only through
            ' fensavo_get_prev_card_noCompleted on the captured synchronization context.
            Me.InvokeAsync("fensavo_get_prev_card_no", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_prev_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_prev_card_noOperationCompleted(ByVal arg As Object)
            ' Raising only with subscribers avoids building event args nobody reads, but it also
            ' means errors go unreported without a handler.
            If (Not (Me.fensavo_get_prev_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go to the typed args unchanged.
                RaiseEvent fensavo_get_prev_card_noCompleted(Me, New fensavo_get_prev_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four arguments, with the current card number third and the machine identifier
        ''' fourth, and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_SF143_report_diff", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF143_report_diff(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal strMachine_id As String) As String
            ' Position sets the meaning: index 2 is strCurrent_card_no and index 3 is
            ' strMachine_id. Both are Strings, so passing them in the wrong order compiles and is
            ' sent as is.
            Dim results() As Object = Me.Invoke("fensavo_SF143_report_diff", New Object() {company_id, company_key, strCurrent_card_no, strMachine_id})
            ' The String result is the first reply element. A Nothing element stays Nothing after
            ' the cast.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF143_report_diff(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array as the blocking call, handed to BeginInvoke together with the caller's
            ' callback and state.
            Return Me.BeginInvoke("fensavo_SF143_report_diff", New Object() {company_id, company_key, strCurrent_card_no, strMachine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF143_report_diff(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any failure before the String is extracted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_SF143_report_diffAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal strMachine_id As String)
            ' Convenience overload that passes Nothing as userState.
            Me.fensavo_SF143_report_diffAsync(company_id, company_key, strCurrent_card_no, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF143_report_diffAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCurrent_card_no As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field for every later Async
            ' call of this operation.
            If (Me.fensavo_SF143_report_diffOperationCompleted Is Nothing) Then
                Me.fensavo_SF143_report_diffOperationCompleted = AddressOf Me.Onfensavo_SF143_report_diffOperationCompleted
            End If
            ' Non-blocking send. The userState given here comes back unchanged in the completion
            ' event args.
            Me.InvokeAsync("fensavo_SF143_report_diff", New Object() {company_id, company_key, strCurrent_card_no, strMachine_id}, Me.fensavo_SF143_report_diffOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF143_report_diffOperationCompleted(ByVal arg As Object)
            ' Only subscribed handlers see the result. Without one, the call's outcome is lost.
            If (Not (Me.fensavo_SF143_report_diffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw result array along with the error, the cancelled
                ' flag and the user state.
                RaiseEvent fensavo_SF143_report_diffCompleted(Me, New fensavo_SF143_report_diffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six arguments, the two company values and then four filter strings, and returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_activity_list", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_activity_list(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment As String, ByVal strCategory As String, ByVal strZone As String, ByVal strUsername As String) As System.Data.DataSet
            ' Array order is company_id, company_key, strDepartment, strCategory, strZone,
            ' strUsername. For example, a zone value passed in the strCategory slot reaches the
            ' server as a category, and nothing on the client catches it.
            Dim results() As Object = Me.Invoke("fensavo_get_activity_list", New Object() {company_id, company_key, strDepartment, strCategory, strZone, strUsername})
            ' The first reply element is cast to DataSet. If it is Nothing, the caller receives
            ' Nothing and must check before it touches Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_activity_list(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment As String, ByVal strCategory As String, ByVal strZone As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same six-element array for the non-blocking form. Its order must stay
            ' identical to the blocking call.
            Return Me.BeginInvoke("fensavo_get_activity_list", New Object() {company_id, company_key, strDepartment, strCategory, strZone, strUsername}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_activity_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any request failure, then returns the DataSet from the first reply element.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_activity_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment As String, ByVal strCategory As String, ByVal strZone As String, ByVal strUsername As String)
            ' Forwards all six filter arguments with a Nothing userState.
            Me.fensavo_get_activity_listAsync(company_id, company_key, strDepartment, strCategory, strZone, strUsername, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_activity_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment As String, ByVal strCategory As String, ByVal strZone As String, ByVal strUsername As String, ByVal userState As Object)
            ' The completion delegate is set up once per client instance and then reused.
            If (Me.fensavo_get_activity_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_activity_listOperationCompleted = AddressOf Me.Onfensavo_get_activity_listOperationCompleted
            End If
            ' Returns immediately. The DataSet arrives through fensavo_get_activity_listCompleted
            ' on the thread context captured here.
            Me.InvokeAsync("fensavo_get_activity_list", New Object() {company_id, company_key, strDepartment, strCategory, strZone, strUsername}, Me.fensavo_get_activity_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_activity_listOperationCompleted(ByVal arg As Object)
            ' The event fires only if a handler is attached when the call completes.
            If (Not (Me.fensavo_get_activity_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args take the raw results, from which subscribers get the DataSet.
                RaiseEvent fensavo_get_activity_listCompleted(Me, New fensavo_get_activity_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the company pair and a username and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_pivot_graph_overview", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' The username is the third array element. The name string must match the method name
            ' for Invoke to resolve the operation.
            Dim results() As Object = Me.Invoke("fensavo_get_pivot_graph_overview", New Object() {company_id, company_key, username})
            ' A Nothing first element becomes a Nothing DataSet, not an empty one.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. The DataSet is read later with
            ' Endfensavo_get_pivot_graph_overview.
            Return Me.BeginInvoke("fensavo_get_pivot_graph_overview", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult from the matching Begin call. Any failure from the
            ' request is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_pivot_graph_overviewAsync(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' The delegate is allocated on the first Async call only and kept afterwards.
            If (Me.fensavo_get_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_get_pivot_graph_overviewOperationCompleted
            End If
            ' Returns before the reply. The result and any error come through the completed event.
            Me.InvokeAsync("fensavo_get_pivot_graph_overview", New Object() {company_id, company_key, username}, Me.fensavo_get_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed result and any error are silently dropped.
            If (Not (Me.fensavo_get_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are copied into the operation's typed args object.
                RaiseEvent fensavo_get_pivot_graph_overviewCompleted(Me, New fensavo_get_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here, apart from the improvements update, with a non-string key. The
        ''' Integer record_no is boxed into the argument array and serialized as a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Positions are company_id, company_key, record_no. The record number is the third
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_info", New Object() {company_id, company_key, record_no})
            ' The returned DataSet is taken from the first reply element and may be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array, sent without blocking.
            Return Me.BeginInvoke("fensavo_get_internal_activity_info", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the request, then reads the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with a Nothing userState, so the completion event cannot tell overlapping
            ' calls apart.
            Me.fensavo_get_internal_activity_infoAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate field is filled once and reused by every Async call of this operation.
            If (Me.fensavo_get_internal_activity_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_infoOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_infoOperationCompleted
            End If
            ' The Integer is boxed into the array just as in the blocking call. The method returns
            ' at once.
            Me.InvokeAsync("fensavo_get_internal_activity_info", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_infoOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is present.
            If (Not (Me.fensavo_get_internal_activity_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the unchanged results, error, cancelled flag and user
                ' state.
                RaiseEvent fensavo_get_internal_activity_infoCompleted(Me, New fensavo_get_internal_activity_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a machine identifier and an Integer stop number after the company pair, and
        ''' returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_single_stop_info", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_single_stop_info(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_no As Integer) As System.Data.DataSet
            ' Index 2 is strMachine_id and index 3 is the boxed intStop_no. Because one is a
            ' String and the other an Integer, swapping them is caught at compile time.
            Dim results() As Object = Me.Invoke("fensavo_get_single_stop_info", New Object() {company_id, company_key, strMachine_id, intStop_no})
            ' A Nothing first element gives a Nothing DataSet to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_single_stop_info(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same four-element array for BeginInvoke.
            Return Me.BeginInvoke("fensavo_get_single_stop_info", New Object() {company_id, company_key, strMachine_id, intStop_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_single_stop_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke completes the call, rethrowing any failure, before the DataSet is cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_single_stop_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_no As Integer)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_single_stop_infoAsync(company_id, company_key, strMachine_id, intStop_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_single_stop_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_no As Integer, ByVal userState As Object)
            ' The completion delegate is created lazily and then shared.
            If (Me.fensavo_get_single_stop_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_single_stop_infoOperationCompleted = AddressOf Me.Onfensavo_get_single_stop_infoOperationCompleted
            End If
            ' Sends the request and returns immediately. The DataSet comes through the completed
            ' event.
            Me.InvokeAsync("fensavo_get_single_stop_info", New Object() {company_id, company_key, strMachine_id, intStop_no}, Me.fensavo_get_single_stop_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_single_stop_infoOperationCompleted(ByVal arg As Object)
            ' Only subscribed handlers receive the completion.
            If (Not (Me.fensavo_get_single_stop_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values in the typed args for this operation.
                RaiseEvent fensavo_get_single_stop_infoCompleted(Me, New fensavo_get_single_stop_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the company pair and a machine_id and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_improvements", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_improvements(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id is the third array element, and the name string selects this operation's
            ' metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_improvements", New Object() {company_id, company_key, machine_id})
            ' The DataSet is the first reply element, or Nothing if the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_improvements(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. The answer must be collected with Endfensavo_get_improvements.
            Return Me.BeginInvoke("fensavo_get_improvements", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_improvements(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until completion if needed and rethrows any failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_improvementsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_improvementsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is built once per client and then reused.
            If (Me.fensavo_get_improvementsOperationCompleted Is Nothing) Then
                Me.fensavo_get_improvementsOperationCompleted = AddressOf Me.Onfensavo_get_improvementsOperationCompleted
            End If
            ' Returns at once. The result arrives through fensavo_get_improvementsCompleted.
            Me.InvokeAsync("fensavo_get_improvements", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_improvementsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_improvementsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is discarded.
            If (Not (Me.fensavo_get_improvementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and user state through to the typed args.
                RaiseEvent fensavo_get_improvementsCompleted(Me, New fensavo_get_improvementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes 26 arguments and returns a Boolean. Date, Double, Integer and Boolean are value
        ''' types and cannot be Nothing, so each one always sends a value. A Date the caller never
        ''' set still sends Date's default value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_improvements", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_improvements(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String) As Boolean
            ' The 26 array positions must follow the parameter list. For example, record_no is at
            ' index 2, status at 23, finished at 24 and finished_comment at 25. Several
            ' neighbouring parameters share a type, such as planned_time and planned_cost, so a
            ' swap compiles and sends the wrong values.
            Dim results() As Object = Me.Invoke("fensavo_update_improvements", New Object() {company_id, company_key, record_no, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment})
            ' The Boolean result is the first reply element. As elsewhere, an Object that is
            ' Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_improvements(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal improvement_date As String, ByVal improvement_description As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal machine_id As String, ByVal tool_id As String, ByVal part_no As String, ByVal availability_improvement As Boolean, ByVal performance_improvement As Boolean, ByVal quality_improvement As Boolean, ByVal employee_sign As String, ByVal planned_finished As Date, ByVal planned_time As Double, ByVal planned_cost As Double, ByVal owner As String, ByVal planned_comment As String, ByVal finished_date As Date, ByVal real_time As Double, ByVal real_cost As Double, ByVal status As Integer, ByVal finished As Boolean, ByVal finished_comment As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Repeats the same 26-element array for the non-blocking call. Any change to the
            ' parameters has to be made in both arrays and both signatures.
            Return Me.BeginInvoke("fensavo_update_improvements", New Object() {company_id, company_key, record_no, improvement_date, improvement_description, department, zone, category, machine_id, tool_id, part_no, availability_improvement, performance_improvement, quality_improvement, employee_sign, planned_finished, planned_time, planned_cost, owner, planned_comment, finished_date, real_time, real_cost, status, finished, finished_comment}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_improvements(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult from Beginfensavo_update_improvements. Any failure
            ' from the update request is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the Boolean from the reply in the same way as the blocking update, so both
            ' styles report the same outcome for the same response.
            Return CType(results(0),Boolean)
        End Function
    End Class
    
End Namespace
