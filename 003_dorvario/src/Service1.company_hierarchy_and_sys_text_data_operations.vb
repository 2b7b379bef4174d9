' Client-side proxy operations that call remote SOAP actions and return each reply as a DataSet:
' searching and reading history for consumption tools, reading related companies and a cabin list,
' and reading system text and translation tables. Each operation has the same shape: a blocking
' call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async
' pair over InvokeAsync. The Async pair's completion goes through a private On…OperationCompleted
' handler, which raises a typed Completed event. Every call sends company_id and company_key
' first, then any operation-specific arguments, in an Object array whose order matches the
' method's parameter list. Each operation's Async methods share one completion delegate field,
' which is filled in lazily the first time that operation is called.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_search", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_search(ByVal company_id As String, ByVal company_key As String, ByVal search_tool As String) As System.Data.DataSet
            ' Invoke looks up the method on this class whose name equals this string and reads its
            ' SoapDocumentMethodAttribute for the action and namespaces. It then serializes the
            ' array by position against that method's parameters. The string must therefore stay
            ' equal to the method name, and the array must keep company_id, company_key and
            ' search_tool in declaration order. A SOAP fault from the server is thrown here as an
            ' exception rather than returned.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_search", New Object() {company_id, company_key, search_tool})
            ' With wrapped parameters, the operation's single return value is the first element of
            ' the results array. If that element is Nothing, CType passes Nothing through, so the
            ' caller gets Nothing instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumption_tool_search(ByVal company_id As String, ByVal company_key As String, ByVal search_tool As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking the caller. The IAsyncResult returned here
            ' must later be handed to the matching End method to get the DataSet. The callback may
            ' be Nothing if the caller will wait on the IAsyncResult instead. asyncState comes
            ' back unchanged as the result's AsyncState.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_search", New Object() {company_id, company_key, search_tool}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumption_tool_search(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits until the request started by the matching Begin call has finished.
            ' Any transport error or SOAP fault from that request is thrown here, not in the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking path: the DataSet sits at index 0 of the results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_searchAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_tool As String)
            ' Convenience overload that passes Nothing as userState. Every call made through it
            ' reports the same UserState, so a Completed handler cannot tell overlapping calls
            ' apart.
            Me.fensavo_get_consumption_tool_searchAsync(company_id, company_key, search_tool, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_searchAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_tool As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance, on the first Async call of
            ' this operation. Every later call reuses it from the field instead of allocating a
            ' new one.
            If (Me.fensavo_get_consumption_tool_searchOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_searchOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_searchOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, it calls the cached delegate
            ' with an InvokeCompletedEventArgs, posted through the context captured at call time,
            ' so a UI caller gets the completion back on its own thread. userState travels with
            ' the request and is handed back to the handler unchanged.
            Me.InvokeAsync("fensavo_get_consumption_tool_search", New Object() {company_id, company_key, search_tool}, Me.fensavo_get_consumption_tool_searchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the protocol's untyped completion callback to this operation's typed Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_searchOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the Completed event is Nothing while no handler is
            ' attached. In that case no event args are built and the outcome, including any Error,
            ' is passed on to no one.
            If (Not (Me.fensavo_get_consumption_tool_searchCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for calls started by the Async method above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same array the blocking path unpacks, with the DataSet at index
                ' 0. When the call failed or was cancelled, Error is set or Cancelled is true, and
                ' handlers should check those before using Results.
                RaiseEvent fensavo_get_consumption_tool_searchCompleted(Me, New fensavo_get_consumption_tool_searchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer) As System.Data.DataSet
            ' card_no is an Integer here, so it is boxed into the Object array and sent as a
            ' numeric element. A value such as 0 is written out like any other number, and a card
            ' number with leading zeros cannot be expressed through this method. machine_id goes
            ' as text, just after the company pair.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_history", New Object() {company_id, company_key, machine_id, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumption_tool_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the history request. The four values are packed in the same
            ' order as the blocking call, so the server sees an identical request.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_history", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumption_tool_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the history request started by the Begin method finishes. A failure
            ' from that request is thrown from this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first result element as the history DataSet, or Nothing when that
            ' element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer)
            ' Delegates to the full overload with a Nothing userState. Use the other overload when
            ' several history requests may be in flight at once.
            Me.fensavo_get_consumption_tool_historyAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As Integer, ByVal userState As Object)
            ' Lazy, per-instance creation of this operation's completion delegate. It is separate
            ' from the delegates used by the two string-based history variants below.
            If (Me.fensavo_get_consumption_tool_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_historyOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_historyOperationCompleted
            End If
            ' The Integer card_no is boxed into the request array exactly as in the blocking call,
            ' and the method returns before any reply arrives.
            Me.InvokeAsync("fensavo_get_consumption_tool_history", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_consumption_tool_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the raw completion for the Integer-based history operation and converts it into
        ''' this operation's own Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_historyOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is subscribed at the moment the reply arrives.
            If (Not (Me.fensavo_get_consumption_tool_historyCompletedEvent) Is Nothing) Then
                ' The argument from InvokeAsync carries the results array, the error, the cancel
                ' flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the outcome from the typed args; index 0 of Results holds the
                ' DataSet when Error is Nothing.
                RaiseEvent fensavo_get_consumption_tool_historyCompleted(Me, New fensavo_get_consumption_tool_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_history_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Here card_no is a String, so the client never checks it as a number: leading zeros
            ' and non-digit text reach the service unchanged. It is a separate operation from
            ' fensavo_get_consumption_tool_history, with its own action name.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, card_no})
            ' Unpacks the DataSet from the first result element, exactly as the Integer-based
            ' history call does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumption_tool_history_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string card_no is passed to BeginInvoke unchanged, in fourth position after
            ' machine_id.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumption_tool_history_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes a request started by the Begin method of this same operation. Errors from
            ' the server or transport are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing if the reply's first element is Nothing; otherwise returns the
            ' DataSet the server sent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Overload without userState; completions it starts all report Nothing as their
            ' UserState.
            Me.fensavo_get_consumption_tool_history_2_5Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_history_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' This operation keeps its own delegate field. Its completions are therefore never
            ' routed to the handler of the Integer-based history operation.
            If (Me.fensavo_get_consumption_tool_history_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_history_2_5OperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_history_2_5OperationCompleted
            End If
            ' Starts the request and returns at once. The reply is delivered later through the
            ' cached delegate on the caller's captured context.
            Me.InvokeAsync("fensavo_get_consumption_tool_history_2_5", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_consumption_tool_history_2_5OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into this operation's own Completed event, so its handlers
        ''' are kept apart from those of the other history operations.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_history_2_5OperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached; otherwise the outcome is
            ' dropped here.
            If (Not (Me.fensavo_get_consumption_tool_history_2_5CompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies an InvokeCompletedEventArgs, so the cast matches for calls
                ' started by this operation's Async method.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args without
                ' looking at them; checking for failure is left to the handler.
                RaiseEvent fensavo_get_consumption_tool_history_2_5Completed(Me, New fensavo_get_consumption_tool_history_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_consumption_tool_history_2_5_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_consumption_tool_history_2_5_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
            ' Takes the same four String arguments as the _2_5 operation and differs only in the
            ' action string and the method name. If this string named the other method, Invoke
            ' would serialize against that method and call the other server action without any
            ' error.
            Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_history_2_5_2", New Object() {company_id, company_key, machine_id, card_no})
            ' The DataSet is read from index 0 of the results, like every other operation here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_consumption_tool_history_2_5_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; the IAsyncResult must go back to the End method of this same
            ' operation.
            Return Me.BeginInvoke("fensavo_get_consumption_tool_history_2_5_2", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_consumption_tool_history_2_5_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request started by the matching Begin call and throws any failure that
            ' occurred.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking of the first result element as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_history_2_5_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Passes Nothing as userState to the full overload.
            Me.fensavo_get_consumption_tool_history_2_5_2Async(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_consumption_tool_history_2_5_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Each of the three history operations keeps its own completion delegate field, so
            ' their completions never cross.
            If (Me.fensavo_get_consumption_tool_history_2_5_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_consumption_tool_history_2_5_2OperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_history_2_5_2OperationCompleted
            End If
            ' Sends the four strings in the same order as the blocking call and returns before the
            ' reply arrives.
            Me.InvokeAsync("fensavo_get_consumption_tool_history_2_5_2", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_consumption_tool_history_2_5_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the _2_5_2 Completed event from the raw InvokeAsync callback.
        ''' </summary>
        Private Sub Onfensavo_get_consumption_tool_history_2_5_2OperationCompleted(ByVal arg As Object)
            ' Skips building event args when no one is subscribed.
            If (Not (Me.fensavo_get_consumption_tool_history_2_5_2CompletedEvent) Is Nothing) Then
                ' The cast matches because InvokeAsync passes an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before Results is used, since a failed call
                ' carries no valid DataSet.
                RaiseEvent fensavo_get_consumption_tool_history_2_5_2Completed(Me, New fensavo_get_consumption_tool_history_2_5_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_daughter_companies", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_daughter_companies(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company pair is sent; the request has no other filter, so the result
            ' depends on those two values and on server state alone.
            Dim results() As Object = Me.Invoke("fensavo_get_daughter_companies", New Object() {company_id, company_key})
            ' The DataSet comes from the first result element; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_daughter_companies(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request in the background with just the company pair; the callback may be
            ' Nothing.
            Return Me.BeginInvoke("fensavo_get_daughter_companies", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_daughter_companies(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the matching Begin call. A fault raised by the server is thrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking path.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_daughter_companiesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Nothing is passed as userState, so overlapping calls cannot be told apart in the
            ' handler.
            Me.fensavo_get_daughter_companiesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_daughter_companiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field is filled on the first Async call and reused afterwards.
            If (Me.fensavo_get_daughter_companiesOperationCompleted Is Nothing) Then
                Me.fensavo_get_daughter_companiesOperationCompleted = AddressOf Me.Onfensavo_get_daughter_companiesOperationCompleted
            End If
            ' The argument array holds two elements, matching the two-parameter blocking method
            ' this string names.
            Me.InvokeAsync("fensavo_get_daughter_companies", New Object() {company_id, company_key}, Me.fensavo_get_daughter_companiesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the InvokeAsync completion into this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_daughter_companiesOperationCompleted(ByVal arg As Object)
            ' No event is raised, and nothing is reported, while no handler is subscribed.
            If (Not (Me.fensavo_get_daughter_companiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged.
                RaiseEvent fensavo_get_daughter_companiesCompleted(Me, New fensavo_get_daughter_companiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mother_company", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_mother_company(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes the same two arguments as the daughter-companies call; only the operation name
            ' selects which related companies the server returns.
            Dim results() As Object = Me.Invoke("fensavo_get_mother_company", New Object() {company_id, company_key})
            ' Returns the DataSet at index 0, or Nothing if that element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_mother_company(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous form sends the identical two-element array.
            Return Me.BeginInvoke("fensavo_get_mother_company", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_mother_company(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A transport or SOAP failure from the Begin call is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_mother_companyAsync(ByVal company_id As String, ByVal company_key As String)
            ' Overload with a Nothing userState.
            Me.fensavo_get_mother_companyAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_mother_companyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy creation of this operation's own completion delegate.
            If (Me.fensavo_get_mother_companyOperationCompleted Is Nothing) Then
                Me.fensavo_get_mother_companyOperationCompleted = AddressOf Me.Onfensavo_get_mother_companyOperationCompleted
            End If
            ' Returns immediately; the reply arrives through the cached delegate on the caller's
            ' captured context.
            Me.InvokeAsync("fensavo_get_mother_company", New Object() {company_id, company_key}, Me.fensavo_get_mother_companyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's Completed event from the generic completion callback.
        ''' </summary>
        Private Sub Onfensavo_get_mother_companyOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_get_mother_companyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the raw Results array and must check Error and Cancelled
                ' first.
                RaiseEvent fensavo_get_mother_companyCompleted(Me, New fensavo_get_mother_companyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cabin_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_cabin_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends just the company pair. The whole list comes back in one DataSet, with no
            ' paging arguments on the client side.
            Dim results() As Object = Me.Invoke("fensavo_get_cabin_list", New Object() {company_id, company_key})
            ' The list DataSet is the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_cabin_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same two-argument request without blocking.
            Return Me.BeginInvoke("fensavo_get_cabin_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_cabin_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the matching Begin call and throws any failure it hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_cabin_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' The convenience overload passes Nothing as userState.
            Me.fensavo_get_cabin_listAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_cabin_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for later calls of this operation.
            If (Me.fensavo_get_cabin_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_cabin_listOperationCompleted = AddressOf Me.Onfensavo_get_cabin_listOperationCompleted
            End If
            ' The request array matches the blocking call element for element.
            Me.InvokeAsync("fensavo_get_cabin_list", New Object() {company_id, company_key}, Me.fensavo_get_cabin_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the completion to the typed Completed event for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_cabin_listOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_get_cabin_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome is forwarded unchanged; a failed call shows up in Error rather than
                ' as an exception.
                RaiseEvent fensavo_get_cabin_listCompleted(Me, New fensavo_get_cabin_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sys_text_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sys_text_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company pair; the text table returned is chosen by the server from
            ' those two values.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_text_data", New Object() {company_id, company_key})
            ' The text table is the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sys_text_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same two arguments.
            Return Me.BeginInvoke("fensavo_get_sys_text_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sys_text_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the matching Begin call and throws any failure it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking of results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_text_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates with a Nothing userState.
            Me.fensavo_get_sys_text_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_text_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for later calls.
            If (Me.fensavo_get_sys_text_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_text_dataOperationCompleted = AddressOf Me.Onfensavo_get_sys_text_dataOperationCompleted
            End If
            ' Returns before the reply arrives; completion comes back through the cached delegate.
            Me.InvokeAsync("fensavo_get_sys_text_data", New Object() {company_id, company_key}, Me.fensavo_get_sys_text_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into the typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_sys_text_dataOperationCompleted(ByVal arg As Object)
            ' The event fires only if a handler is attached when the reply arrives.
            If (Not (Me.fensavo_get_sys_text_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading Results.
                RaiseEvent fensavo_get_sys_text_dataCompleted(Me, New fensavo_get_sys_text_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_sys_text_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_sys_text_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This takes the same two arguments as fensavo_get_sys_text_data but calls a different
            ' server action. Only the operation name tells the two apart on the wire.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_sys_text_data", New Object() {company_id, company_key})
            ' The DataSet returned by this action is unpacked from index 0, exactly as for the
            ' non-admin call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_get_sys_text_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same two values under the admin action string.
            Return Me.BeginInvoke("fensavo_server_admin_get_sys_text_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_sys_text_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures from the admin request are thrown at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first result element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_text_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Overload with a Nothing userState.
            Me.fensavo_server_admin_get_sys_text_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_sys_text_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This delegate field is separate from the one used by the non-admin text call, so
            ' their completions never share a handler.
            If (Me.fensavo_server_admin_get_sys_text_dataOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_get_sys_text_dataOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_sys_text_dataOperationCompleted
            End If
            ' Starts the admin request and returns at once.
            Me.InvokeAsync("fensavo_server_admin_get_sys_text_data", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_sys_text_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the admin text Completed event from the generic completion.
        ''' </summary>
        Private Sub Onfensavo_server_admin_get_sys_text_dataOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, no event args are created.
            If (Not (Me.fensavo_server_admin_get_sys_text_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args as
                ' received.
                RaiseEvent fensavo_server_admin_get_sys_text_dataCompleted(Me, New fensavo_server_admin_get_sys_text_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sys_text_translation_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sys_text_translation_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This action differs from fensavo_get_company_specific_translation, which also sends
            ' strLang. This one sends only the company pair.
            Dim results() As Object = Me.Invoke("fensavo_get_sys_text_translation_data", New Object() {company_id, company_key})
            ' The translation table comes back as the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sys_text_translation_data(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the two-element array.
            Return Me.BeginInvoke("fensavo_get_sys_text_translation_data", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sys_text_translation_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the matching Begin call; any failure is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_text_translation_dataAsync(ByVal company_id As String, ByVal company_key As String)
            ' Convenience overload with a Nothing userState.
            Me.fensavo_get_sys_text_translation_dataAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sys_text_translation_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field is filled on first use.
            If (Me.fensavo_get_sys_text_translation_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_sys_text_translation_dataOperationCompleted = AddressOf Me.Onfensavo_get_sys_text_translation_dataOperationCompleted
            End If
            ' Returns at once; the reply is delivered later on the caller's captured context.
            Me.InvokeAsync("fensavo_get_sys_text_translation_data", New Object() {company_id, company_key}, Me.fensavo_get_sys_text_translation_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into this operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_sys_text_translation_dataOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no one listens.
            If (Not (Me.fensavo_get_sys_text_translation_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers check Error and Cancelled before using Results.
                RaiseEvent fensavo_get_sys_text_translation_dataCompleted(Me, New fensavo_get_sys_text_translation_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_specific_translation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_specific_translation(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String) As System.Data.DataSet
            ' strLang is sent as the third element exactly as given; the client applies no format
            ' check, so the server alone decides how it is read.
            Dim results() As Object = Me.Invoke("fensavo_get_company_specific_translation", New Object() {company_id, company_key, strLang})
            ' The translations come back as the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_company_specific_translation(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs strLang after the company pair, matching the blocking call's parameter order.
            Return Me.BeginInvoke("fensavo_get_company_specific_translation", New Object() {company_id, company_key, strLang}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_company_specific_translation(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the matching Begin call and throws any failure it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_specific_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String)
            ' Keeps strLang and passes Nothing as userState.
            Me.fensavo_get_company_specific_translationAsync(company_id, company_key, strLang, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_company_specific_translationAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String, ByVal userState As Object)
            ' Lazy, per-instance creation of this operation's completion delegate.
            If (Me.fensavo_get_company_specific_translationOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_specific_translationOperationCompleted = AddressOf Me.Onfensavo_get_company_specific_translationOperationCompleted
            End If
            ' The three-element array must stay in declaration order for the positional
            ' serialization to line up.
            Me.InvokeAsync("fensavo_get_company_specific_translation", New Object() {company_id, company_key, strLang}, Me.fensavo_get_company_specific_translationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_company_specific_translationOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_get_company_specific_translationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the results unchanged and must check Error and Cancelled first.
                RaiseEvent fensavo_get_company_specific_translationCompleted(Me, New fensavo_get_company_specific_translationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_sys_text_translation_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_sys_text_translation_data(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company pair under the admin translation action string. The method
            ' name and this string must stay identical for Invoke to find the attribute.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_sys_text_translation_data", New Object() {company_id, company_key})
            ' Returns the translation DataSet from index 0, or Nothing when that element is
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
