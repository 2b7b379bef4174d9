' Calls remote SOAP operations over HTTP and hands their results, mostly DataSets, back to the
' calling code. An operation is offered in up to three forms: a blocking method that passes its
' arguments to the base class Invoke, a Begin/End pair for IAsyncResult callers, and an
' event-based Async overload pair whose completion flows through a private handler into a typed
' Completed event. Each form names the operation as a string and packs the arguments into a
' positional Object array. The base class matches that array against the attributed blocking
' method to build the request body and decode the response. For the event-based form, each
' operation's callback delegate field is created on first use and then shared by later calls of
' that operation on the same instance.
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
        ''' Starts the order-document request without blocking and returns an IAsyncResult at once;
        ''' callback runs when the response arrives, and asyncState comes back through that result's
        ''' AsyncState so the callback can tell which request finished.
        ''' </summary>
        Public Function Beginfensavo_get_order_document_16_1_33(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three values must stay in the operation's parameter order, because the base
            ' class maps array positions, not names, onto the request's child elements.
            Return Me.BeginInvoke("fensavo_get_order_document_16_1_33", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call; if that request is still running,
        ''' the calling thread blocks here until the response has been read.
        ''' </summary>
        Public Function Endfensavo_get_order_document_16_1_33(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A SOAP fault or transport failure surfaces here as an exception, not in the Begin
            ' call or the callback, so skipping the End call leaves errors unobserved.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the operation's return value; CType gives Nothing when the server
            ' returned no DataSet and throws InvalidCastException if the element has some other
            ' type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that passes Nothing as userState, for callers that never need to tell
        ''' overlapping requests apart or cancel one of them.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_document_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_order_document_16_1_33Async(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: returns immediately and reports through the Completed event, which the
        ''' base class raises on the synchronization context current when this call was made, so a
        ''' forms handler can touch controls directly.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_document_16_1_33Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' The callback delegate is built only on the first call and reused afterwards, so
            ' repeated calls on this instance do not allocate a new delegate each time.
            If (Me.fensavo_get_order_document_16_1_33OperationCompleted Is Nothing) Then
                Me.fensavo_get_order_document_16_1_33OperationCompleted = AddressOf Me.Onfensavo_get_order_document_16_1_33OperationCompleted
            End If
            ' A distinct userState per in-flight request lets CancelAsync(userState) stop just
            ' that request and lets the event handler match each response to the request that
            ' produced it.
            Me.InvokeAsync("fensavo_get_order_document_16_1_33", New Object() {company_id, company_key, card_no}, Me.fensavo_get_order_document_16_1_33OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to this operation's typed event;
        ''' with no subscriber, the response, including any error, is discarded without notice.
        ''' </summary>
        Private Sub Onfensavo_get_order_document_16_1_33OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate Visual Basic generates for the
            ' event, so this test amounts to asking whether anyone has subscribed.
            If (Not (Me.fensavo_get_order_document_16_1_33CompletedEvent) Is Nothing) Then
                ' The base class hands over its InvokeCompletedEventArgs typed as Object, so it is
                ' cast back here to reach the results and status flags.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; handlers should
                ' check Error and Cancelled before reading the result, since a failed or cancelled
                ' call carries no usable DataSet.
                RaiseEvent fensavo_get_order_document_16_1_33Completed(Me, New fensavo_get_order_document_16_1_33CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction header and the request and response namespaces;
        ''' Literal use with Wrapped style puts one body element named after the operation, holding
        ''' one child element per parameter, serialized by XmlSerializer without SOAP-encoding type
        ''' markup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds this method by the given name through reflection to read the attribute
            ' above, so the string must match the method name exactly; renaming only one side
            ' compiles but fails when the call runs.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_3_0", New Object() {company_id, company_key})
            ' The DataSet travels with its schema and is rebuilt on the client, so its table and
            ' column names come from the server; a Nothing result passes straight through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Machine-list request carrying only company_id and company_key; it must be paired with
        ''' the End method below, because an unmatched Begin leaves any failure unobserved.
        ''' </summary>
        Public Function Beginfensavo_get_machine_list_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name string as the blocking call, because BeginInvoke also
            ' resolves the attributed method by that name to build the request.
            Return Me.BeginInvoke("fensavo_get_machine_list_3_0", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the matching Begin call finishes, then returns its
        ''' DataSet or rethrows its error on this thread.
        ''' </summary>
        Public Function Endfensavo_get_machine_list_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; outstanding event-based calls are tracked by userState, so
        ''' two overlapping calls that both use this overload collide and the second is rejected
        ''' with an exception.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_list_3_0Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_list_3_0Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field tested below belongs to this operation alone, so its completions
        ''' reach only the machine-list handler and event, never another operation's.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_list_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_list_3_0OperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the stored delegate keeps routing
                ' completions back to this same proxy object.
                Me.fensavo_get_machine_list_3_0OperationCompleted = AddressOf Me.Onfensavo_get_machine_list_3_0OperationCompleted
            End If
            ' The argument array here has two entries, matching the two parameters of the
            ' attributed machine-list method that the base class looks up by name.
            Me.InvokeAsync("fensavo_get_machine_list_3_0", New Object() {company_id, company_key}, Me.fensavo_get_machine_list_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when the Async call was made, so any
        ''' subscriber code raised from here runs on that same thread.
        ''' </summary>
        Private Sub Onfensavo_get_machine_list_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_list_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion, so a handler may keep it without
                ' a later call overwriting its values.
                RaiseEvent fensavo_get_machine_list_3_0Completed(Me, New fensavo_get_machine_list_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same wire rules as the other attributed methods, with strMachine_id added as
        ''' a fourth child element after card_no in the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_document_21_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_document_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Four positional values; adding a parameter to the signature without adding it at the
            ' same position here would shift later values into the wrong request elements.
            Dim results() As Object = Me.Invoke("fensavo_get_order_document_21_2_0", New Object() {company_id, company_key, card_no, strMachine_id})
            ' The response's first element is cast to DataSet; a response without a DataSet yields
            ' Nothing rather than an empty set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form carrying the machine id; callback and asyncState stay local and are never
        ''' sent to the server.
        ''' </summary>
        Public Function Beginfensavo_get_order_document_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_document_21_2_0", New Object() {company_id, company_key, card_no, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the request started by the matching Begin call, rethrowing its
        ''' error if the call failed.
        ''' </summary>
        Public Function Endfensavo_get_order_document_21_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState, subject to the same overlap rule as the
        ''' other stateless overloads.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_document_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strMachine_id As String)
            Me.fensavo_get_order_document_21_2_0Async(company_id, company_key, card_no, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_order_document_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Lazy one-time creation of this operation's completion delegate, reused for every
            ' later event-based call on the instance.
            If (Me.fensavo_get_order_document_21_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_order_document_21_2_0OperationCompleted = AddressOf Me.Onfensavo_get_order_document_21_2_0OperationCompleted
            End If
            ' Four arguments plus the shared delegate and caller's userState; the base class
            ' queues the request and returns without waiting for it.
            Me.InvokeAsync("fensavo_get_order_document_21_2_0", New Object() {company_id, company_key, card_no, strMachine_id}, Me.fensavo_get_order_document_21_2_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into this operation's typed event, dropping the outcome
        ''' silently when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_order_document_21_2_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_document_21_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the caller's userState unchanged, which is how overlapping
                ' order-document requests for different machines can be told apart.
                RaiseEvent fensavo_get_order_document_21_2_0Completed(Me, New fensavo_get_order_document_21_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Department overview variant: its third argument is department_id rather than a card
        ''' number, sent as a string child element under the same literal wrapped layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_no_stopreason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_no_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String) As System.Data.DataSet
            ' The name string, the attribute above and this method's name must stay in step,
            ' because Invoke resolves the method by this string.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_no_stopreason", New Object() {company_id, company_key, department_id})
            ' Nothing comes back unchanged when the server returns no DataSet, so callers should
            ' test for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the department overview request without blocking; the returned IAsyncResult must
        ''' later be passed to the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_dep_overview_no_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_dep_overview_no_stopreason", New Object() {company_id, company_key, department_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the request is still running, then yields the DataSet or rethrows the fault
        ''' raised by the server or transport.
        ''' </summary>
        Public Function Endfensavo_get_dep_overview_no_stopreason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Stateless shorthand; use the userState overload when several department requests may be
        ''' running at once.
        ''' </summary>
        Public Overloads Sub fensavo_get_dep_overview_no_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String)
            Me.fensavo_get_dep_overview_no_stopreasonAsync(company_id, company_key, department_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_no_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal userState As Object)
            ' The delegate is created on first use only, so later calls on this instance reuse the
            ' same completion route.
            If (Me.fensavo_get_dep_overview_no_stopreasonOperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_no_stopreasonOperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_no_stopreasonOperationCompleted
            End If
            ' The three positional values must keep the order of the attributed method's
            ' parameters, since the base class pairs them by position.
            Me.InvokeAsync("fensavo_get_dep_overview_no_stopreason", New Object() {company_id, company_key, department_id}, Me.fensavo_get_dep_overview_no_stopreasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed department-overview event only when a subscriber exists; otherwise the
        ''' finished request's outcome is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_dep_overview_no_stopreasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_dep_overview_no_stopreasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and the caller's userState travel with the results so one
                ' handler can serve both success and failure.
                RaiseEvent fensavo_get_dep_overview_no_stopreasonCompleted(Me, New fensavo_get_dep_overview_no_stopreasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of the part-history family: op_number and card_no are Integer here, so both go out
        ''' as xsd int values, while several later variants send card_no as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer) As System.Data.DataSet
            ' The Integer arguments are boxed into the Object array; an Integer can never be
            ' Nothing, so a card number of zero is sent as 0 rather than left out.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history", New Object() {company_id, company_key, part_no, op_number, card_no})
            ' results(0) is the returned DataSet, or Nothing when the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same five positional arguments as the blocking call, followed by the
        ''' local callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_part_history(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history", New Object() {company_id, company_key, part_no, op_number, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call; passing one from a different
        ''' operation would hand back the wrong operation's results.
        ''' </summary>
        Public Function Endfensavo_get_part_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand with Nothing as userState, so only one such call may be outstanding at a time
        ''' on this instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer)
            Me.fensavo_get_part_historyAsync(company_id, company_key, part_no, op_number, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer, ByVal userState As Object)
            ' Creates the part-history completion delegate the first time only; later calls share
            ' it.
            If (Me.fensavo_get_part_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_historyOperationCompleted = AddressOf Me.Onfensavo_get_part_historyOperationCompleted
            End If
            ' Queues the request with the caller's userState as its tracking key and returns
            ' without waiting.
            Me.InvokeAsync("fensavo_get_part_history", New Object() {company_id, company_key, part_no, op_number, card_no}, Me.fensavo_get_part_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class completion into the typed part-history event when someone has
        ''' subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_part_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object carries the raw results array; its typed wrapper exposes them to
                ' the handler along with the error and cancel flags.
                RaiseEvent fensavo_get_part_historyCompleted(Me, New fensavo_get_part_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list and types as the previous operation; only the operation name and
        ''' SOAPAction differ, so swapping the two compiles cleanly but reaches a different server
        ''' method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history_new(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer) As System.Data.DataSet
            ' The name string here is what selects this operation rather than the previous one, so
            ' it must match this method's name exactly.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history_new", New Object() {company_id, company_key, part_no, op_number, card_no})
            ' Cast of the first response element; Nothing passes through when no DataSet was
            ' returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; like the blocking call, it differs from the previous operation's Begin only
        ''' in the operation name.
        ''' </summary>
        Public Function Beginfensavo_get_part_history_new(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history_new", New Object() {company_id, company_key, part_no, op_number, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the result of the matching Begin call, rethrowing any fault here.
        ''' </summary>
        Public Function Endfensavo_get_part_history_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Stateless shorthand, subject to the same one-outstanding-call limit as the other
        ''' Nothing-state overloads.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_history_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer)
            Me.fensavo_get_part_history_newAsync(company_id, company_key, part_no, op_number, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_history_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As Integer, ByVal userState As Object)
            ' One-time creation of this operation's own completion delegate, kept apart from the
            ' previous operation's.
            If (Me.fensavo_get_part_history_newOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_history_newOperationCompleted = AddressOf Me.Onfensavo_get_part_history_newOperationCompleted
            End If
            ' The base class sends the five values positionally and reports back through the
            ' delegate with the caller's userState.
            Me.InvokeAsync("fensavo_get_part_history_new", New Object() {company_id, company_key, part_no, op_number, card_no}, Me.fensavo_get_part_history_newOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to the typed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_part_history_newOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_history_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_history_newCompleted(Me, New fensavo_get_part_history_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' card_no becomes a String here, so a value such as "0042" keeps its leading zeros, which
        ''' the Integer variants above cannot carry; op_number stays an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String) As System.Data.DataSet
            ' Mixed types in one Object array: the strings go as text elements and op_number is
            ' boxed and written as an int element.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history_2_5", New Object() {company_id, company_key, part_no, op_number, card_no})
            ' Returns the DataSet from the first response element, or Nothing if absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the String card_no; the End method below must be given the IAsyncResult
        ''' it returns.
        ''' </summary>
        Public Function Beginfensavo_get_part_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history_2_5", New Object() {company_id, company_key, part_no, op_number, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching request ends, then returns its DataSet or rethrows its error.
        ''' </summary>
        Public Function Endfensavo_get_part_history_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; give overlapping requests their own state objects through
        ''' the next overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String)
            Me.fensavo_get_part_history_2_5Async(company_id, company_key, part_no, op_number, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, done once per instance for this operation.
            If (Me.fensavo_get_part_history_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_part_history_2_5OperationCompleted = AddressOf Me.Onfensavo_get_part_history_2_5OperationCompleted
            End If
            ' Starts the request and returns immediately; the outcome arrives through the delegate
            ' on the captured synchronization context.
            Me.InvokeAsync("fensavo_get_part_history_2_5", New Object() {company_id, company_key, part_no, op_number, card_no}, Me.fensavo_get_part_history_2_5OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's typed event, or discards the outcome when nobody listens.
        ''' </summary>
        Private Sub Onfensavo_get_part_history_2_5OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_history_2_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_history_2_5Completed(Me, New fensavo_get_part_history_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and argument types as the previous operation; only the operation name and
        ''' SOAPAction differ, so the name string is what tells them apart on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String) As System.Data.DataSet
            ' Positional values in parameter order: two strings, part_no, the boxed op_number and
            ' the card_no string.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history_3_0_B", New Object() {company_id, company_key, part_no, op_number, card_no})
            ' First response element cast to DataSet; Nothing when the server sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for this variant; callback and asyncState are used only on the client.
        ''' </summary>
        Public Function Beginfensavo_get_part_history_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history_3_0_B", New Object() {company_id, company_key, part_no, op_number, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then returns the DataSet or rethrows the error of the matching request.
        ''' </summary>
        Public Function Endfensavo_get_part_history_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Stateless shorthand; overlapping calls need the userState overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_history_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String)
            Me.fensavo_get_part_history_3_0_BAsync(company_id, company_key, part_no, op_number, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_history_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later event-based calls of
            ' this operation.
            If (Me.fensavo_get_part_history_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_history_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_part_history_3_0_BOperationCompleted
            End If
            ' The five values go out positionally; reordering parameters without updating this
            ' array would mismatch request elements.
            Me.InvokeAsync("fensavo_get_part_history_3_0_B", New Object() {company_id, company_key, part_no, op_number, card_no}, Me.fensavo_get_part_history_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into this operation's typed event when subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_part_history_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_history_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_history_3_0_BCompleted(Me, New fensavo_get_part_history_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds machine_id as a sixth argument, written as the last child element after card_no, so
        ''' the server receives part, operation, card and machine together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' Six positional values; machine_id must stay last to match the attributed method's
            ' parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history_3_0_C", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id})
            ' Cast of the returned DataSet; Nothing passes straight through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with all six operation arguments before the local callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_part_history_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history_3_0_C", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the matching request's DataSet, blocking if it is still running and rethrowing
        ''' any fault.
        ''' </summary>
        Public Function Endfensavo_get_part_history_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand with Nothing as userState, so only one such call can be in flight at once on
        ''' this instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_history_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_part_history_3_0_CAsync(company_id, company_key, part_no, op_number, card_no, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_history_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' One-time delegate creation for this operation's completions.
            If (Me.fensavo_get_part_history_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_part_history_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_part_history_3_0_COperationCompleted
            End If
            ' Queues the six-argument request and returns; the result arrives through the
            ' Completed event.
            Me.InvokeAsync("fensavo_get_part_history_3_0_C", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id}, Me.fensavo_get_part_history_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to subscribers of this operation's event, or drops it when there
        ''' are none.
        ''' </summary>
        Private Sub Onfensavo_get_part_history_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_history_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_history_3_0_CCompleted(Me, New fensavo_get_part_history_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same six-argument shape as the operation above; only the operation name and SOAPAction
        ''' differ, so calling one in place of the other compiles but reaches a different server
        ''' method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_history_3_0_D", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_history_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String) As System.Data.DataSet
            ' The operation name string must match this method's name so Invoke picks up this
            ' attribute and not the previous one.
            Dim results() As Object = Me.Invoke("fensavo_get_part_history_3_0_D", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id})
            ' The first element of the response is returned as a DataSet, or Nothing when absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for this variant, paired with the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_part_history_3_0_D(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_history_3_0_D", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching request, then returns its DataSet or rethrows its error here.
        ''' </summary>
        Public Function Endfensavo_get_part_history_3_0_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, with the usual limit of one such outstanding call per
        ''' instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_history_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_get_part_history_3_0_DAsync(company_id, company_key, part_no, op_number, card_no, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_history_3_0_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate field is filled on first use only and reused afterwards.
            If (Me.fensavo_get_part_history_3_0_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_history_3_0_DOperationCompleted = AddressOf Me.Onfensavo_get_part_history_3_0_DOperationCompleted
            End If
            ' Starts the request without blocking, tagging it with the caller's userState for
            ' matching and cancellation.
            Me.InvokeAsync("fensavo_get_part_history_3_0_D", New Object() {company_id, company_key, part_no, op_number, card_no, machine_id}, Me.fensavo_get_part_history_3_0_DOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for this operation only when a handler exists.
        ''' </summary>
        Private Sub Onfensavo_get_part_history_3_0_DOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_history_3_0_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_history_3_0_DCompleted(Me, New fensavo_get_part_history_3_0_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the rest, takes card_no as a String array and returns an Object array instead of
        ''' a DataSet; the array is written as a sequence of string child elements inside the
        ''' card_no element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_history_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_history_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no() As String) As Object()
            ' The String array occupies a single slot in the parameter array, matching the single
            ' card_no parameter, rather than being spread across several slots.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_history_statistics", New Object() {company_id, company_key, machine_id, card_no})
            ' Each element's runtime type depends on how the serializer mapped the response, so
            ' callers should test element types before casting them.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Begin form passing the card number array as one argument; its contents are read when the
        ''' request is serialized.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_history_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_history_statistics", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Object array of the matching request, blocking until it completes and
        ''' rethrowing any fault.
        ''' </summary>
        Public Function Endfensavo_get_work_order_history_statistics(ByVal asyncResult As System.IAsyncResult) As Object()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType yields Nothing when the response carries no array and throws
            ' InvalidCastException if the first element is not an Object array.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Stateless shorthand; overlapping statistics requests need their own userState through
        ''' the next overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_history_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no() As String)
            Me.fensavo_get_work_order_history_statisticsAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_history_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no() As String, ByVal userState As Object)
            ' Lazy one-time creation of this operation's completion delegate.
            If (Me.fensavo_get_work_order_history_statisticsOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_history_statisticsOperationCompleted = AddressOf Me.Onfensavo_get_work_order_history_statisticsOperationCompleted
            End If
            ' Queues the request with machine_id and the card array in parameter order, then
            ' returns immediately.
            Me.InvokeAsync("fensavo_get_work_order_history_statistics", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_work_order_history_statisticsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the generic completion to the typed statistics event, dropping the outcome when
        ''' nobody has subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_history_statisticsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_work_order_history_statisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array handed to the args object holds the Object array as its first
                ' element, alongside the error, cancel flag and userState.
                RaiseEvent fensavo_get_work_order_history_statisticsCompleted(Me, New fensavo_get_work_order_history_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
