' Proxy methods on the Service1 SOAP client, each turning a call into a document/literal wrapped
' SOAP request to one remote web method and returning the first value of the reply as a String,
' String array, Double array or DataSet. Most remote methods get three entry points that share one
' method-name string and one argument array: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async pair over InvokeAsync. The event-based path
' goes from the Async overload to a lazily created per-operation completion delegate, then to an
' On...OperationCompleted handler, which raises a ...Completed event carrying a typed event-args
' object. Every request sends a company id and company key as its first two arguments, followed by
' operation-specific values such as a card number, order, machine id, category or text.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_formula_explanation_SF17(ByVal asyncResult As System.IAsyncResult) As String()
        ' EndInvoke blocks until the call tied to this IAsyncResult has finished. It then either
        ' rethrows that call's failure (a SoapException for a server fault, or the transport
        ' error) or returns the reply values, with the method's return value at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType on Nothing yields Nothing, so a reply without a return element reaches the caller
        ' as Nothing rather than as an empty array. A reply of another type raises
        ' InvalidCastException here.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_formula_explanation_SF17Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal p_order As String)
        ' This overload passes Nothing as userState, so a handler that starts several of these
        ' calls cannot tell their results apart by UserState in the Completed event.
        Me.fensavo_get_formula_explanation_SF17Async(strCompany_id, strCompany_key, card_no, p_order, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_formula_explanation_SF17Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal card_no As String, ByVal p_order As String, ByVal userState As Object)
        ' The completion delegate is built only on the first Async call for this operation and is
        ' then reused by every later call on the same proxy instance. This avoids one allocation
        ' per call.
        If (Me.fensavo_get_formula_explanation_SF17OperationCompleted Is Nothing) Then
            Me.fensavo_get_formula_explanation_SF17OperationCompleted = AddressOf Me.Onfensavo_get_formula_explanation_SF17OperationCompleted
        End If
        ' InvokeAsync returns at once. The base class captures the caller's
        ' SynchronizationContext, so the completion delegate runs in that context, for example on
        ' the UI thread. userState also identifies the pending call for CancelAsync, and a
        ' non-Nothing value already held by another pending call on this proxy is rejected.
        Me.InvokeAsync("fensavo_get_formula_explanation_SF17", New Object() {strCompany_id, strCompany_key, card_no, p_order}, Me.fensavo_get_formula_explanation_SF17OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Target of the SendOrPostCallback, which is why the argument arrives as Object. The base
    ''' class passes an InvokeCompletedEventArgs holding the reply values, any error, the cancel
    ''' flag and the caller's userState.
    ''' </summary>
    Private Sub Onfensavo_get_formula_explanation_SF17OperationCompleted(ByVal arg As Object)
        ' fensavo_get_formula_explanation_SF17CompletedEvent is the hidden delegate field that VB
        ' creates for the event. Testing it only skips building the event args when nobody is
        ' subscribed, because RaiseEvent itself does nothing when there are no handlers.
        If (Not (Me.fensavo_get_formula_explanation_SF17CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on even when Error is set or the call was cancelled, so a handler
            ' should check Error and Cancelled before it reads the result.
            RaiseEvent fensavo_get_formula_explanation_SF17Completed(Me, New fensavo_get_formula_explanation_SF17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_SF34_Text", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_SF34_Text(ByVal strCompany_id As String, ByVal strCompany_key As String) As System.Data.DataSet
        ' The name string must match this method's own name, because Invoke looks up the SOAP
        ' action and serialization mapping by that name on this class. The array order must follow
        ' the parameter list, because values are matched to parameters by position. The call
        ' blocks the thread until the reply arrives or the proxy's Timeout runs out.
        Dim results() As Object = Me.Invoke("fensavo_get_SF34_Text", New Object() {strCompany_id, strCompany_key})
        ' Nothing is returned if the reply carried no DataSet, so callers must test for it before
        ' reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_SF34_Text(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin returns at once. The value or error is only available from
        ' Endfensavo_get_SF34_Text called with this IAsyncResult. The callback is not posted to
        ' the caller's synchronization context.
        Return Me.BeginInvoke("fensavo_get_SF34_Text", New Object() {strCompany_id, strCompany_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_SF34_Text(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A server fault from the request started by Beginfensavo_get_SF34_Text surfaces here, not
        ' in Begin, so error handling belongs around this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF34_TextAsync(ByVal strCompany_id As String, ByVal strCompany_key As String)
        ' With no userState, cancelling a specific call or matching its result to a request is not
        ' possible from the event args.
        Me.fensavo_get_SF34_TextAsync(strCompany_id, strCompany_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF34_TextAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal userState As Object)
        ' Same lazy creation as for the other operations, with a field of its own, so each
        ' operation's completions go only to its own handler and event.
        If (Me.fensavo_get_SF34_TextOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF34_TextOperationCompleted = AddressOf Me.Onfensavo_get_SF34_TextOperationCompleted
        End If
        ' The two-element array matches the two-parameter signature. A mismatch in count or order
        ' would send values under the wrong element names or fail during serialization.
        Me.InvokeAsync("fensavo_get_SF34_Text", New Object() {strCompany_id, strCompany_key}, Me.fensavo_get_SF34_TextOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_SF34_TextOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF34_TextCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are created fresh for each completion and carry the caller's
            ' userState back, so one subscribed handler can serve several concurrent calls that
            ' used distinct states.
            RaiseEvent fensavo_get_SF34_TextCompleted(Me, New fensavo_get_SF34_TextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_update_SF34_Text", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_update_SF34_Text(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strText As String) As String
        ' In a wrapped request each parameter name becomes the name of its child element.
        ' strCompany_id, strCompany_key and strText must therefore keep these names, because
        ' renaming them changes the XML the service receives.
        Dim results() As Object = Me.Invoke("fensavo_update_SF34_Text", New Object() {strCompany_id, strCompany_key, strText})
        ' The reply's single String is returned as is. Its content is whatever the service put
        ' there, and Nothing if the element was missing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_SF34_Text(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No callback is required: a caller may pass Nothing and later call
        ' Endfensavo_update_SF34_Text, which then blocks until the reply is in.
        Return Me.BeginInvoke("fensavo_update_SF34_Text", New Object() {strCompany_id, strCompany_key, strText}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_update_SF34_Text(ByVal asyncResult As System.IAsyncResult) As String
        ' Each BeginInvoke must be matched by exactly one EndInvoke with its own IAsyncResult to
        ' obtain the result or the error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_SF34_TextAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strText As String)
        ' Convenience overload forwarding to the userState version, so both share one completion
        ' path.
        Me.fensavo_update_SF34_TextAsync(strCompany_id, strCompany_key, strText, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_SF34_TextAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strText As String, ByVal userState As Object)
        If (Me.fensavo_update_SF34_TextOperationCompleted Is Nothing) Then
            Me.fensavo_update_SF34_TextOperationCompleted = AddressOf Me.Onfensavo_update_SF34_TextOperationCompleted
        End If
        ' The text travels as the third argument, after the company id and key, in the same order
        ' as the synchronous and Begin variants.
        Me.InvokeAsync("fensavo_update_SF34_Text", New Object() {strCompany_id, strCompany_key, strText}, Me.fensavo_update_SF34_TextOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_SF34_TextOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_SF34_TextCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised in the SynchronizationContext captured when fensavo_update_SF34_TextAsync was
            ' called, so a handler started from a UI thread may touch UI controls directly.
            RaiseEvent fensavo_update_SF34_TextCompleted(Me, New fensavo_update_SF34_TextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_OPE_info", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_OPE_info(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String) As Double()
        ' The machine id is the third argument. Together with the company id and key, it forms the
        ' whole request body for this operation.
        Dim results() As Object = Me.Invoke("fensavo_get_OPE_info", New Object() {strCompany_id, strCompany_key, strMachine_id})
        ' CType to Double() succeeds only if the reply was deserialized as a Double array. An
        ' empty list element gives a zero-length array, and a missing one gives Nothing.
        Return CType(results(0),Double())
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_OPE_info(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Like the other Begin methods, the argument array here must match the one in the
        ' synchronous call, because both are serialized with the same method mapping.
        Return Me.BeginInvoke("fensavo_get_OPE_info", New Object() {strCompany_id, strCompany_key, strMachine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_OPE_info(ByVal asyncResult As System.IAsyncResult) As Double()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The caller receives the numeric array exactly as deserialized. Its length and the
        ' meaning of each position are set by the service.
        Return CType(results(0),Double())
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_OPE_infoAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String)
        Me.fensavo_get_OPE_infoAsync(strCompany_id, strCompany_key, strMachine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_OPE_infoAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strMachine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_OPE_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_OPE_infoOperationCompleted = AddressOf Me.Onfensavo_get_OPE_infoOperationCompleted
        End If
        ' A second call started before the first completes shares the completion delegate, so
        ' results can only be matched to requests through distinct userState values.
        Me.InvokeAsync("fensavo_get_OPE_info", New Object() {strCompany_id, strCompany_key, strMachine_id}, Me.fensavo_get_OPE_infoOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_OPE_infoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_OPE_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Without this null test, event args would be built and discarded on every completion
            ' when no handler is attached.
            RaiseEvent fensavo_get_OPE_infoCompleted(Me, New fensavo_get_OPE_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_SF37_scrap_information", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_SF37_scrap_information(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String()
        ' These parameters are named company_id and company_key, without the str prefix used
        ' elsewhere. Since parameter names become element names in the wrapped request, this
        ' spelling is what the service sees and must be kept.
        Dim results() As Object = Me.Invoke("fensavo_get_SF37_scrap_information", New Object() {company_id, company_key, card_no})
        ' A String array is returned. Nothing means the reply had no return element, which is
        ' different from an empty array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_SF37_scrap_information(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The card number is the only value besides the company pair, so one call covers one card.
        Return Me.BeginInvoke("fensavo_get_SF37_scrap_information", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_SF37_scrap_information(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A type mismatch in the reply shows up here as InvalidCastException, after the network
        ' call has already succeeded.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF37_scrap_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_SF37_scrap_informationAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_SF37_scrap_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_SF37_scrap_informationOperationCompleted Is Nothing) Then
            Me.fensavo_get_SF37_scrap_informationOperationCompleted = AddressOf Me.Onfensavo_get_SF37_scrap_informationOperationCompleted
        End If
        ' The argument order company_id, company_key, card_no matches the synchronous call and the
        ' Begin call for this operation.
        Me.InvokeAsync("fensavo_get_SF37_scrap_information", New Object() {company_id, company_key, card_no}, Me.fensavo_get_SF37_scrap_informationOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_SF37_scrap_informationOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_SF37_scrap_informationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The generic InvokeCompletedEventArgs is rewrapped into the operation-specific args
            ' type, so handlers receive a type tied to this operation.
            RaiseEvent fensavo_get_SF37_scrap_informationCompleted(Me, New fensavo_get_SF37_scrap_informationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_this_and_previous_op", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_scrap_this_and_previous_op(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String()
        ' Same three parameter names as the SF37 call, so both requests have the same body element
        ' names under different wrapper elements and SOAP actions.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_this_and_previous_op", New Object() {company_id, company_key, card_no})
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_scrap_this_and_previous_op(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns an IAsyncResult whose AsyncWaitHandle can also be waited on before
        ' calling Endfensavo_get_scrap_this_and_previous_op.
        Return Me.BeginInvoke("fensavo_get_scrap_this_and_previous_op", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_scrap_this_and_previous_op(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the String array from the first reply value, or Nothing when no return element
        ' was present.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_this_and_previous_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_scrap_this_and_previous_opAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_this_and_previous_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        If (Me.fensavo_get_scrap_this_and_previous_opOperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_this_and_previous_opOperationCompleted = AddressOf Me.Onfensavo_get_scrap_this_and_previous_opOperationCompleted
        End If
        ' As with the other Async methods, this sub has no return value. The result arrives only
        ' through fensavo_get_scrap_this_and_previous_opCompleted.
        Me.InvokeAsync("fensavo_get_scrap_this_and_previous_op", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_this_and_previous_opOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_this_and_previous_opOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_this_and_previous_opCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed call, including failed and cancelled ones, with the
            ' outcome in the event args.
            RaiseEvent fensavo_get_scrap_this_and_previous_opCompleted(Me, New fensavo_get_scrap_this_and_previous_opCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_list_by_card_no", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_scrap_list_by_card_no(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String) As System.Data.DataSet
        ' The lowercase strcompany_id and strcompany_key and the mixed-case strCard_no become
        ' element names as written. XML names are case-sensitive, so changing the case alters the
        ' request.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_list_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no})
        ' The DataSet comes from the reply XML. Its table and column layout depends on what the
        ' service returned.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_scrap_list_by_card_no(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The values are written into the request by the base class as the call is sent. A caller
        ' that needs a fixed snapshot should not change them while the call is pending.
        Return Me.BeginInvoke("fensavo_get_scrap_list_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_scrap_list_by_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws InvalidCastException if the reply was not deserialized as a DataSet, and returns
        ' Nothing if it held no return element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_list_by_card_noAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String)
        Me.fensavo_get_scrap_list_by_card_noAsync(strcompany_id, strcompany_key, strCard_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_list_by_card_noAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal userState As Object)
        If (Me.fensavo_get_scrap_list_by_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_list_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_scrap_list_by_card_noOperationCompleted
        End If
        ' The three values are serialized in this order, under the element names taken from the
        ' parameter list.
        Me.InvokeAsync("fensavo_get_scrap_list_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no}, Me.fensavo_get_scrap_list_by_card_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_list_by_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_list_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler on this event must check Error before reading the DataSet, because Results
            ' is passed on unchanged even after a failure.
            RaiseEvent fensavo_get_scrap_list_by_card_noCompleted(Me, New fensavo_get_scrap_list_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_total_by_card_no", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_scrap_total_by_card_no(ByVal strcompany_id As Object, ByVal strcompany_key As Object, ByVal strCard_no As Object) As System.Data.DataSet
        ' The parameters are typed Object, so XmlSerializer writes each value with its runtime
        ' type marked (xsi:type). Passing a String or an Integer therefore produces differently
        ' typed elements in the request.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_total_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no})
        ' The result is cast to DataSet as in the other DataSet operations, even though the
        ' parameters here are Object.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_scrap_total_by_card_no(ByVal strcompany_id As Object, ByVal strcompany_key As Object, ByVal strCard_no As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin variant takes the same Object parameters, so the same runtime-type rules apply
        ' to what it sends.
        Return Me.BeginInvoke("fensavo_get_scrap_total_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_scrap_total_by_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Nothing here means the service returned no DataSet for this card.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_total_by_card_noAsync(ByVal strcompany_id As Object, ByVal strcompany_key As Object, ByVal strCard_no As Object)
        ' Forwards with Nothing as userState. Any value type given as an argument is boxed into
        ' the Object array unchanged.
        Me.fensavo_get_scrap_total_by_card_noAsync(strcompany_id, strcompany_key, strCard_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_total_by_card_noAsync(ByVal strcompany_id As Object, ByVal strcompany_key As Object, ByVal strCard_no As Object, ByVal userState As Object)
        If (Me.fensavo_get_scrap_total_by_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_total_by_card_noOperationCompleted = AddressOf Me.Onfensavo_get_scrap_total_by_card_noOperationCompleted
        End If
        ' The Object arguments are placed in the array in the order declared, matching the
        ' synchronous and Begin variants.
        Me.InvokeAsync("fensavo_get_scrap_total_by_card_no", New Object() {strcompany_id, strcompany_key, strCard_no}, Me.fensavo_get_scrap_total_by_card_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_total_by_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_total_by_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object exposes the same Results, Error, Cancelled and UserState as the
            ' generic base-class args it is built from.
            RaiseEvent fensavo_get_scrap_total_by_card_noCompleted(Me, New fensavo_get_scrap_total_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_produced_and_scrap_by_current_shi"& _ 
        "ft", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_produced_and_scrap_by_current_shift(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal strMachine_id As String) As String()
        ' Four arguments: the card number comes before the machine id. Swapping them at a call
        ' site still serializes without error but sends each value under the other element name.
        Dim results() As Object = Me.Invoke("fensavo_get_produced_and_scrap_by_current_shift", New Object() {strcompany_id, strcompany_key, strCard_no, strMachine_id})
        ' Returns the String array as sent by the service. The number of entries and their order
        ' are decided there, not here.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_produced_and_scrap_by_current_shift(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The SOAP action for this operation is a concatenated string constant, so it compiles to
        ' a single literal and Invoke sees one unbroken action name.
        Return Me.BeginInvoke("fensavo_get_produced_and_scrap_by_current_shift", New Object() {strcompany_id, strcompany_key, strCard_no, strMachine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_produced_and_scrap_by_current_shift(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast rules as the synchronous variant: Nothing passes through, and any other type
        ' throws InvalidCastException.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_produced_and_scrap_by_current_shiftAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal strMachine_id As String)
        ' Forwards all four values unchanged and adds Nothing as userState.
        Me.fensavo_get_produced_and_scrap_by_current_shiftAsync(strcompany_id, strcompany_key, strCard_no, strMachine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_produced_and_scrap_by_current_shiftAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_produced_and_scrap_by_current_shiftOperationCompleted Is Nothing) Then
            Me.fensavo_get_produced_and_scrap_by_current_shiftOperationCompleted = AddressOf Me.Onfensavo_get_produced_and_scrap_by_current_shiftOperationCompleted
        End If
        ' The completion delegate is shared by every concurrent shift query on this proxy
        ' instance. Distinct userState values are the only way to tell the replies apart.
        Me.InvokeAsync("fensavo_get_produced_and_scrap_by_current_shift", New Object() {strcompany_id, strcompany_key, strCard_no, strMachine_id}, Me.fensavo_get_produced_and_scrap_by_current_shiftOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_produced_and_scrap_by_current_shiftOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_produced_and_scrap_by_current_shiftCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised in the captured SynchronizationContext, so a handler from a UI thread does
            ' not need to marshal before updating controls.
            RaiseEvent fensavo_get_produced_and_scrap_by_current_shiftCompleted(Me, New fensavo_get_produced_and_scrap_by_current_shiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_reason_categories", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_scrap_reason_categories(ByVal strcompany_id As String, ByVal strcompany_key As String) As System.Data.DataSet
        ' Only the company id and key are sent, so the result depends on no card or machine.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_reason_categories", New Object() {strcompany_id, strcompany_key})
        ' Returns the DataSet read from the reply. Callers wanting a filtered list use
        ' fensavo_get_scrap_reason_by_category with a category value instead.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_scrap_reason_categories(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin/End form lets a caller start this lookup and collect it later with
        ' Endfensavo_get_scrap_reason_categories on any thread.
        Return Me.BeginInvoke("fensavo_get_scrap_reason_categories", New Object() {strcompany_id, strcompany_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_scrap_reason_categories(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' An empty or missing return element yields Nothing, which callers must handle before
        ' binding the data.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_reason_categoriesAsync(ByVal strcompany_id As String, ByVal strcompany_key As String)
        Me.fensavo_get_scrap_reason_categoriesAsync(strcompany_id, strcompany_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_reason_categoriesAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal userState As Object)
        If (Me.fensavo_get_scrap_reason_categoriesOperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_reason_categoriesOperationCompleted = AddressOf Me.Onfensavo_get_scrap_reason_categoriesOperationCompleted
        End If
        ' The two-value array matches the two-parameter signature, in the same order as the
        ' synchronous call.
        Me.InvokeAsync("fensavo_get_scrap_reason_categories", New Object() {strcompany_id, strcompany_key}, Me.fensavo_get_scrap_reason_categoriesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_reason_categoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_reason_categoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the caller's userState back, so a handler can tell which
            ' request a reply belongs to when several are pending.
            RaiseEvent fensavo_get_scrap_reason_categoriesCompleted(Me, New fensavo_get_scrap_reason_categoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_get_scrap_reason_by_category", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function fensavo_get_scrap_reason_by_category(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String) As System.Data.DataSet
        ' The category string is sent as the third element, named strCategory. The service uses it
        ' together with the company id and key.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_reason_by_category", New Object() {strcompany_id, strcompany_key, strCategory})
        ' As with the other DataSet calls, the reply's DataSet is returned as is, or Nothing if
        ' the service sent none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_scrap_reason_by_category(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must keep strCategory last to match the synchronous and Async
        ' variants of this operation.
        Return Me.BeginInvoke("fensavo_get_scrap_reason_by_category", New Object() {strcompany_id, strcompany_key, strCategory}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function Endfensavo_get_scrap_reason_by_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Throws InvalidCastException if the first reply value is not a DataSet. A server fault or
        ' transport error is thrown earlier, by EndInvoke.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_reason_by_categoryAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String)
        ' Passing Nothing as userState leaves this call impossible to tell apart from other
        ' pending category lookups in the Completed handler.
        Me.fensavo_get_scrap_reason_by_categoryAsync(strcompany_id, strcompany_key, strCategory, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_scrap_reason_by_categoryAsync(ByVal strcompany_id As String, ByVal strcompany_key As String, ByVal strCategory As String, ByVal userState As Object)
        If (Me.fensavo_get_scrap_reason_by_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_reason_by_categoryOperationCompleted = AddressOf Me.Onfensavo_get_scrap_reason_by_categoryOperationCompleted
        End If
        ' The completion delegate created above is handed to InvokeAsync with the three values,
        ' and the base class calls it when the reply, error or cancellation is known.
        Me.InvokeAsync("fensavo_get_scrap_reason_by_category", New Object() {strcompany_id, strcompany_key, strCategory}, Me.fensavo_get_scrap_reason_by_categoryOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_reason_by_categoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_reason_by_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last event of this operation group. Like the others, it hands the handler the
            ' outcome of exactly one completed call.
            RaiseEvent fensavo_get_scrap_reason_by_categoryCompleted(Me, New fensavo_get_scrap_reason_by_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
