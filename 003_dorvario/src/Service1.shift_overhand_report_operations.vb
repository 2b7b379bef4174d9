' Wraps a set of remote SOAP operations as methods on a SOAP client proxy: stop and scrap reason
' category lookups, planned work order updates, three stop reason update variants, and creating,
' listing and reading shift handover reports and their schedules. Each operation is offered in one
' or more call styles: a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, or an event-based Async call whose completion passes through a private handler that
' raises a Completed event. Every style packs the arguments into an object array in parameter
' order and reads the reply from element 0 of the result array. The event style caches one
' callback delegate per operation, created on the first Async call of that operation. A Begin call
' must be paired with the matching End call on the same IAsyncResult to obtain the reply or its
' fault.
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
        Public Function Beginfensavo_get_stop_reason_category_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the request and returns at once. The string must match the name
            ' of a method in this class that carries SoapDocumentMethodAttribute, because the base
            ' class takes the SOAP action and namespaces from that method's attribute.
            Return Me.BeginInvoke("fensavo_get_stop_reason_category_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_category_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the reply if it has not arrived yet. Any SOAP fault or transport
            ' error from the request is rethrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the operation's return value. If the reply carries no data set, the
            ' element is Nothing, and the cast passes Nothing through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_category_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as the user state. The Completed event for this call then
            ' carries no state object, so a handler cannot match it to one of several calls by
            ' state.
            Me.fensavo_get_stop_reason_category_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_category_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The callback delegate is built only on the first Async call and kept in the field.
            ' Later calls reuse that same instance rather than allocating a new one each time.
            If (Me.fensavo_get_stop_reason_category_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_category_listOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_category_listOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. When one is present, such
            ' as a UI thread, the completion callback and the Completed event run on that thread.
            ' A non-Nothing userState must be unique among calls still pending on this proxy.
            Me.InvokeAsync("fensavo_get_stop_reason_category_list", New Object() {company_id, company_key}, Me.fensavo_get_stop_reason_category_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion argument built by the base class and repackages it into this
        ''' operation's own typed event args before raising the public event.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_category_listOperationCompleted(ByVal arg As Object)
            ' The field ending in Event is the delegate Visual Basic keeps behind the Completed
            ' event, and it is Nothing while no handler is attached. Testing it first means no
            ' event args are built when nobody listens.
            If (Not (Me.fensavo_get_stop_reason_category_listCompletedEvent) Is Nothing) Then
                ' On a failed call, Error holds the exception. Error and Cancelled tell the
                ' handler whether Results contains a usable reply.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on in this order. The
                ' caller's userState is kept so a handler can tell which call finished.
                RaiseEvent fensavo_get_stop_reason_category_listCompleted(Me, New fensavo_get_stop_reason_category_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_reason_category_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_reason_category_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke sends the request and blocks the calling thread until the reply arrives, and
            ' faults surface as exceptions from this line. The base class maps array positions
            ' onto this method's parameters, so the array must list company_id and company_key in
            ' declaration order.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_reason_category_list", New Object() {company_id, company_key})
            ' Only element 0 is read because the operation declares no ByRef parameters. A reply
            ' without a data set yields Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_scrap_reason_category_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument array as the blocking call. The callback, if not Nothing,
            ' runs once the reply is in, and asyncState is handed back on the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_scrap_reason_category_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_scrap_reason_category_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Expects the IAsyncResult returned by the scrap-reason Begin call. Calling it blocks
            ' until that request finishes, and any error from the request is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_scrap_reason_category_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience overload that forwards with a Nothing user state.
            Me.fensavo_get_scrap_reason_category_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_scrap_reason_category_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Each operation has its own delegate field and its own handler, so a Completed event
            ' fires only for the operation that was started.
            If (Me.fensavo_get_scrap_reason_category_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_reason_category_listOperationCompleted = AddressOf Me.Onfensavo_get_scrap_reason_category_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_reason_category_list", New Object() {company_id, company_key}, Me.fensavo_get_scrap_reason_category_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the scrap-reason request completes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_reason_category_listOperationCompleted(ByVal arg As Object)
            ' With no subscriber the method returns silently, so the reply or error of this call
            ' is dropped.
            If (Not (Me.fensavo_get_scrap_reason_category_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_reason_category_listCompleted(Me, New fensavo_get_scrap_reason_category_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_planned_work_order(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet) As String
            ' choice travels as a plain integer next to the planned order data set, so calling
            ' with choice 1 sends {company_id, company_key, 1, planned_order} in that order. The
            ' DataSet is serialized into the request and is not passed ByRef. Changes the service
            ' makes are therefore not reflected in the caller's object; only the returned string
            ' comes back.
            Dim results() As Object = Me.Invoke("fensavo_update_planned_work_order", New Object() {company_id, company_key, choice, planned_order})
            ' The cast accepts Nothing, so a reply with no string yields Nothing rather than an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_planned_work_order(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must keep the same four-element order as the blocking call.
            ' Otherwise choice and planned_order would be serialized under the wrong parameter
            ' names.
            Return Me.BeginInvoke("fensavo_update_planned_work_order", New Object() {company_id, company_key, choice, planned_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_planned_work_order(ByVal asyncResult As System.IAsyncResult) As String
            ' Reads the string reply of the planned work order update. Errors raised by the
            ' service appear here as exceptions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet)
            ' Forwards all four arguments with a Nothing user state.
            Me.fensavo_update_planned_work_orderAsync(company_id, company_key, choice, planned_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_planned_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal planned_order As System.Data.DataSet, ByVal userState As Object)
            ' Lazy, one-time set-up of the planned work order callback, shared by every later
            ' Async call on this proxy instance.
            If (Me.fensavo_update_planned_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_update_planned_work_orderOperationCompleted = AddressOf Me.Onfensavo_update_planned_work_orderOperationCompleted
            End If
            ' The planned_order DataSet is serialized when the request is built. Edits made to it
            ' after this call returns are not guaranteed to be included, so finish editing before
            ' calling.
            Me.InvokeAsync("fensavo_update_planned_work_order", New Object() {company_id, company_key, choice, planned_order}, Me.fensavo_update_planned_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion argument into the planned work order event args. The
        ''' returned string is then available to the handler only through those args.
        ''' </summary>
        Private Sub Onfensavo_update_planned_work_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_planned_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_planned_work_orderCompleted(Me, New fensavo_update_planned_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_reason_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String) As String
            ' The three stop reason update variants share this eight-argument shape and differ
            ' only in the operation name, which selects the SOAP action through the matching
            ' method's attribute. stop_reason and old_stop_reason are both strings, so swapping
            ' them in the array would compile but send each under the other's name. For example,
            ' stop_number 42 is boxed as an Integer at index 3.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_stop_reason_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight arguments in the same order as the blocking call, followed by the
            ' callback and its state.
            Return Me.BeginInvoke("fensavo_update_stop_reason_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_stop_reason_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the string reply for this variant. It must be given the IAsyncResult from
            ' this variant's own Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String)
            ' Stateless overload. Every argument is forwarded unchanged and the user state is
            ' Nothing.
            Me.fensavo_update_stop_reason_3_0_SAsync(company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal userState As Object)
            ' Delegate field for this variant only; the other two stop reason variants keep
            ' separate fields and handlers.
            If (Me.fensavo_update_stop_reason_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_update_stop_reason_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_3_0_SOperationCompleted
            End If
            ' Sends the operation name ending in _S. Only that string, and the event raised later,
            ' differ from the other two variants.
            Me.InvokeAsync("fensavo_update_stop_reason_3_0_S", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, Me.fensavo_update_stop_reason_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises only the _S variant's Completed event, never the events of the sibling variants.
        ''' </summary>
        Private Sub Onfensavo_update_stop_reason_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_stop_reason_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_stop_reason_3_0_SCompleted(Me, New fensavo_update_stop_reason_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_reason_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String) As String
            ' Variant without a suffix. Its arguments and string reply match the _S and _R
            ' variants exactly; only the operation name sent differs.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_stop_reason_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the unsuffixed variant. Argument order must stay aligned with
            ' the blocking method above.
            Return Me.BeginInvoke("fensavo_update_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_stop_reason_3_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String)
            ' Forwards with a Nothing user state. Concurrent stateless calls are allowed, but
            ' their completions cannot be told apart by state.
            Me.fensavo_update_stop_reason_3_0Async(company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal userState As Object)
            If (Me.fensavo_update_stop_reason_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_stop_reason_3_0OperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_3_0OperationCompleted
            End If
            ' Completion of this call is delivered to the unsuffixed variant's own handler through
            ' the cached delegate.
            Me.InvokeAsync("fensavo_update_stop_reason_3_0", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, Me.fensavo_update_stop_reason_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the reply of the unsuffixed variant in its own typed event args.
        ''' </summary>
        Private Sub Onfensavo_update_stop_reason_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_stop_reason_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_stop_reason_3_0Completed(Me, New fensavo_update_stop_reason_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_stop_reason_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String) As String
            ' Variant with the _R suffix. Same parameters and string reply as the other two; the
            ' name string decides which remote procedure runs.
            Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_stop_reason_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the _R variant without blocking. The returned IAsyncResult is needed later by
            ' the matching End call.
            Return Me.BeginInvoke("fensavo_update_stop_reason_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_stop_reason_3_0_R(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String)
            ' Stateless overload of the _R variant.
            Me.fensavo_update_stop_reason_3_0_RAsync(company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_stop_reason_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal stop_number As Integer, ByVal stop_reason As String, ByVal old_stop_reason As String, ByVal who As String, ByVal strNotes As String, ByVal userState As Object)
            If (Me.fensavo_update_stop_reason_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_update_stop_reason_3_0_ROperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_3_0_ROperationCompleted
            End If
            ' Sends the _R operation name. The result reaches callers only through the _R
            ' Completed event.
            Me.InvokeAsync("fensavo_update_stop_reason_3_0_R", New Object() {company_id, company_key, machine_id, stop_number, stop_reason, old_stop_reason, who, strNotes}, Me.fensavo_update_stop_reason_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises nothing when no handler is attached, so an _R call made without subscribing has
        ''' its reply discarded.
        ''' </summary>
        Private Sub Onfensavo_update_stop_reason_3_0_ROperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_stop_reason_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_stop_reason_3_0_RCompleted(Me, New fensavo_update_stop_reason_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_shift_overhand_report_24_2_1", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_shift_overhand_report_24_2_1(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal schedule_record_no As Integer) As Integer
            ' Returns an Integer from element 0. The last three arguments, minutes_back,
            ' report_setting and schedule_record_no, are integers at indexes 5 to 7. For example,
            ' minutes_back 480 is boxed at index 5.
            Dim results() As Object = Me.Invoke("fensavo_create_shift_overhand_report_24_2_1", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting, schedule_record_no})
            ' Under Visual Basic conversion rules, CType of a Nothing element to Integer gives 0.
            ' An empty reply therefore cannot be told apart from a real 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_shift_overhand_report_24_2_1(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal schedule_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches the blocking report creation call, so department, zone and
            ' category stay at indexes 2 to 4.
            Return Me.BeginInvoke("fensavo_create_shift_overhand_report_24_2_1", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting, schedule_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_shift_overhand_report_24_2_1(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Same Integer cast as the blocking call. A Nothing element turns into 0 here as well.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_shift_overhand_report_24_2_1Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal schedule_record_no As Integer)
            ' Forwards all eight report arguments with a Nothing user state.
            Me.fensavo_create_shift_overhand_report_24_2_1Async(company_id, company_key, department, zone, category, minutes_back, report_setting, schedule_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_shift_overhand_report_24_2_1Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal minutes_back As Integer, ByVal report_setting As Integer, ByVal schedule_record_no As Integer, ByVal userState As Object)
            ' One-time creation of the report-creation callback, reused by every later Async
            ' report request.
            If (Me.fensavo_create_shift_overhand_report_24_2_1OperationCompleted Is Nothing) Then
                Me.fensavo_create_shift_overhand_report_24_2_1OperationCompleted = AddressOf Me.Onfensavo_create_shift_overhand_report_24_2_1OperationCompleted
            End If
            Me.InvokeAsync("fensavo_create_shift_overhand_report_24_2_1", New Object() {company_id, company_key, department, zone, category, minutes_back, report_setting, schedule_record_no}, Me.fensavo_create_shift_overhand_report_24_2_1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Integer reply reaches the handler boxed inside the results passed to the typed event
        ''' args.
        ''' </summary>
        Private Sub Onfensavo_create_shift_overhand_report_24_2_1OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_shift_overhand_report_24_2_1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_shift_overhand_report_24_2_1Completed(Me, New fensavo_create_shift_overhand_report_24_2_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_shift_overhand_headers", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_overhand_headers(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes only the company pair and returns a DataSet of handover headers. Nothing comes
            ' back if the reply holds no data set.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_overhand_headers", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_overhand_headers(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the header request. The header list is read later through the matching End
            ' call.
            Return Me.BeginInvoke("fensavo_get_shift_overhand_headers", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_overhand_headers(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_headersAsync(ByVal company_id As String, ByVal company_key As String)
            ' Stateless overload of the header request.
            Me.fensavo_get_shift_overhand_headersAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_headersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Delegate set-up for the header request, done once per proxy instance.
            If (Me.fensavo_get_shift_overhand_headersOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_overhand_headersOperationCompleted = AddressOf Me.Onfensavo_get_shift_overhand_headersOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_shift_overhand_headers", New Object() {company_id, company_key}, Me.fensavo_get_shift_overhand_headersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the header DataSet, or the error, to the header Completed event when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_shift_overhand_headersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_shift_overhand_headersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_shift_overhand_headersCompleted(Me, New fensavo_get_shift_overhand_headersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_shift_overhand_schedules", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_overhand_schedules(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two-argument shape as the header request but a different operation name,
            ' returning the schedules as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_overhand_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the schedule request. asyncState returns on the IAsyncResult for the caller's
            ' own use.
            Return Me.BeginInvoke("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_overhand_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Stateless overload of the schedule request.
            Me.fensavo_get_shift_overhand_schedulesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_shift_overhand_schedulesOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_overhand_schedulesOperationCompleted = AddressOf Me.Onfensavo_get_shift_overhand_schedulesOperationCompleted
            End If
            ' Completion is posted through the cached schedule delegate, on the caller's
            ' synchronization context when one exists.
            Me.InvokeAsync("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key}, Me.fensavo_get_shift_overhand_schedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the schedule reply into the schedules event args and raises the event.
        ''' </summary>
        Private Sub Onfensavo_get_shift_overhand_schedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_shift_overhand_schedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_shift_overhand_schedulesCompleted(Me, New fensavo_get_shift_overhand_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_shift_handover", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_handover(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer) As System.Data.DataSet
            ' report_number is boxed as an Integer at index 2. The reply is a DataSet, or Nothing
            ' when the reply carries none.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_handover(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the handover read for one report number. The number is copied into the
            ' argument array when this call runs.
            Return Me.BeginInvoke("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_handover(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handoverAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer)
            ' Stateless overload of the handover read.
            Me.fensavo_get_shift_handoverAsync(company_id, company_key, report_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_handoverAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_number As Integer, ByVal userState As Object)
            If (Me.fensavo_get_shift_handoverOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_handoverOperationCompleted = AddressOf Me.Onfensavo_get_shift_handoverOperationCompleted
            End If
            ' Uses the cached handover delegate, so its Completed event fires once per finished
            ' handover request.
            Me.InvokeAsync("fensavo_get_shift_handover", New Object() {company_id, company_key, report_number}, Me.fensavo_get_shift_handoverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler sees the DataSet through the typed args, or the exception through Error when
        ''' the read failed.
        ''' </summary>
        Private Sub Onfensavo_get_shift_handoverOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_shift_handoverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_shift_handoverCompleted(Me, New fensavo_get_shift_handoverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_shift_overhand_schedule_last_and_next_run", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_overhand_schedule_last_and_next_run(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal last_run As String, ByVal next_run As String) As Boolean
            ' last_run and next_run are sent as plain strings. No date format is checked here, so
            ' the service receives exactly the text the caller passes.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_overhand_schedule_last_and_next_run", New Object() {company_id, company_key, record_no, last_run, next_run})
            ' CType of a Nothing element to Boolean gives False, so a missing reply reads the same
            ' as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_overhand_schedule_last_and_next_run(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal last_run As String, ByVal next_run As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' record_no sits at index 2, between the company pair and the two run strings. The
            ' order must match the blocking method's parameters.
            Return Me.BeginInvoke("fensavo_update_shift_overhand_schedule_last_and_next_run", New Object() {company_id, company_key, record_no, last_run, next_run}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_overhand_schedule_last_and_next_run(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the schedule update to finish and rethrows any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Boolean cast as the blocking call. An empty reply becomes False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
