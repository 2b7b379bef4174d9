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
        Public Overloads Sub fensavo_get_statistics_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' The completion delegate field is filled on the first call and reused by every later
            ' call on this proxy instance, so repeated calls do not build a new callback each
            ' time.
            If (Me.fensavo_get_statistics_categoryOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_categoryOperationCompleted = AddressOf Me.Onfensavo_get_statistics_categoryOperationCompleted
            End If
            ' InvokeAsync serializes the five values by position, returns at once, and later runs
            ' the completion delegate through the synchronization context captured at this call,
            ' so with a UI context the Completed event fires on the thread that started the call.
            Me.InvokeAsync("fensavo_get_statistics_category", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_categoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous call whether it succeeded, failed or was
        ''' cancelled; it is reached only through the delegate stored in the field above.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_categoryOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate: when no handler is subscribed, the result and
            ' any error are dropped without notice.
            If (Not (Me.fensavo_get_statistics_categoryCompletedEvent) Is Nothing) Then
                ' InvokeCompletedEventArgs is what InvokeAsync hands its callback, so the cast
                ' from Object holds; its Results array holds the response parts, with the return
                ' value first.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState travels back unchanged, which is how a handler tells apart several
                ' overlapping requests for the same operation.
                RaiseEvent fensavo_get_statistics_categoryCompleted(Me, New fensavo_get_statistics_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_category_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' Blocks until the response arrives. Array order must equal parameter order, because
            ' wrapped literal style writes each value as the child element at that position, so
            ' swapping choice and intervall would send each number in the other's element. A SOAP
            ' fault surfaces as a SoapException and a transport failure as a WebException, and no
            ' result is returned.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_3_0_R", New Object() {company_id, company_key, category, choice, intervall})
            ' results(0) is the single return part; a non-DataSet value makes the cast throw
            ' InvalidCastException, while Nothing comes back as Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_category_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request as the synchronous method without blocking. callback runs
            ' when the request completes, and asyncState comes back as AsyncState on the returned
            ' IAsyncResult. Endfensavo_get_statistics_category_3_0_R must be called to obtain the
            ' DataSet or the error.
            Return Me.BeginInvoke("fensavo_get_statistics_category_3_0_R", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_category_3_0_R(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' EndInvoke needs the IAsyncResult returned by the matching Begin call on this proxy;
            ' it waits if the request is still running and rethrows any error the request hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the synchronous form, so both paths yield an identical DataSet or fail
            ' in the same way.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Passing Nothing as userState means handlers receive Nothing as UserState and the
            ' call cannot be singled out later through CancelAsync.
            Me.fensavo_get_statistics_category_3_0_RAsync(company_id, company_key, category, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Same lazy setup as the other Async methods, but with this operation's own field, so
            ' its completions never reach another operation's event.
            If (Me.fensavo_get_statistics_category_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_category_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_3_0_ROperationCompleted
            End If
            ' A userState still attached to a pending call on this proxy is refused, so each
            ' overlapping request needs its own state object.
            Me.InvokeAsync("fensavo_get_statistics_category_3_0_R", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_category_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the _3_0_R Async form; it builds that operation's typed event arguments
        ''' from the shared completion data.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_category_3_0_ROperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no error report for this call.
            If (Not (Me.fensavo_get_statistics_category_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through as received, so a handler should check
                ' them before reading any result.
                RaiseEvent fensavo_get_statistics_category_3_0_RCompleted(Me, New fensavo_get_statistics_category_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_3_0_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_category_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' Same five-value request layout as the _3_0_R form; only the operation name string
            ' decides which server operation runs.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_3_0_I", New Object() {company_id, company_key, category, choice, intervall})
            ' The declared type is DataSet, so the response part must deserialize to one for this
            ' cast to succeed.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_category_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Has no SoapDocumentMethodAttribute of its own: BeginInvoke finds the attribute on
            ' the synchronous method by this name string, so renaming either side breaks the
            ' lookup.
            Return Me.BeginInvoke("fensavo_get_statistics_category_3_0_I", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_category_3_0_I(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Must be paired with Beginfensavo_get_statistics_category_3_0_I; an IAsyncResult from
            ' another operation's Begin call yields that operation's response array instead.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the first response part, as in the blocking form.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Convenience overload that forwards with a Nothing userState, giving up per-call
            ' identification.
            Me.fensavo_get_statistics_category_3_0_IAsync(company_id, company_key, category, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Fills this operation's completion field only when it is still empty, so subscribing
            ' and calling can happen in either order.
            If (Me.fensavo_get_statistics_category_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_category_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_3_0_IOperationCompleted
            End If
            ' Name and argument order must match fensavo_get_statistics_category_3_0_I exactly, or
            ' the request targets a different operation or sends values in the wrong elements.
            Me.InvokeAsync("fensavo_get_statistics_category_3_0_I", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_category_3_0_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for the _3_0_I Async form; its field was set in the method above
        ''' before any request started.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_category_3_0_IOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed the result is discarded without any notice.
            If (Not (Me.fensavo_get_statistics_category_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw Results array; reading the result is left to
                ' those arguments.
                RaiseEvent fensavo_get_statistics_category_3_0_ICompleted(Me, New fensavo_get_statistics_category_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_3_0_J", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_category_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' The _3_0_J form sends category, choice and intervall in the same positions as the
            ' other category variants.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_3_0_J", New Object() {company_id, company_key, category, choice, intervall})
            ' InvalidCastException results here if the response part is not a DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_category_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are handed straight to BeginInvoke; asyncState returns
            ' as AsyncState on the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_statistics_category_3_0_J", New Object() {company_id, company_key, category, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_category_3_0_J(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Rethrows a fault or transport error from the request instead of returning it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet taken from the first response part.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Forwards to the overload below with Nothing as userState.
            Me.fensavo_get_statistics_category_3_0_JAsync(company_id, company_key, category, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_category_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Lazy setup of the _3_0_J completion delegate, done once per proxy instance.
            If (Me.fensavo_get_statistics_category_3_0_JOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_category_3_0_JOperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_3_0_JOperationCompleted
            End If
            ' Name, argument order and the completion field all belong to _3_0_J; mixing them with
            ' another variant would route results to the wrong event.
            Me.InvokeAsync("fensavo_get_statistics_category_3_0_J", New Object() {company_id, company_key, category, choice, intervall}, Me.fensavo_get_statistics_category_3_0_JOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after a _3_0_J request finishes, including on failure or cancellation.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_category_3_0_JOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.fensavo_get_statistics_category_3_0_JCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState in that order to the typed
                ' arguments' constructor.
                RaiseEvent fensavo_get_statistics_category_3_0_JCompleted(Me, New fensavo_get_statistics_category_3_0_JCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' The zone string takes the position that category holds in the category operations,
            ' so the request layout is otherwise the same.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone", New Object() {company_id, company_key, zone, choice, intervall})
            ' Casts the first response part to DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_zone(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the zone request without blocking; Endfensavo_get_statistics_zone completes
            ' it.
            Return Me.BeginInvoke("fensavo_get_statistics_zone", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_zone(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Waits for and collects the response, rethrowing any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking zone call.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Overload without userState, forwarding Nothing.
            Me.fensavo_get_statistics_zoneAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Completion delegate for the plain zone operation, created on first use.
            If (Me.fensavo_get_statistics_zoneOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zoneOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zoneOperationCompleted
            End If
            ' Posts completion to the context that started this call, as with the other Async
            ' forms.
            Me.InvokeAsync("fensavo_get_statistics_zone", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_zoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the zone Completed event for success, failure and cancellation alike.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_zoneOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is subscribed.
            If (Not (Me.fensavo_get_statistics_zoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler match this completion to the request that caused it.
                RaiseEvent fensavo_get_statistics_zoneCompleted(Me, New fensavo_get_statistics_zoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_3_0_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' Zone variant with the same parameters as fensavo_get_statistics_zone; only the
            ' operation name differs.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_3_0_I", New Object() {company_id, company_key, zone, choice, intervall})
            ' Cast of the first response part; any other type throws InvalidCastException.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_zone_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Relies on the attribute of fensavo_get_statistics_zone_3_0_I, found by this name
            ' string.
            Return Me.BeginInvoke("fensavo_get_statistics_zone_3_0_I", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_zone_3_0_I(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' The IAsyncResult must come from Beginfensavo_get_statistics_zone_3_0_I.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from the response.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_statistics_zone_3_0_IAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' One-time setup of this operation's completion field.
            If (Me.fensavo_get_statistics_zone_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zone_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_3_0_IOperationCompleted
            End If
            ' Five values in the same order as the blocking _3_0_I zone call.
            Me.InvokeAsync("fensavo_get_statistics_zone_3_0_I", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_zone_3_0_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the _3_0_I zone Async form.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_zone_3_0_IOperationCompleted(ByVal arg As Object)
            ' Unsubscribed means the outcome is dropped.
            If (Not (Me.fensavo_get_statistics_zone_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the _3_0_I zone event arguments from the completion data.
                RaiseEvent fensavo_get_statistics_zone_3_0_ICompleted(Me, New fensavo_get_statistics_zone_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' The _3_0_R zone form uses the same five-value layout; only the name string differs.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_3_0_R", New Object() {company_id, company_key, zone, choice, intervall})
            ' The declared type is DataSet; a part of any other type fails the cast.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_zone_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with Endfensavo_get_statistics_zone_3_0_R.
            Return Me.BeginInvoke("fensavo_get_statistics_zone_3_0_R", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_zone_3_0_R(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Blocks if the request has not finished and rethrows its error if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts as in the blocking form.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Forwards to the userState overload with Nothing.
            Me.fensavo_get_statistics_zone_3_0_RAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Lazily assigns this operation's callback delegate.
            If (Me.fensavo_get_statistics_zone_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zone_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_3_0_ROperationCompleted
            End If
            ' Returns right away; the result arrives through the _3_0_R zone Completed event.
            Me.InvokeAsync("fensavo_get_statistics_zone_3_0_R", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_zone_3_0_ROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a _3_0_R zone request completes.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_zone_3_0_ROperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.fensavo_get_statistics_zone_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion state through unchanged.
                RaiseEvent fensavo_get_statistics_zone_3_0_RCompleted(Me, New fensavo_get_statistics_zone_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_3_0_J", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer) As DataSet
            ' The _3_0_J zone form with the same argument layout as the other zone variants.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_3_0_J", New Object() {company_id, company_key, zone, choice, intervall})
            ' Returns the first response part as a DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_zone_3_0_J(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the _3_0_J zone call; the attribute is taken from the synchronous
            ' method with this name.
            Return Me.BeginInvoke("fensavo_get_statistics_zone_3_0_J", New Object() {company_id, company_key, zone, choice, intervall}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_zone_3_0_J(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Collects the response for the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer)
            ' Passes Nothing as userState.
            Me.fensavo_get_statistics_zone_3_0_JAsync(company_id, company_key, zone, choice, intervall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_zone_3_0_JAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal choice As Integer, ByVal intervall As Integer, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it in this operation's field.
            If (Me.fensavo_get_statistics_zone_3_0_JOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zone_3_0_JOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_3_0_JOperationCompleted
            End If
            ' Completion goes to the _3_0_J zone event through the stored delegate.
            Me.InvokeAsync("fensavo_get_statistics_zone_3_0_J", New Object() {company_id, company_key, zone, choice, intervall}, Me.fensavo_get_statistics_zone_3_0_JOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for the _3_0_J zone Async form.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_zone_3_0_JOperationCompleted(ByVal arg As Object)
            ' Dropped silently when nothing is subscribed.
            If (Not (Me.fensavo_get_statistics_zone_3_0_JCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in this operation's typed arguments.
                RaiseEvent fensavo_get_statistics_zone_3_0_JCompleted(Me, New fensavo_get_statistics_zone_3_0_JCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stat_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As DataSet
            ' Three values here instead of five: company id, key and machine_id, written as the
            ' wrapper's children in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order", New Object() {company_id, company_key, machine_id})
            ' Casts the first response part to DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stat_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same three-value request.
            Return Me.BeginInvoke("fensavo_get_stat_order", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stat_order(ByVal asyncResult As System.IAsyncResult) As DataSet
            ' Returns the response array for the matching Begin call, or rethrows its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_stat_orderAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazily sets the completion delegate for this operation.
            If (Me.fensavo_get_stat_orderOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_orderOperationCompleted = AddressOf Me.Onfensavo_get_stat_orderOperationCompleted
            End If
            ' The three-element array must match the parameter list of fensavo_get_stat_order in
            ' count and order.
            Me.InvokeAsync("fensavo_get_stat_order", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stat_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's Completed event after the request finishes.
        ''' </summary>
        Private Sub Onfensavo_get_stat_orderOperationCompleted(ByVal arg As Object)
            ' Nothing happens if no handler is attached.
            If (Not (Me.fensavo_get_stat_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set and Results should not be relied on when the request failed.
                RaiseEvent fensavo_get_stat_orderCompleted(Me, New fensavo_get_stat_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_p_order_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_p_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As Integer
            ' The same three-value layout as the other calls, with work_order_no as the third
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_get_p_order_no", New Object() {company_id, company_key, work_order_no})
            ' results(0) holds a boxed Integer that is unboxed here; if the element were Nothing,
            ' CType would yield 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_p_order_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the Integer-returning call; the result comes from
            ' Endfensavo_get_p_order_no.
            Return Me.BeginInvoke("fensavo_get_p_order_no", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_p_order_no(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows the request's error before any cast is attempted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Integer conversion as the blocking form, including 0 when the element is
            ' Nothing.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_p_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_p_order_noAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_p_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' One completion delegate per proxy instance for this operation.
            If (Me.fensavo_get_p_order_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_p_order_noOperationCompleted = AddressOf Me.Onfensavo_get_p_order_noOperationCompleted
            End If
            ' Three values in the same order as the blocking call.
            Me.InvokeAsync("fensavo_get_p_order_no", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_p_order_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the Integer-returning Async form.
        ''' </summary>
        Private Sub Onfensavo_get_p_order_noOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.fensavo_get_p_order_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw Results array; the Integer is read from it
                ' there.
                RaiseEvent fensavo_get_p_order_noCompleted(Me, New fensavo_get_p_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As String
            ' Same three-value request with work_order_no, but the response part is read as a
            ' String.
            Dim results() As Object = Me.Invoke("fensavo_get_card_no", New Object() {company_id, company_key, work_order_no})
            ' A Nothing part converts to a Nothing String rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_card_no(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the String comes from Endfensavo_get_card_no.
            Return Me.BeginInvoke("fensavo_get_card_no", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_card_no(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String conversion as the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_card_noAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' Lazy one-time setup of this operation's completion delegate.
            If (Me.fensavo_get_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_noOperationCompleted = AddressOf Me.Onfensavo_get_card_noOperationCompleted
            End If
            ' Routed only to the fensavo_get_card_no completed event.
            Me.InvokeAsync("fensavo_get_card_no", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for the String-returning Async form.
        ''' </summary>
        Private Sub Onfensavo_get_card_noOperationCompleted(ByVal arg As Object)
            ' No subscriber means the String result is never delivered.
            If (Not (Me.fensavo_get_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through to the typed arguments.
                RaiseEvent fensavo_get_card_noCompleted(Me, New fensavo_get_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_no_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_no_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As DataSet
            ' Keyed by machine_id, not by work order as in fensavo_get_card_no, and returns a
            ' DataSet instead of a single String.
            Dim results() As Object = Me.Invoke("fensavo_get_card_no_machine", New Object() {company_id, company_key, machine_id})
            ' Casts the first response part to DataSet; a part of any other type throws
            ' InvalidCastException.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_card_no_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the machine_id request; callback and asyncState travel with
            ' the IAsyncResult, and any fault surfaces when EndInvoke is given this IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_card_no_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
