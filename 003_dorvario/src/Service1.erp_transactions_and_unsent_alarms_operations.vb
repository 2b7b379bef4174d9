' Wraps a set of remote SOAP operations as methods on a client proxy. Every operation except
' fensavo_get_running_transactions_order_erp23 can be reached in three ways: a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based Async call. Each path packs the
' arguments into an object array in parameter order and hands it to the SoapHttpClientProtocol
' base class together with the operation name. It then casts element zero of the reply to the
' declared return type. For the event-based path, each operation keeps a lazily created completion
' delegate on the proxy, and a private On...Completed method turns the base class's
' InvokeCompletedEventArgs into that operation's own Completed event.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_language_translation_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_language_translation_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String) As String()
            ' Invoke finds this method's SOAP metadata by the string name, so the string must
            ' match the method name exactly. The call blocks until the reply arrives. A SOAP fault
            ' or a transport failure is thrown as an exception here rather than returned as a
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_get_language_translation_2_6_C", New Object() {company_id, company_key, lang_code, app})
            ' results(0) holds the wrapped return value. If the reply carries no array, the cast
            ' gives Nothing, so callers must check before indexing.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_language_translation_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once. The IAsyncResult it returns must later be passed to
            ' Endfensavo_get_language_translation_2_6_C to collect the reply. When callback is not
            ' Nothing, it runs once the request has finished.
            Return Me.BeginInvoke("fensavo_get_language_translation_2_6_C", New Object() {company_id, company_key, lang_code, app}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_language_translation_2_6_C(ByVal asyncResult As System.IAsyncResult) As String()
            ' EndInvoke waits if the request is still running and rethrows any error it hit. A
            ' failure started by the Begin call is therefore seen only when this method is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking method, so both paths give the same result
            ' for the same reply.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String)
            ' Passing Nothing as userState means the Completed handler cannot tell this call apart
            ' from other calls without a state object, and CancelAsync cannot single it out.
            Me.fensavo_get_language_translation_2_6_CAsync(company_id, company_key, lang_code, app, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal userState As Object)
            ' The delegate is created on the first Async call and kept in a field. Later calls on
            ' the same proxy reuse it, so every completion is routed through the private
            ' On...Completed method below.
            If (Me.fensavo_get_language_translation_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_get_language_translation_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_language_translation_2_6_COperationCompleted
            End If
            ' InvokeAsync returns without waiting. The completion is posted through the
            ' synchronization context captured at this call, so in a UI application the Completed
            ' event is raised on the thread that started the request. userState stays attached to
            ' the pending call until it ends.
            Me.InvokeAsync("fensavo_get_language_translation_2_6_C", New Object() {company_id, company_key, lang_code, app}, Me.fensavo_get_language_translation_2_6_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when an InvokeAsync request ends, whether it succeeded, failed
        ''' or was cancelled. arg carries the reply array together with those outcome flags.
        ''' </summary>
        Private Sub Onfensavo_get_language_translation_2_6_COperationCompleted(ByVal arg As Object)
            ' This reads the hidden backing field of the Completed event. When no handler is
            ' attached, the completion is dropped without notice, and that includes any error it
            ' carries.
            If (Not (Me.fensavo_get_language_translation_2_6_CCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so this cast
                ' holds for completions that arrive through the cached delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all copied into the
                ' operation-specific argument type. The handler therefore sees the outcome of
                ' exactly this request, along with the state object the caller supplied.
                RaiseEvent fensavo_get_language_translation_2_6_CCompleted(Me, New fensavo_get_language_translation_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_language_translation_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_language_translation_3_0(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String) As String()
            ' This takes the same four arguments as fensavo_get_language_translation_2_6_C but
            ' sends a different SOAP action. The server chooses the operation by that action name,
            ' not by the arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_language_translation_3_0", New Object() {company_id, company_key, lang_code, app})
            ' As in the other translation calls, a reply with no array comes back as Nothing
            ' rather than as an empty array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_language_translation_3_0(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back as the AsyncState of the returned IAsyncResult, which a
            ' callback can use to tell which request has finished.
            Return Me.BeginInvoke("fensavo_get_language_translation_3_0", New Object() {company_id, company_key, lang_code, app}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_language_translation_3_0(ByVal asyncResult As System.IAsyncResult) As String()
            ' This must receive the IAsyncResult returned by
            ' Beginfensavo_get_language_translation_3_0. EndInvoke then blocks until that request
            ' ends and rethrows its error, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing array reply gives Nothing here, just as in the blocking form.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String)
            ' This forwards with a userState of Nothing, so it shares the limits of the other
            ' overloads that take no state object.
            Me.fensavo_get_language_translation_3_0Async(company_id, company_key, lang_code, app, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal app As String, ByVal userState As Object)
            ' The field is tested on every call but assigned only once per proxy instance, so
            ' repeated calls do not create new delegates.
            If (Me.fensavo_get_language_translation_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_language_translation_3_0OperationCompleted = AddressOf Me.Onfensavo_get_language_translation_3_0OperationCompleted
            End If
            ' The four values are listed in the same order as in the blocking call, since the
            ' request fields are filled by position.
            Me.InvokeAsync("fensavo_get_language_translation_3_0", New Object() {company_id, company_key, lang_code, app}, Me.fensavo_get_language_translation_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completions for this operation reach only fensavo_get_language_translation_3_0Completed.
        ''' Handlers attached to the 2_6_C event do not see them.
        ''' </summary>
        Private Sub Onfensavo_get_language_translation_3_0OperationCompleted(ByVal arg As Object)
            ' If no handler is attached to fensavo_get_language_translation_3_0Completed, the
            ' result and any error are discarded.
            If (Not (Me.fensavo_get_language_translation_3_0CompletedEvent) Is Nothing) Then
                ' The Results array in this argument is what the typed event argument exposes to
                ' handlers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raise happens on the context captured when
                ' fensavo_get_language_translation_3_0Async was called.
                RaiseEvent fensavo_get_language_translation_3_0Completed(Me, New fensavo_get_language_translation_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_language_translation_15_2_96", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_language_translation_15_2_96(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String) As String()
            ' Only company_id, company_key and lang_code are sent. Unlike the other two
            ' translation calls, this one has no app argument.
            Dim results() As Object = Me.Invoke("fensavo_get_language_translation_15_2_96", New Object() {company_id, company_key, lang_code})
            ' The reply is cast to a string array, and a missing value gives Nothing.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_language_translation_15_2_96(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array holds three values, matching the three-parameter request; adding the app
            ' value here would not match this operation.
            Return Me.BeginInvoke("fensavo_get_language_translation_15_2_96", New Object() {company_id, company_key, lang_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_language_translation_15_2_96(ByVal asyncResult As System.IAsyncResult) As String()
            ' This blocks until the request started by
            ' Beginfensavo_get_language_translation_15_2_96 ends, and rethrows any failure it had.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The conversion here is the same as in the synchronous method.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_15_2_96Async(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String)
            ' The call carries no state object, so the handler receives Nothing as its UserState.
            Me.fensavo_get_language_translation_15_2_96Async(company_id, company_key, lang_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_language_translation_15_2_96Async(ByVal company_id As String, ByVal company_key As String, ByVal lang_code As String, ByVal userState As Object)
            ' Lazy creation keeps one completion delegate per proxy for this operation.
            If (Me.fensavo_get_language_translation_15_2_96OperationCompleted Is Nothing) Then
                ' This binds the private handler below; it is the only path by which
                ' fensavo_get_language_translation_15_2_96Completed gets raised.
                Me.fensavo_get_language_translation_15_2_96OperationCompleted = AddressOf Me.Onfensavo_get_language_translation_15_2_96OperationCompleted
            End If
            ' The request is queued and this method returns. Errors arrive later in the event's
            ' Error field instead of being thrown here.
            Me.InvokeAsync("fensavo_get_language_translation_15_2_96", New Object() {company_id, company_key, lang_code}, Me.fensavo_get_language_translation_15_2_96OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous request ends and converts the base class's arguments
        ''' into this operation's own event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_language_translation_15_2_96OperationCompleted(ByVal arg As Object)
            ' A completion with no subscribers is ignored, including one that failed.
            If (Not (Me.fensavo_get_language_translation_15_2_96CompletedEvent) Is Nothing) Then
                ' The base class's completion arguments are unpacked so that each field can be
                ' passed on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the reply array, the error, the cancellation flag and the
                ' original userState together.
                RaiseEvent fensavo_get_language_translation_15_2_96Completed(Me, New fensavo_get_language_translation_15_2_96CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_setup_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
            ' card_no goes to the server as a string, and the reply is a single number.
            Dim results() As Object = Me.Invoke("fensavo_get_setup_time", New Object() {company_id, company_key, card_no})
            ' If element zero is Nothing, converting it to Double yields 0, so a missing value
            ' cannot be told apart from a real zero.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches the synchronous method: company_id, company_key, card_no.
            Return Me.BeginInvoke("fensavo_get_setup_time", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_setup_time(ByVal asyncResult As System.IAsyncResult) As Double
            ' Waits for the pending request and rethrows any error raised while it ran.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking call, a missing reply converts to 0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' This forwards to the overload that takes a state object, passing Nothing.
            Me.fensavo_get_setup_timeAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' The delegate field is filled on the first call and reused after that.
            If (Me.fensavo_get_setup_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_setup_timeOperationCompleted = AddressOf Me.Onfensavo_get_setup_timeOperationCompleted
            End If
            ' The request goes out in the background, and the result reaches callers only through
            ' fensavo_get_setup_timeCompleted.
            Me.InvokeAsync("fensavo_get_setup_time", New Object() {company_id, company_key, card_no}, Me.fensavo_get_setup_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the bridge from the base class's completion callback to the typed event for this
        ''' operation.
        ''' </summary>
        Private Sub Onfensavo_get_setup_timeOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the numeric result and any error are lost.
            If (Not (Me.fensavo_get_setup_timeCompletedEvent) Is Nothing) Then
                ' The cast to InvokeCompletedEventArgs is what lets this method read Results,
                ' Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion fields are passed on unchanged to the handler.
                RaiseEvent fensavo_get_setup_timeCompleted(Me, New fensavo_get_setup_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pallet_flag_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Double
            ' machine_id is the third value, sent after the two company arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_qty", New Object() {company_id, company_key, machine_id})
            ' A missing return value converts to 0 here as well, so zero also stands for no value.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_pallet_flag_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must be kept and handed to Endfensavo_get_pallet_flag_qty;
            ' otherwise the reply and any error are never collected.
            Return Me.BeginInvoke("fensavo_get_pallet_flag_qty", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_pallet_flag_qty(ByVal asyncResult As System.IAsyncResult) As Double
            ' Blocks until the request finishes, then returns its reply or throws its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Double conversion matches the blocking method.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' The state object defaults to Nothing.
            Me.fensavo_get_pallet_flag_qtyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The check prevents a new delegate from being created on every call.
            If (Me.fensavo_get_pallet_flag_qtyOperationCompleted Is Nothing) Then
                ' This points the cached delegate at the private completion method for this
                ' operation.
                Me.fensavo_get_pallet_flag_qtyOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_qtyOperationCompleted
            End If
            ' The call returns at once, and the outcome is delivered through
            ' fensavo_get_pallet_flag_qtyCompleted.
            Me.InvokeAsync("fensavo_get_pallet_flag_qty", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_pallet_flag_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each finished asynchronous request of this operation.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_qtyOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_get_pallet_flag_qtyCompletedEvent) Is Nothing) Then
                ' The completion fields are read from the base class's argument object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the reply together with the error, cancellation and
                ' userState of this request.
                RaiseEvent fensavo_get_pallet_flag_qtyCompleted(Me, New fensavo_get_pallet_flag_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_transactions_erp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transactions_erp(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
            ' to_time is sent as an xs:dateTime. Its DateTime Kind decides whether a UTC marker or
            ' an offset is written, so Local and Utc values with the same clock reading produce
            ' different request text.
            Dim results() As Object = Me.Invoke("fensavo_get_transactions_erp", New Object() {company_id, company_key, to_time})
            ' The DataSet is rebuilt from the response, including its schema and rows. If the
            ' server returned none, the result is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_transactions_erp(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' to_time is placed third, matching its position in the blocking call.
            Return Me.BeginInvoke("fensavo_get_transactions_erp", New Object() {company_id, company_key, to_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_transactions_erp(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This must be given the IAsyncResult from Beginfensavo_get_transactions_erp. It waits
            ' if needed and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same DataSet cast as the synchronous form, so a missing reply comes back as
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transactions_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
            ' Calls without a state object pass Nothing.
            Me.fensavo_get_transactions_erpAsync(company_id, company_key, to_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transactions_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
            ' The delegate is created only once for each proxy.
            If (Me.fensavo_get_transactions_erpOperationCompleted Is Nothing) Then
                ' This binds the completion to Onfensavo_get_transactions_erpOperationCompleted,
                ' which raises only this operation's event.
                Me.fensavo_get_transactions_erpOperationCompleted = AddressOf Me.Onfensavo_get_transactions_erpOperationCompleted
            End If
            ' The Date value is serialized in the same way as in the blocking call, so its Kind
            ' matters here too.
            Me.InvokeAsync("fensavo_get_transactions_erp", New Object() {company_id, company_key, to_time}, Me.fensavo_get_transactions_erpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This turns the base class's completion into fensavo_get_transactions_erpCompleted.
        ''' </summary>
        Private Sub Onfensavo_get_transactions_erpOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned DataSet and any error are silently dropped.
            If (Not (Me.fensavo_get_transactions_erpCompletedEvent) Is Nothing) Then
                ' The cast gives access to the four completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the DataSet reply inside Results, along with the error,
                ' cancellation and userState.
                RaiseEvent fensavo_get_transactions_erpCompleted(Me, New fensavo_get_transactions_erpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unsent_mail_alarms", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unsent_mail_alarms(ByVal security_key As String) As System.Data.DataSet
            ' Only security_key is sent. Unlike fensavo_get_unsent_mail_alarms_3_0, there is no
            ' company_id.
            Dim results() As Object = Me.Invoke("fensavo_get_unsent_mail_alarms", New Object() {security_key})
            ' A missing DataSet reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_unsent_mail_alarms(ByVal security_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This sends the single-element array, and callback runs when the request ends.
            Return Me.BeginInvoke("fensavo_get_unsent_mail_alarms", New Object() {security_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_unsent_mail_alarms(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the reply of the Begin call, or throws the error that request hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_mail_alarmsAsync(ByVal security_key As String)
            ' This forwards with Nothing as the state object.
            Me.fensavo_get_unsent_mail_alarmsAsync(security_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_mail_alarmsAsync(ByVal security_key As String, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.fensavo_get_unsent_mail_alarmsOperationCompleted Is Nothing) Then
                ' This binds the private handler that raises
                ' fensavo_get_unsent_mail_alarmsCompleted.
                Me.fensavo_get_unsent_mail_alarmsOperationCompleted = AddressOf Me.Onfensavo_get_unsent_mail_alarmsOperationCompleted
            End If
            ' The request runs in the background, and the outcome arrives through the event.
            Me.InvokeAsync("fensavo_get_unsent_mail_alarms", New Object() {security_key}, Me.fensavo_get_unsent_mail_alarmsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This bridges the base class's completion to this operation's typed event.
        ''' </summary>
        Private Sub Onfensavo_get_unsent_mail_alarmsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is discarded.
            If (Not (Me.fensavo_get_unsent_mail_alarmsCompletedEvent) Is Nothing) Then
                ' The cast exposes the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four fields are forwarded to the handler unchanged.
                RaiseEvent fensavo_get_unsent_mail_alarmsCompleted(Me, New fensavo_get_unsent_mail_alarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unsent_mail_alarms_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unsent_mail_alarms_3_0(ByVal company_id As String, ByVal security_key As String) As System.Data.DataSet
            ' company_id comes before security_key. Because the request fields are filled by
            ' position, swapping the two would send each value in the other's place.
            Dim results() As Object = Me.Invoke("fensavo_get_unsent_mail_alarms_3_0", New Object() {company_id, security_key})
            ' A missing DataSet reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_unsent_mail_alarms_3_0(ByVal company_id As String, ByVal security_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two values keep the blocking call's order, followed by callback and state.
            Return Me.BeginInvoke("fensavo_get_unsent_mail_alarms_3_0", New Object() {company_id, security_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_unsent_mail_alarms_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the request ends and rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking method.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_mail_alarms_3_0Async(ByVal company_id As String, ByVal security_key As String)
            ' The default state object is Nothing.
            Me.fensavo_get_unsent_mail_alarms_3_0Async(company_id, security_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_mail_alarms_3_0Async(ByVal company_id As String, ByVal security_key As String, ByVal userState As Object)
            ' The delegate is created once for each proxy instance.
            If (Me.fensavo_get_unsent_mail_alarms_3_0OperationCompleted Is Nothing) Then
                ' This binds the private handler that raises
                ' fensavo_get_unsent_mail_alarms_3_0Completed only.
                Me.fensavo_get_unsent_mail_alarms_3_0OperationCompleted = AddressOf Me.Onfensavo_get_unsent_mail_alarms_3_0OperationCompleted
            End If
            ' The call returns immediately, and errors come back in the event's Error field.
            Me.InvokeAsync("fensavo_get_unsent_mail_alarms_3_0", New Object() {company_id, security_key}, Me.fensavo_get_unsent_mail_alarms_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request for this operation finishes.
        ''' </summary>
        Private Sub Onfensavo_get_unsent_mail_alarms_3_0OperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is attached.
            If (Not (Me.fensavo_get_unsent_mail_alarms_3_0CompletedEvent) Is Nothing) Then
                ' The base class's completion arguments are unpacked here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the DataSet reply and the status of this request.
                RaiseEvent fensavo_get_unsent_mail_alarms_3_0Completed(Me, New fensavo_get_unsent_mail_alarms_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unsent_sms_alarms", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unsent_sms_alarms(ByVal security_key As String) As System.Data.DataSet
            ' The SMS call has the same shape as fensavo_get_unsent_mail_alarms: one security_key
            ' and a DataSet reply that may be Nothing.
            Dim results() As Object = Me.Invoke("fensavo_get_unsent_sms_alarms", New Object() {security_key})
            ' The reply is cast to DataSet, so a missing reply becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_unsent_sms_alarms(ByVal security_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult is the only way to collect this request's reply through
            ' Endfensavo_get_unsent_sms_alarms.
            Return Me.BeginInvoke("fensavo_get_unsent_sms_alarms", New Object() {security_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_unsent_sms_alarms(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request to finish and rethrows any error it had.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_sms_alarmsAsync(ByVal security_key As String)
            ' This forwards with no state object.
            Me.fensavo_get_unsent_sms_alarmsAsync(security_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unsent_sms_alarmsAsync(ByVal security_key As String, ByVal userState As Object)
            ' The delegate is cached after the first call.
            If (Me.fensavo_get_unsent_sms_alarmsOperationCompleted Is Nothing) Then
                ' This binds the completion to the SMS operation's own handler.
                Me.fensavo_get_unsent_sms_alarmsOperationCompleted = AddressOf Me.Onfensavo_get_unsent_sms_alarmsOperationCompleted
            End If
            ' The request runs in the background, and its result is delivered through
            ' fensavo_get_unsent_sms_alarmsCompleted.
            Me.InvokeAsync("fensavo_get_unsent_sms_alarms", New Object() {security_key}, Me.fensavo_get_unsent_sms_alarmsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion into this operation's typed event.
        ''' </summary>
        Private Sub Onfensavo_get_unsent_sms_alarmsOperationCompleted(ByVal arg As Object)
            ' Completions with no listener are dropped, including failed ones.
            If (Not (Me.fensavo_get_unsent_sms_alarmsCompletedEvent) Is Nothing) Then
                ' The cast gives access to Results and the status fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion fields are forwarded to the handler.
                RaiseEvent fensavo_get_unsent_sms_alarmsCompleted(Me, New fensavo_get_unsent_sms_alarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_melt_batch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_melt_batch(ByVal company_id As String, ByVal company_key As String, ByVal palett_type_raw As String) As System.Data.DataSet
            ' palett_type_raw is sent as the third value, after the two company arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_melt_batch", New Object() {company_id, company_key, palett_type_raw})
            ' The DataSet reply is Nothing when the server returns none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_melt_batch(ByVal company_id As String, ByVal company_key As String, ByVal palett_type_raw As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three values are matched by position to the parameters of
            ' fensavo_get_melt_batch, so their order must not change.
            Return Me.BeginInvoke("fensavo_get_melt_batch", New Object() {company_id, company_key, palett_type_raw}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_melt_batch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This must receive the IAsyncResult from Beginfensavo_get_melt_batch; it blocks until
            ' that request ends.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_melt_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal palett_type_raw As String)
            ' The state object passed on is Nothing.
            Me.fensavo_get_melt_batchAsync(company_id, company_key, palett_type_raw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_melt_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal palett_type_raw As String, ByVal userState As Object)
            ' The check keeps a single completion delegate per proxy for this operation.
            If (Me.fensavo_get_melt_batchOperationCompleted Is Nothing) Then
                ' This binds the private handler that raises fensavo_get_melt_batchCompleted.
                Me.fensavo_get_melt_batchOperationCompleted = AddressOf Me.Onfensavo_get_melt_batchOperationCompleted
            End If
            ' The three values use the same order as in the blocking and Begin calls.
            Me.InvokeAsync("fensavo_get_melt_batch", New Object() {company_id, company_key, palett_type_raw}, Me.fensavo_get_melt_batchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished asynchronous fensavo_get_melt_batch request.
        ''' </summary>
        Private Sub Onfensavo_get_melt_batchOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result and any error are not reported.
            If (Not (Me.fensavo_get_melt_batchCompletedEvent) Is Nothing) Then
                ' The completion fields are read from the base class's argument object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the DataSet reply and this request's error, cancellation
                ' and state.
                RaiseEvent fensavo_get_melt_batchCompleted(Me, New fensavo_get_melt_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_transactions_erp22", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transactions_erp22(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
            ' This has the same arguments and return type as fensavo_get_transactions_erp but a
            ' different SOAP action. Choosing between the two selects the server operation.
            Dim results() As Object = Me.Invoke("fensavo_get_transactions_erp22", New Object() {company_id, company_key, to_time})
            ' A missing DataSet reply gives Nothing, just as in fensavo_get_transactions_erp.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_transactions_erp22(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' to_time is sent third, and its DateTime Kind shapes the serialized value as it does
            ' in the blocking call.
            Return Me.BeginInvoke("fensavo_get_transactions_erp22", New Object() {company_id, company_key, to_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_transactions_erp22(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Collects the reply of Beginfensavo_get_transactions_erp22, or throws its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking method.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transactions_erp22Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date)
            ' Forwards with Nothing as the state object.
            Me.fensavo_get_transactions_erp22Async(company_id, company_key, to_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transactions_erp22Async(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date, ByVal userState As Object)
            ' This uses its own cached delegate and event, so completions of
            ' fensavo_get_transactions_erp and this call never reach each other's handlers.
            If (Me.fensavo_get_transactions_erp22OperationCompleted Is Nothing) Then
                ' This binds the completion to Onfensavo_get_transactions_erp22OperationCompleted.
                Me.fensavo_get_transactions_erp22OperationCompleted = AddressOf Me.Onfensavo_get_transactions_erp22OperationCompleted
            End If
            ' The request is sent in the background, and the outcome reaches only
            ' fensavo_get_transactions_erp22Completed.
            Me.InvokeAsync("fensavo_get_transactions_erp22", New Object() {company_id, company_key, to_time}, Me.fensavo_get_transactions_erp22OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion callback to this operation's typed event.
        ''' </summary>
        Private Sub Onfensavo_get_transactions_erp22OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion and any error are dropped.
            If (Not (Me.fensavo_get_transactions_erp22CompletedEvent) Is Nothing) Then
                ' The cast exposes the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the DataSet reply and the status of this request.
                RaiseEvent fensavo_get_transactions_erp22Completed(Me, New fensavo_get_transactions_erp22CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_transactions_order_erp23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_running_transactions_order_erp23(ByVal company_id As String, ByVal company_key As String, ByVal to_time As Date) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. It takes the same three arguments
            ' in the same order as fensavo_get_transactions_erp, and the operation name string
            ' must match this method's name so that Invoke can find its metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_running_transactions_order_erp23", New Object() {company_id, company_key, to_time})
            ' A missing DataSet reply comes back as Nothing, so callers must check before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
