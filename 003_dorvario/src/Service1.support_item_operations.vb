' Client-side SOAP calls that save support users, support items and the owner of a support item,
' with each operation offered in up to four call styles that send the same positional array of
' values. The blocking method calls Invoke and returns element 0 of the reply as a String. The
' Begin/End pair wraps BeginInvoke and EndInvoke around a caller callback. The overloaded Async
' method calls InvokeAsync and reports back through a private handler that raises a Completed
' event. The three non-blocking styles pass the blocking method's name as a string, and the base
' class reads the SOAP action and parameter layout from that method's attribute; the only extra
' state is one lazily created completion delegate per operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function Endfensavo_save_support_user_2_5_B(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits for the request tied to asyncResult to finish and returns the reply
            ' values as an Object array; when the call failed it raises the error instead of
            ' returning an array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the operation's one return value; with Option Strict Off, CType turns
            ' it into a String, and an element of Nothing comes back as Nothing rather than
            ' failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String)
            ' The short overload passes userState as Nothing, so a Completed handler cannot tell
            ' two overlapping calls of this operation apart by their state token.
            Me.fensavo_save_support_user_2_5_BAsync(company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and kept in a
            ' field, so every later call reuses the same delegate instead of binding a new one.
            If (Me.fensavo_save_support_user_2_5_BOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below, which is the only path from
                ' InvokeAsync's completion back to the public Completed event.
                Me.fensavo_save_support_user_2_5_BOperationCompleted = AddressOf Me.Onfensavo_save_support_user_2_5_BOperationCompleted
            End If
            ' The string is the name of the attributed blocking method, not a wire name; the base
            ' class looks that method up for its SOAP action and matches the ten values to its
            ' parameters by position, so order matters.
            Me.InvokeAsync("fensavo_save_support_user_2_5_B", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language}, Me.fensavo_save_support_user_2_5_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request succeeds, fails or is cancelled; arg arrives
        ''' typed as Object because of the delegate signature.
        ''' </summary>
        Private Sub Onfensavo_save_support_user_2_5_BOperationCompleted(ByVal arg As Object)
            ' The test reads the hidden backing field VB creates for the event; when nothing is
            ' subscribed, the outcome, including any error, is dropped without being reported.
            If (Not (Me.fensavo_save_support_user_2_5_BCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this delegate an InvokeCompletedEventArgs, so the cast
                ' recovers the reply array, error, cancel flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied unchanged into the operation's own event-args type,
                ' so the userState given to the Async overload comes back here and lets a handler
                ' match the reply to its request.
                RaiseEvent fensavo_save_support_user_2_5_BCompleted(Me, New fensavo_save_support_user_2_5_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_user_2_6_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_user_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String) As String
            ' Invoke blocks until the reply arrives; a SOAP fault returned by the server surfaces
            ' as a SoapException from this call, and nothing is returned.
            Dim results() As Object = Me.Invoke("fensavo_save_support_user_2_6_H", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language})
            ' Only element 0 is read because the wrapped literal reply carries a single return
            ' value, which is converted to a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_user_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the same ten values without blocking; callback runs once the
            ' request finishes, and asyncState is kept on the returned IAsyncResult as its
            ' AsyncState.
            Return Me.BeginInvoke("fensavo_save_support_user_2_6_H", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_user_2_6_H(ByVal asyncResult As System.IAsyncResult) As String
            ' This must receive the IAsyncResult of Beginfensavo_save_support_user_2_6_H.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The unpacking matches the blocking call, so both styles give the same String for the
            ' same reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String)
            ' Forwarding with a Nothing userState also means CancelAsync, which takes a state
            ' object, cannot single out this call.
            Me.fensavo_save_support_user_2_6_HAsync(company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal support_company_id As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal userState As Object)
            ' Same lazy setup as the other operations: one delegate per operation, created once
            ' per client instance.
            If (Me.fensavo_save_support_user_2_6_HOperationCompleted Is Nothing) Then
                ' The handler bound here converts the base class's completion data into this
                ' operation's Completed event.
                Me.fensavo_save_support_user_2_6_HOperationCompleted = AddressOf Me.Onfensavo_save_support_user_2_6_HOperationCompleted
            End If
            ' Ten values in the order of the blocking 2_6_H method, with support_company_id third;
            ' a value moved in this array would go to the wrong element on the wire.
            Me.InvokeAsync("fensavo_save_support_user_2_6_H", New Object() {company_id, company_key, support_company_id, app, email, first_name, last_name, direct_phone, mobile_phone, language}, Me.fensavo_save_support_user_2_6_HOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after InvokeAsync finishes for the 2_6_H user save, in success, failure and
        ''' cancellation alike.
        ''' </summary>
        Private Sub Onfensavo_save_support_user_2_6_HOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result is discarded, so a caller using only the Async style
            ' must attach a handler before calling.
            If (Not (Me.fensavo_save_support_user_2_6_HCompletedEvent) Is Nothing) Then
                ' The cast gives typed access to Results, Error, Cancelled and UserState from the
                ' completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through as they are, so a handler should check
                ' them before it uses the String result.
                RaiseEvent fensavo_save_support_user_2_6_HCompleted(Me, New fensavo_save_support_user_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_user_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_user_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String) As String
            ' Nine values: the 2_6_H user list without support_company_id, so app moves from
            ' fourth to third place and every later value shifts one slot left, with language
            ' ninth.
            Dim results() As Object = Me.Invoke("fensavo_save_support_user_2_6_I", New Object() {company_id, company_key, app, email, first_name, last_name, direct_phone, mobile_phone, language})
            ' The first reply element is returned as a String; an empty reply element gives
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_user_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The nine-value array must stay identical to the one in the blocking method, because
            ' the base class maps values by position to that method's parameters.
            Return Me.BeginInvoke("fensavo_save_support_user_2_6_I", New Object() {company_id, company_key, app, email, first_name, last_name, direct_phone, mobile_phone, language}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_user_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
            ' Raises the failure of the call started by the Begin method; a successful call
            ' returns the reply array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts element 0 the same way as the blocking form, so switching call styles does
            ' not change the returned String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String)
            ' Supplies Nothing as userState and forwards the nine values in the same order.
            Me.fensavo_save_support_user_2_6_IAsync(company_id, company_key, app, email, first_name, last_name, direct_phone, mobile_phone, language, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_user_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal app As String, ByVal email As String, ByVal first_name As String, ByVal last_name As String, ByVal direct_phone As String, ByVal mobile_phone As String, ByVal language As String, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled on first use here, so nothing is
            ' bound until the first Async call.
            If (Me.fensavo_save_support_user_2_6_IOperationCompleted Is Nothing) Then
                ' Binds the 2_6_I user handler, which raises that operation's Completed event.
                Me.fensavo_save_support_user_2_6_IOperationCompleted = AddressOf Me.Onfensavo_save_support_user_2_6_IOperationCompleted
            End If
            ' The nine values and the method name string match the blocking 2_6_I method; the name
            ' picks the SOAP action from that method's attribute.
            Me.InvokeAsync("fensavo_save_support_user_2_6_I", New Object() {company_id, company_key, app, email, first_name, last_name, direct_phone, mobile_phone, language}, Me.fensavo_save_support_user_2_6_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion point for the asynchronous 2_6_I user save.
        ''' </summary>
        Private Sub Onfensavo_save_support_user_2_6_IOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers, so errors from unobserved calls
            ' go unseen.
            If (Not (Me.fensavo_save_support_user_2_6_ICompletedEvent) Is Nothing) Then
                ' Recovers the reply values and status from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState is copied back unchanged, so handlers can correlate
                ' replies when several calls are in flight.
                RaiseEvent fensavo_save_support_user_2_6_ICompleted(Me, New fensavo_save_support_user_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean) As String
            ' Eighteen values of mixed type; the serializer writes each by its declared parameter
            ' type, so choice, record_no and period_30_min go out as integers and charge and
            ' status_change as booleans, never as text.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change})
            ' The save's reply is a single String taken from element 0 and returned as it is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same 18-value request without waiting, using callback and asyncState from
            ' the caller.
            Return Me.BeginInvoke("fensavo_save_support_item", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item(ByVal asyncResult As System.IAsyncResult) As String
            ' This must receive the IAsyncResult of Beginfensavo_save_support_item. Errors from
            ' the server or transport are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Gives the same String as the blocking form once the request has finished.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean)
            ' Forwards all 18 values with userState Nothing to the overload that does the work.
            Me.fensavo_save_support_itemAsync(company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_itemAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal userState As Object)
            ' First use creates the delegate; later calls find it already set and skip this step.
            If (Me.fensavo_save_support_itemOperationCompleted Is Nothing) Then
                ' Binds the item-save handler that turns the base class's completion data into the
                ' Completed event.
                Me.fensavo_save_support_itemOperationCompleted = AddressOf Me.Onfensavo_save_support_itemOperationCompleted
            End If
            ' This returns before the request is sent, and the outcome arrives only through
            ' fensavo_save_support_itemCompleted.
            Me.InvokeAsync("fensavo_save_support_item", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change}, Me.fensavo_save_support_itemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this after the item save finishes, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_save_support_itemOperationCompleted(ByVal arg As Object)
            ' The event is raised only if the backing field is set, meaning at least one handler
            ' is attached.
            If (Not (Me.fensavo_save_support_itemCompletedEvent) Is Nothing) Then
                ' The argument is cast back to the base class's completion type to reach its
                ' fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go into the item-save event args so that
                ' a handler sees the whole outcome.
                RaiseEvent fensavo_save_support_itemCompleted(Me, New fensavo_save_support_itemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item_2_5_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String) As String
            ' This sends the same 18 values as fensavo_save_support_item, with priority_text added
            ' in position 19. The server tells the two operations apart by the SOAP action in the
            ' attribute, not by how many values arrive.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item_2_5_B", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text})
            ' Element 0 of the 19-value save's reply is returned as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item_2_5_B(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous start uses the same 19-value array, with priority_text last, as the
            ' blocking method.
            Return Me.BeginInvoke("fensavo_save_support_item_2_5_B", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item_2_5_B(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits on the IAsyncResult from the 2_5_B item Begin method and raises any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion of element 0 as the blocking 2_5_B item save.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String)
            ' Adds Nothing as userState and passes the 19 values on unchanged.
            Me.fensavo_save_support_item_2_5_BAsync(company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_5_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal userState As Object)
            ' One delegate per operation: this field is separate from the one the plain item save
            ' uses, so each operation raises only its own event.
            If (Me.fensavo_save_support_item_2_5_BOperationCompleted Is Nothing) Then
                ' Binds the 2_5_B item handler.
                Me.fensavo_save_support_item_2_5_BOperationCompleted = AddressOf Me.Onfensavo_save_support_item_2_5_BOperationCompleted
            End If
            ' Nineteen values in the blocking method's order; priority_text must stay in slot 19,
            ' after status_change.
            Me.InvokeAsync("fensavo_save_support_item_2_5_B", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text}, Me.fensavo_save_support_item_2_5_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion point for the asynchronous 2_5_B item save.
        ''' </summary>
        Private Sub Onfensavo_save_support_item_2_5_BOperationCompleted(ByVal arg As Object)
            ' Unsubscribed events mean the result and any error are dropped.
            If (Not (Me.fensavo_save_support_item_2_5_BCompletedEvent) Is Nothing) Then
                ' Typed view of the completion object handed over by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome is raised with this class as sender, so one handler can serve
                ' several client instances.
                RaiseEvent fensavo_save_support_item_2_5_BCompleted(Me, New fensavo_save_support_item_2_5_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item_2_5_B_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item_2_5_B_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String) As String
            ' This sends 21 values: the 19 of the 2_5_B call, then internal_notes and owner at the
            ' end. Keep this array in step with the ones in Beginfensavo_save_support_item_2_5_B_2
            ' and fensavo_save_support_item_2_5_B_2Async, or the three call styles will send
            ' different requests.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item_2_5_B_2", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner})
            ' Returns element 0 of the 21-value save's reply as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item_2_5_B_2(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 21-value array here must match the blocking method's; internal_notes is slot 20
            ' and owner slot 21.
            Return Me.BeginInvoke("fensavo_save_support_item_2_5_B_2", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item_2_5_B_2(ByVal asyncResult As System.IAsyncResult) As String
            ' Raises any failure of the request started by the 2_5_B_2 Begin method, or returns
            ' the reply array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String conversion as the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_5_B_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String)
            ' Supplies Nothing as userState and forwards all 21 values.
            Me.fensavo_save_support_item_2_5_B_2Async(company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_5_B_2Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_company_id As String, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate on first use.
            If (Me.fensavo_save_support_item_2_5_B_2OperationCompleted Is Nothing) Then
                ' Binds the 2_5_B_2 handler, which raises that operation's own Completed event.
                Me.fensavo_save_support_item_2_5_B_2OperationCompleted = AddressOf Me.Onfensavo_save_support_item_2_5_B_2OperationCompleted
            End If
            ' Twenty-one values with the name string of the blocking 2_5_B_2 method, whose
            ' attribute supplies the SOAP action.
            Me.InvokeAsync("fensavo_save_support_item_2_5_B_2", New Object() {company_id, company_key, choice, record_no, support_company_id, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner}, Me.fensavo_save_support_item_2_5_B_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous 2_5_B_2 save completes in any way.
        ''' </summary>
        Private Sub Onfensavo_save_support_item_2_5_B_2OperationCompleted(ByVal arg As Object)
            ' Without subscribers the event is skipped and the outcome is lost.
            If (Not (Me.fensavo_save_support_item_2_5_B_2CompletedEvent) Is Nothing) Then
                ' Recovers results and status from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply, error, cancel flag and userState to handlers of the 2_5_B_2
                ' event.
                RaiseEvent fensavo_save_support_item_2_5_B_2Completed(Me, New fensavo_save_support_item_2_5_B_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String) As String
            ' Twenty values: the 2_5_B_2 list without support_company_id, so support_date moves
            ' from sixth to fifth place and owner from 21st to 20th; a call ported from 2_5_B_2
            ' must drop that argument.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item_2_6_I", New Object() {company_id, company_key, choice, record_no, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner})
            ' Element 0 of the 2_6_I item reply, returned as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 20-value array has no support_company_id, exactly as in the blocking 2_6_I item
            ' method.
            Return Me.BeginInvoke("fensavo_save_support_item_2_6_I", New Object() {company_id, company_key, choice, record_no, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
            ' This must receive the IAsyncResult of Beginfensavo_save_support_item_2_6_I.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first reply element to a String, as the blocking form does.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String)
            ' Forwards the 20 values with userState Nothing.
            Me.fensavo_save_support_item_2_6_IAsync(company_id, company_key, choice, record_no, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal record_no As Integer, ByVal support_date As String, ByVal support_heading As String, ByVal email As String, ByVal support_text As String, ByVal status As String, ByVal charge As Boolean, ByVal period_30_min As Integer, ByVal support_answer As String, ByVal support_application As String, ByVal request_type As String, ByVal priority As String, ByVal last_updated As String, ByVal status_change As Boolean, ByVal priority_text As String, ByVal internal_notes As String, ByVal owner As String, ByVal userState As Object)
            ' The delegate for the 2_6_I item save is created once and reused.
            If (Me.fensavo_save_support_item_2_6_IOperationCompleted Is Nothing) Then
                ' Binds the 2_6_I item handler.
                Me.fensavo_save_support_item_2_6_IOperationCompleted = AddressOf Me.Onfensavo_save_support_item_2_6_IOperationCompleted
            End If
            ' Twenty values in the blocking method's order; the name string selects that method's
            ' SOAP action.
            Me.InvokeAsync("fensavo_save_support_item_2_6_I", New Object() {company_id, company_key, choice, record_no, support_date, support_heading, email, support_text, status, charge, period_30_min, support_answer, support_application, request_type, priority, last_updated, status_change, priority_text, internal_notes, owner}, Me.fensavo_save_support_item_2_6_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion point for the asynchronous 2_6_I item save.
        ''' </summary>
        Private Sub Onfensavo_save_support_item_2_6_IOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached, so errors from such calls are not surfaced.
            If (Not (Me.fensavo_save_support_item_2_6_ICompletedEvent) Is Nothing) Then
                ' Typed access to the completion data supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the 2_6_I item event with the caller's userState intact.
                RaiseEvent fensavo_save_support_item_2_6_ICompleted(Me, New fensavo_save_support_item_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item_owner", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item_owner(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String) As String
            ' Four values: record_no is sent as an integer and identifies the item, and owner is
            ' the only other value besides the company pair.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item_owner", New Object() {company_id, company_key, record_no, owner})
            ' Returns the reply's first element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item_owner(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the four-value owner request; callback and asyncState come from the caller.
            Return Me.BeginInvoke("fensavo_save_support_item_owner", New Object() {company_id, company_key, record_no, owner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item_owner(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits on the owner Begin method's IAsyncResult and raises any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same String conversion as the blocking owner call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_ownerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String)
            ' Forwards the four owner values with userState Nothing.
            Me.fensavo_save_support_item_ownerAsync(company_id, company_key, record_no, owner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_ownerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal userState As Object)
            ' The owner operation keeps its own delegate field, created on first use.
            If (Me.fensavo_save_support_item_ownerOperationCompleted Is Nothing) Then
                ' Binds the owner handler that raises the owner Completed event.
                Me.fensavo_save_support_item_ownerOperationCompleted = AddressOf Me.Onfensavo_save_support_item_ownerOperationCompleted
            End If
            ' This returns at once, and the new owner is confirmed only through
            ' fensavo_save_support_item_ownerCompleted.
            Me.InvokeAsync("fensavo_save_support_item_owner", New Object() {company_id, company_key, record_no, owner}, Me.fensavo_save_support_item_ownerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous owner save completes, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_save_support_item_ownerOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no report of failure.
            If (Not (Me.fensavo_save_support_item_ownerCompletedEvent) Is Nothing) Then
                ' Recovers the reply and status from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the owner event, passing the userState back for matching.
                RaiseEvent fensavo_save_support_item_ownerCompleted(Me, New fensavo_save_support_item_ownerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_support_item_owner_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_support_item_owner_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String) As String
            ' This takes the same four values in the same order as
            ' fensavo_save_support_item_owner, but it is a separate operation with its own SOAP
            ' action.
            Dim results() As Object = Me.Invoke("fensavo_save_support_item_owner_2_6_I", New Object() {company_id, company_key, record_no, owner})
            ' Returns element 0 of the 2_6_I owner reply as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_support_item_owner_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values and order as the blocking 2_6_I owner method, so the base class
            ' matches them by position.
            Return Me.BeginInvoke("fensavo_save_support_item_owner_2_6_I", New Object() {company_id, company_key, record_no, owner}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_support_item_owner_2_6_I(ByVal asyncResult As System.IAsyncResult) As String
            ' Raises any failure of the request started by the 2_6_I owner Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first reply element the same way as the blocking form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_owner_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String)
            ' Forwards the four values with userState Nothing.
            Me.fensavo_save_support_item_owner_2_6_IAsync(company_id, company_key, record_no, owner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_support_item_owner_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal owner As String, ByVal userState As Object)
            ' Creates this operation's completion delegate only on the first Async call.
            If (Me.fensavo_save_support_item_owner_2_6_IOperationCompleted Is Nothing) Then
                ' Binds the completion handler for the 2_6_I owner save.
                Me.fensavo_save_support_item_owner_2_6_IOperationCompleted = AddressOf Me.Onfensavo_save_support_item_owner_2_6_IOperationCompleted
            End If
            ' The name string selects the 2_6_I owner action rather than the plain owner action,
            ' even though both send the same four values.
            Me.InvokeAsync("fensavo_save_support_item_owner_2_6_I", New Object() {company_id, company_key, record_no, owner}, Me.fensavo_save_support_item_owner_2_6_IOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
