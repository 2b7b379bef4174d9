' Client-side proxy calls for eleven SOAP operations, each carried out by the
' SoapHttpClientProtocol base class this partial class inherits. Every operation has the same
' entry points: a blocking call, a Begin/End pair for the IAsyncResult pattern, two event-based
' Async overloads, and a private handler that turns the base class's completion callback into a
' typed Completed event. Arguments travel as an Object array in the parameter order of the
' attributed blocking method. The base class serializes them into a wrapped, literal SOAP body,
' and the first element of the array it returns is cast to the declared result type. The only
' state kept is, per operation, a lazily created completion delegate and the backing field of its
' Completed event. An End call needs the IAsyncResult from the matching Begin call, and handlers
' must be attached to a Completed event before the Async call whose result they want.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action URI, the request and response wrapper namespaces, literal use and wrapped
        ''' style given here fix the SOAP envelope for this operation. The Begin, End and Async
        ''' members carry no attribute of their own. The base class finds this method through the
        ''' operation name string they pass and serializes their calls from its metadata, so
        ''' renaming this method without also changing that string in each call breaks every
        ''' variant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_pallet_flag_16_1_82", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag_16_1_82(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String) As String
            ' The eleven values go into the array in the order of this method's parameters, which
            ' is the order the base class pairs them with element names. Swapping machine_id and
            ' op_no here would still compile, since both are strings, but each value would go out
            ' under the other's name. Invoke blocks the calling thread until the response or a
            ' fault arrives, and a fault surfaces as an exception from this call.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_16_1_82", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no})
            ' Slot 0 of the returned array is the operation's return value; any out parameters
            ' would follow it, and this operation has none. If slot 0 is Nothing the cast yields
            ' Nothing, so callers should allow for a null String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult at once. The
        ''' optional callback runs when the response arrives. asyncState is not sent; it comes back
        ''' unchanged as the result's AsyncState for the caller's own bookkeeping.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag_16_1_82(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the blocking call's order exactly, because the same
            ' method metadata is used to serialize it.
            Return Me.BeginInvoke("fensavo_save_pallet_flag_16_1_82", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by Beginfensavo_save_pallet_flag_16_1_82. It
        ''' waits if the request is still running and rethrows any fault or transport error, so
        ''' failures of the request are reported when this method is called.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag_16_1_82(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with Nothing as userState; completions of such calls
        ''' all carry a Nothing UserState and cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_16_1_82Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String)
            Me.fensavo_save_pallet_flag_16_1_82Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant that returns at once and reports through
        ''' fensavo_save_pallet_flag_16_1_82Completed instead of a return value. userState comes
        ''' back unchanged in the event arguments, and it is the value to pass to the base class's
        ''' CancelAsync to cancel this call.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_16_1_82Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal userState As Object)
            ' The completion delegate is made on the first Async call and kept in this field, so
            ' every later call of this operation reuses one delegate pointing at
            ' Onfensavo_save_pallet_flag_16_1_82OperationCompleted.
            If (Me.fensavo_save_pallet_flag_16_1_82OperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flag_16_1_82OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_16_1_82OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. In a program with a UI
            ' context, the handler below and the event it raises therefore run on the thread that
            ' made this call; with no such context they run on a thread-pool thread.
            Me.InvokeAsync("fensavo_save_pallet_flag_16_1_82", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no}, Me.fensavo_save_pallet_flag_16_1_82OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an Async request ends, whether it succeeded, failed or was
        ''' cancelled; it turns the untyped argument into the operation's own event-argument type.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flag_16_1_82OperationCompleted(ByVal arg As Object)
            ' fensavo_save_pallet_flag_16_1_82CompletedEvent is the backing field Visual Basic
            ' keeps for the Completed event. It is Nothing while no handler is attached, and then
            ' the result is discarded without building event arguments.
            If (Not (Me.fensavo_save_pallet_flag_16_1_82CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' what the base class supplies for calls started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed through unread. A handler should test
                ' Error and Cancelled before relying on the result, since a failed or cancelled
                ' call has no server reply behind it.
                RaiseEvent fensavo_save_pallet_flag_16_1_82Completed(Me, New fensavo_save_pallet_flag_16_1_82CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the save operation, this one sends only company_id and company_key and expects a
        ''' DataSet back, but it uses the same wrapped literal binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters_list(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' A two-element array in parameter order, company_id first. Both are strings, so
            ' passing them the other way round compiles and sends each value under the wrong
            ' element name.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters_list", New Object() {company_id, company_key})
            ' The DataSet is read back from the schema and data in the response body. A Nothing in
            ' slot 0 casts to Nothing, so check for it before reading its Tables.
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Same two arguments and operation name as the blocking call, started without waiting.
        ''' </summary>
        Public Function Beginfensavo_get_object_touch_parameters_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Give it only the IAsyncResult from Beginfensavo_get_object_touch_parameters_list; it
        ''' waits for completion if needed and rethrows request failures.
        ''' </summary>
        Public Function Endfensavo_get_object_touch_parameters_list(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_touch_parameters_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Attach handlers to fensavo_get_object_touch_parameters_listCompleted before calling; a
        ''' handler attached after the call has finished never sees its result.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Created once and then reused, like the delegate field of every other operation in
            ' this class.
            If (Me.fensavo_get_object_touch_parameters_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parameters_listOperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parameters_listOperationCompleted
            End If
            ' When several calls of this operation are outstanding at once, they all report
            ' through the same event, and only userState tells their results apart.
            Me.InvokeAsync("fensavo_get_object_touch_parameters_list", New Object() {company_id, company_key}, Me.fensavo_get_object_touch_parameters_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_touch_parameters_listOperationCompleted(ByVal arg As Object)
            ' With no handler attached, no event arguments are built and the returned DataSet is
            ' dropped.
            If (Not (Me.fensavo_get_object_touch_parameters_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parameters_listCompleted(Me, New fensavo_get_object_touch_parameters_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its parameter list and DataSet result with
        ''' fensavo_get_object_touch_parameters_list; only the operation name differs, and with it
        ''' the action URI and wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters_menu_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters_menu_list(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' The string must match this method's name exactly, because the base class resolves
            ' the operation and its serialization settings by that name.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters_menu_list", New Object() {company_id, company_key})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_touch_parameters_menu_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters_menu_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by Beginfensavo_get_object_touch_parameters_menu_list
        ''' ends, then casts its first result slot to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_object_touch_parameters_menu_list(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_touch_parameters_menu_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_touch_parameters_menu_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results arrive in fensavo_get_object_touch_parameters_menu_listCompleted rather than as
        ''' a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_menu_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_object_touch_parameters_menu_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parameters_menu_listOperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parameters_menu_listOperationCompleted
            End If
            ' Passes the shared delegate so that completion is routed to
            ' Onfensavo_get_object_touch_parameters_menu_listOperationCompleted.
            Me.InvokeAsync("fensavo_get_object_touch_parameters_menu_list", New Object() {company_id, company_key}, Me.fensavo_get_object_touch_parameters_menu_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_touch_parameters_menu_listOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing field lets a call with no listener end without raising
            ' anything.
            If (Not (Me.fensavo_get_object_touch_parameters_menu_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parameters_menu_listCompleted(Me, New fensavo_get_object_touch_parameters_menu_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-string request and DataSet result as the plain menu list, but under a separate
        ''' operation name with its own action URI. Because the signatures are identical, the
        ''' compiler cannot catch a call to the wrong one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters_menu_list_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters_menu_list_2_6_C(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' The name string carries the _2_6_C suffix. Dropping it would resolve to
            ' fensavo_get_object_touch_parameters_menu_list instead, since that name also exists
            ' on this class.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters_menu_list_2_6_C", New Object() {company_id, company_key})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_touch_parameters_menu_list_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here belongs to this operation and must go to
            ' Endfensavo_get_object_touch_parameters_menu_list_2_6_C.
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters_menu_list_2_6_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_touch_parameters_menu_list_2_6_C(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' EndInvoke rethrows any failure of the request before slot 0 is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_touch_parameters_menu_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_touch_parameters_menu_list_2_6_CAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both Async overloads end up here; the two-argument one supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_menu_list_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_touch_parameters_menu_list_2_6_C", New Object() {company_id, company_key}, Me.fensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached to
            ' fensavo_get_object_touch_parameters_menu_list_2_6_CCompleted.
            If (Not (Me.fensavo_get_object_touch_parameters_menu_list_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parameters_menu_list_2_6_CCompleted(Me, New fensavo_get_object_touch_parameters_menu_list_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another request carrying only the company pair; it has no filter argument, and its reply
        ''' is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_label_types", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_label_types(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' Arguments are packed as company_id then company_key, matching this method's
            ' parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_label_types", New Object() {company_id, company_key})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_label_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_label_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_label_types(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Blocks until the Begin call's request ends; a server fault is rethrown here rather
            ' than returned as Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_label_typesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_label_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is optional context; pass a distinct object per call if several of these
        ''' requests may overlap.
        ''' </summary>
        Public Overloads Sub fensavo_get_label_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_label_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_label_typesOperationCompleted = AddressOf Me.Onfensavo_get_label_typesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_label_types", New Object() {company_id, company_key}, Me.fensavo_get_label_typesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the synchronization context captured when the Async call was made.
        ''' </summary>
        Private Sub Onfensavo_get_label_typesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_label_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_label_typesCompleted(Me, New fensavo_get_label_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from the other company-pair DataSet operations only in its operation name,
        ''' action URI and wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_functions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_functions(ByVal company_id As String, ByVal company_key As String) As DataSet
            ' The name string must stay equal to the method name for Invoke to find the right
            ' metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_functions", New Object() {company_id, company_key})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_functions(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_functions", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_functions(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Pairs only with the IAsyncResult from Beginfensavo_get_functions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_functionsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_functionsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' If the base class's CancelAsync is called with this userState before the call completes,
        ''' fensavo_get_functionsCompleted reports it with Cancelled set.
        ''' </summary>
        Public Overloads Sub fensavo_get_functionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_functionsOperationCompleted Is Nothing) Then
                Me.fensavo_get_functionsOperationCompleted = AddressOf Me.Onfensavo_get_functionsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_functions", New Object() {company_id, company_key}, Me.fensavo_get_functionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_functionsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed result is discarded.
            If (Not (Me.fensavo_get_functionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_functionsCompleted(Me, New fensavo_get_functionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes machine_id in addition to the company pair and returns a plain String rather than
        ''' a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_forced_stop", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_forced_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' A three-element array with machine_id last. Under Option Strict Off a caller may
            ' pass an Integer such as 7 for machine_id, and it is converted to the string "7"
            ' before this line runs.
            Dim results() As Object = Me.Invoke("fensavo_get_forced_stop", New Object() {company_id, company_key, machine_id})
            ' A Nothing result casts to Nothing, so callers comparing the returned text should
            ' allow for it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Only the three arguments are sent to the server; callback and asyncState stay on the
        ''' client.
        ''' </summary>
        Public Function Beginfensavo_get_forced_stop(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_forced_stop", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_forced_stop(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the same String the blocking call would, or rethrows the request's failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so the machine this call was for cannot be recovered
        ''' from the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_get_forced_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_forced_stopAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' One delegate and one event serve calls for every machine_id, so userState can carry the
        ''' machine to match each completion to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_forced_stopAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_forced_stopOperationCompleted Is Nothing) Then
                Me.fensavo_get_forced_stopOperationCompleted = AddressOf Me.Onfensavo_get_forced_stopOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_forced_stop", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_forced_stopOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_forced_stopOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when fensavo_get_forced_stopCompleted has no handler.
            If (Not (Me.fensavo_get_forced_stopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_forced_stopCompleted(Me, New fensavo_get_forced_stopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as the other company-pair operations; returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_company_document_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_company_document_info(ByVal company_id As String, ByVal company_key As String) As DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_object_company_document_info", New Object() {company_id, company_key})
            ' If slot 0 is Nothing, the method returns Nothing rather than an empty DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_company_document_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form using the same name string and argument order as the blocking call.
            Return Me.BeginInvoke("fensavo_get_object_company_document_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_company_document_info(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Waits for and returns the DataSet from the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_company_document_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_object_company_document_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Attach handlers to fensavo_get_object_company_document_infoCompleted before calling, or
        ''' the result is missed.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_company_document_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_object_company_document_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_company_document_infoOperationCompleted = AddressOf Me.Onfensavo_get_object_company_document_infoOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_company_document_info", New Object() {company_id, company_key}, Me.fensavo_get_object_company_document_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called through the delegate stored in
        ''' fensavo_get_object_company_document_infoOperationCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_object_company_document_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_company_document_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_company_document_infoCompleted(Me, New fensavo_get_object_company_document_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds db_level, an Integer, to the company pair; the reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_db_changes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_db_changes(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer) As DataSet
            ' db_level is boxed into the array and written as an integer element. Under Option
            ' Strict Off, a Long argument of 3000000000 fails with an OverflowException when
            ' converted to the Integer parameter, before any request is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_db_changes", New Object() {company_id, company_key, db_level})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_get_db_changes(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' db_level is boxed here in the same position as in the blocking call.
            Return Me.BeginInvoke("fensavo_get_db_changes", New Object() {company_id, company_key, db_level}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_db_changes(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Rethrows request failures before casting slot 0 to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState, so overlapping calls for different levels cannot be
        ''' matched to their results by it.
        ''' </summary>
        Public Overloads Sub fensavo_get_db_changesAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer)
            Me.fensavo_get_db_changesAsync(company_id, company_key, db_level, Nothing)
        End Sub
        
        ''' <summary>
        ''' One delegate and one event serve calls for every db_level; pass the level as userState
        ''' if overlapping calls must be matched to their results.
        ''' </summary>
        Public Overloads Sub fensavo_get_db_changesAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer, ByVal userState As Object)
            If (Me.fensavo_get_db_changesOperationCompleted Is Nothing) Then
                Me.fensavo_get_db_changesOperationCompleted = AddressOf Me.Onfensavo_get_db_changesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_db_changes", New Object() {company_id, company_key, db_level}, Me.fensavo_get_db_changesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_db_changesOperationCompleted(ByVal arg As Object)
            ' The event fires only when a handler is attached to fensavo_get_db_changesCompleted.
            If (Not (Me.fensavo_get_db_changesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_db_changesCompleted(Me, New fensavo_get_db_changesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list and result type are identical to fensavo_get_db_changes, so only the
        ''' operation name string tells the two apart. Code copied between them must change that
        ''' string in every call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_db_changes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_db_changes(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer) As DataSet
            ' Must name fensavo_server_admin_get_db_changes, not fensavo_get_db_changes; both
            ' compile with these arguments.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_db_changes", New Object() {company_id, company_key, db_level})
            Return CType(results(0),DataSet)
        End Function
        
        Public Function Beginfensavo_server_admin_get_db_changes(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three arguments and order as the blocking call.
            Return Me.BeginInvoke("fensavo_server_admin_get_db_changes", New Object() {company_id, company_key, db_level}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_get_db_changes(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Pairs only with the IAsyncResult from Beginfensavo_server_admin_get_db_changes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub fensavo_server_admin_get_db_changesAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer)
            Me.fensavo_server_admin_get_db_changesAsync(company_id, company_key, db_level, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through fensavo_server_admin_get_db_changesCompleted, separate
        ''' from the event of fensavo_get_db_changes.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_get_db_changesAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_level As Integer, ByVal userState As Object)
            If (Me.fensavo_server_admin_get_db_changesOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_db_changesOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_db_changesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_get_db_changes", New Object() {company_id, company_key, db_level}, Me.fensavo_server_admin_get_db_changesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_get_db_changesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.fensavo_server_admin_get_db_changesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_get_db_changesCompleted(Me, New fensavo_server_admin_get_db_changesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here whose result is a value type, an Integer; it sends only the
        ''' company pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_db_level_Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_db_level_Landenex(ByVal company_id As String, ByVal company_key As String) As Integer
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_db_level_Landenex", New Object() {company_id, company_key})
            ' If slot 0 is Nothing, CType converts it to 0, which callers cannot tell apart from a
            ' returned level of 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_server_admin_get_db_level_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two-element argument array, as in the blocking call.
            Return Me.BeginInvoke("fensavo_server_admin_get_db_level_Landenex", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_get_db_level_Landenex(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking call: a Nothing in slot 0 becomes 0 here too.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_server_admin_get_db_level_LandenexAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_server_admin_get_db_level_LandenexAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_get_db_level_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on first use and reused by later Async calls of this
            ' operation.
            If (Me.fensavo_server_admin_get_db_level_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_db_level_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_db_level_LandenexOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_get_db_level_Landenex", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_db_level_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base class's completion data for
        ''' fensavo_server_admin_get_db_level_LandenexCompleted.
        ''' </summary>
        Private Sub Onfensavo_server_admin_get_db_level_LandenexOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_get_db_level_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer travels inside Results; check Error and Cancelled first, since a
                ' failed or cancelled call carries no server value.
                RaiseEvent fensavo_server_admin_get_db_level_LandenexCompleted(Me, New fensavo_server_admin_get_db_level_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
