' Client-side SOAP calls that send administrative updates to a web service. Each update carries a
' company_id, a company_key and one DataSet, and the server answers with one String. Most
' operations come in three shapes, all routed through the inherited SoapHttpClientProtocol: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based Async call through InvokeAsync that ends in a private On...OperationCompleted
' handler raising a typed Completed event. The event-based shape shares state with the rest of the
' partial class: one lazily created completion delegate field per operation, and the hidden
' backing field VB makes for each Completed event. The SOAPAction header comes from each method's
' attribute, while the body's wrapper element takes the method's own name.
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
        ''' The action literals join as "..._update_db_changes_K" &amp; "arlstad", so the SOAPAction
        ''' header ends in db_changes_Karlstad. The wrapper element has no RequestElementName, so it
        ''' defaults to the method name, which ends in _Landenex. With Literal use and Wrapped
        ''' style, the body holds that one element in the RequestNamespace, with children
        ''' company_id, company_key and db_changes named after the parameters. Renaming a parameter
        ''' therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_db_changes_K"& _ 
            "arlstad", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_db_changes_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal db_changes As System.Data.DataSet) As String
            ' Invoke finds this operation's SOAP metadata by the string, so the string must equal
            ' the declaring method's name exactly, or the call fails before anything is sent. The
            ' argument array is matched to the parameters by position, so its order must follow
            ' the signature. Invoke blocks until the response arrives and throws SoapException
            ' when the server replies with a fault.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_db_changes_Landenex", New Object() {company_id, company_key, db_changes})
            ' Invoke returns the response's out values as an Object array, and the operation's
            ' return value sits at index 0. CType leaves a Nothing result as Nothing instead of
            ' throwing, so callers must allow for a Nothing String.
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. The optional callback runs
        ''' when the response is in, and asyncState comes back through IAsyncResult.AsyncState. The
        ''' IAsyncResult must later be passed to Endfensavo_server_admin_update_db_changes_Landenex
        ''' to get the String or the error.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_db_changes_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal db_changes As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_db_changes_Landenex", New Object() {company_id, company_key, db_changes}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_update_db_changes_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call started by Begin has not finished yet. It rethrows any
            ' transport or SOAP fault from that call, so failures of the Begin/End path surface
            ' here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Starts the event-based call with Nothing as userState. The outcome reaches the caller
        ''' only through the fensavo_server_admin_update_db_changes_LandenexCompleted event, so a
        ''' handler must be attached by the time the call completes, or the result is dropped.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_db_changes_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_changes As System.Data.DataSet)
            Me.fensavo_server_admin_update_db_changes_LandenexAsync(company_id, company_key, db_changes, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_db_changes_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal db_changes As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so repeated
            ' calls reuse one delegate instead of allocating a new one for each request.
            If (Me.fensavo_server_admin_update_db_changes_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_db_changes_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_db_changes_LandenexOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, sends the request, and
            ' posts the completion delegate back to that context. In a UI application, the
            ' Completed event is therefore raised on the thread that started the call. userState
            ' comes back unchanged in the event arguments, and HttpWebClientProtocol.CancelAsync
            ' uses it to find this particular call.
            Me.InvokeAsync("fensavo_server_admin_update_db_changes_Landenex", New Object() {company_id, company_key, db_changes}, Me.fensavo_server_admin_update_db_changes_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. It unpacks the framework's
        ''' InvokeCompletedEventArgs, passed in as Object, and re-raises it as the operation's typed
        ''' Completed event.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_db_changes_LandenexOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the hidden delegate VB generates behind the Completed
            ' event. Testing it for Nothing skips building the typed arguments when no handler is
            ' attached; in that case the result, and any error, is discarded silently.
            If (Not (Me.fensavo_server_admin_update_db_changes_LandenexCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this
                ' cast from Object succeeds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are into the typed
                ' arguments. When Error is set or Cancelled is True, Results holds no usable
                ' return value, so handlers should test those two first.
                RaiseEvent fensavo_server_admin_update_db_changes_LandenexCompleted(Me, New fensavo_server_admin_update_db_changes_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The literals join as "..._update_sys_text_Karlst" &amp; "ad", so the header ends in
        ''' sys_text_Karlstad. The wrapper element and the Invoke name end in _Landenex. The two
        ''' strings are independent, so editing one does not change the other. The DataSet travels
        ''' as the child element sys_text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_sys_text_Karlst"& _ 
            "ad", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_sys_text_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_text As System.Data.DataSet) As String
            ' Same rule as the other operations: the string must match the method name, and the
            ' argument order must follow the signature, for Invoke to build the request.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_sys_text_Landenex", New Object() {company_id, company_key, sys_text})
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Begin half of the sys_text pair. It returns before the server answers, and its
        ''' IAsyncResult is the only handle for collecting the outcome later.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_sys_text_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_text As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_sys_text_Landenex", New Object() {company_id, company_key, sys_text}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_update_sys_text_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault from the sys_text request is thrown here, when the caller ends the call,
            ' rather than when it begins.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_sys_text_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text As System.Data.DataSet)
            Me.fensavo_server_admin_update_sys_text_LandenexAsync(company_id, company_key, sys_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four-argument overload does the real work; the three-argument one above only passes
        ''' Nothing for userState. A non-Nothing userState lets a caller tell several concurrent
        ''' sys_text calls apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_sys_text_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_sys_text_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_sys_text_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_sys_text_LandenexOperationCompleted
            End If
            ' The request leaves at once, and the result comes back only through
            ' Onfensavo_server_admin_update_sys_text_LandenexOperationCompleted, never as a return
            ' value.
            Me.InvokeAsync("fensavo_server_admin_update_sys_text_Landenex", New Object() {company_id, company_key, sys_text}, Me.fensavo_server_admin_update_sys_text_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_sys_text_LandenexOperationCompleted(ByVal arg As Object)
            ' With no handler attached to the sys_text Completed event, the finished call,
            ' including any error, is ignored.
            If (Not (Me.fensavo_server_admin_update_sys_text_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_sys_text_LandenexCompleted(Me, New fensavo_server_admin_update_sys_text_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The joined action ends in sys_text_translation_Landenex. The parameter name
        ''' sys_text_translation is sent as the element name for the DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_sys_text_transla"& _ 
            "tion_Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_sys_text_translation_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation As System.Data.DataSet) As String
            ' The translations DataSet is the third element in the array because Invoke pairs
            ' values with parameters by position. It is sent after company_id and company_key, in
            ' signature order.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_sys_text_translation_Landenex", New Object() {company_id, company_key, sys_text_translation})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_sys_text_translation_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_sys_text_translation_Landenex", New Object() {company_id, company_key, sys_text_translation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String from a call started by
        ''' Beginfensavo_server_admin_update_sys_text_translation_Landenex. Passing the IAsyncResult
        ''' of another operation would read the wrong response.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_sys_text_translation_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_sys_text_translation_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation As System.Data.DataSet)
            Me.fensavo_server_admin_update_sys_text_translation_LandenexAsync(company_id, company_key, sys_text_translation, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate field is shared by every event-based translation call made on
        ''' this proxy instance. It is set once and never cleared.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_sys_text_translation_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_text_translation As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_update_sys_text_translation_Landenex", New Object() {company_id, company_key, sys_text_translation}, Me.fensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's generic completion into the typed translation Completed event,
        ''' with the same four values the framework reported.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_update_sys_text_translation_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_sys_text_translation_LandenexCompleted(Me, New fensavo_server_admin_update_sys_text_translation_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The trailing empty string adds nothing, so the action ends in sys_week_Landenex. The
        ''' sys_week parameter name is the element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_sys_week_Landenex"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_sys_week_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_week As System.Data.DataSet) As String
            ' Blocking call for sys_week. Like the others, it returns the first out value and
            ' throws SoapException on a server fault.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_sys_week_Landenex", New Object() {company_id, company_key, sys_week})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_sys_week_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_week As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_sys_week_Landenex", New Object() {company_id, company_key, sys_week}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the sys_week result. EndInvoke blocks the calling thread if the response has
        ''' not arrived yet.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_sys_week_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Starts the sys_week call without a userState, so handlers see Nothing in UserState and
        ''' cannot tell overlapping sys_week calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_sys_week_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_week As System.Data.DataSet)
            Me.fensavo_server_admin_update_sys_week_LandenexAsync(company_id, company_key, sys_week, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_sys_week_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_week As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_sys_week_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_sys_week_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_sys_week_LandenexOperationCompleted
            End If
            ' The callback is posted through the captured context. If the starting thread has no
            ' synchronization context, the event is raised on a thread-pool thread.
            Me.InvokeAsync("fensavo_server_admin_update_sys_week_Landenex", New Object() {company_id, company_key, sys_week}, Me.fensavo_server_admin_update_sys_week_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_sys_week_LandenexOperationCompleted(ByVal arg As Object)
            ' Checks the generated event field rather than using RaiseEvent alone. RaiseEvent
            ' would already do nothing without handlers, but this check also avoids unpacking and
            ' allocating the typed arguments.
            If (Not (Me.fensavo_server_admin_update_sys_week_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_sys_week_LandenexCompleted(Me, New fensavo_server_admin_update_sys_week_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The joined action ends in client_page_name_Landenex. The client_page_name parameter name
        ''' is sent as the DataSet's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_client_page_name_"& _ 
            "Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_client_page_name_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal client_page_name As System.Data.DataSet) As String
            ' Sends the client_page_name DataSet. The joined action, like the method name, ends in
            ' client_page_name_Landenex.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_client_page_name_Landenex", New Object() {company_id, company_key, client_page_name})
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Begin/End counterpart of the client_page_name call. callback may be Nothing, in which
        ''' case the caller must call End, or wait on the IAsyncResult, to observe completion.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_client_page_name_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal client_page_name As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_client_page_name_Landenex", New Object() {company_id, company_key, client_page_name}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_server_admin_update_client_page_name_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_client_page_name_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal client_page_name As System.Data.DataSet)
            Me.fensavo_server_admin_update_client_page_name_LandenexAsync(company_id, company_key, client_page_name, Nothing)
        End Sub
        
        ''' <summary>
        ''' The field test makes delegate creation happen only on the first event-based
        ''' client_page_name call.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_client_page_name_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal client_page_name As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_client_page_name_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_client_page_name_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_client_page_name_LandenexOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_update_client_page_name_Landenex", New Object() {company_id, company_key, client_page_name}, Me.fensavo_server_admin_update_client_page_name_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_client_page_name_LandenexOperationCompleted(ByVal arg As Object)
            ' Only attached handlers decide whether the client_page_name result is delivered at
            ' all; the framework keeps no copy once this method returns.
            If (Not (Me.fensavo_server_admin_update_client_page_name_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_client_page_name_LandenexCompleted(Me, New fensavo_server_admin_update_client_page_name_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The joined action ends in special_function_Landenex. The parameter name special_function
        ''' is the element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_special_functio"& _ 
            "n_Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_special_function_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal special_function As System.Data.DataSet) As String
            ' Sends the special_function DataSet under the element name special_function. The
            ' action literals join as "..._update_special_functio" & "n_Landenex".
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_special_function_Landenex", New Object() {company_id, company_key, special_function})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_special_function_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal special_function As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_special_function_Landenex", New Object() {company_id, company_key, special_function}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwraps index 0 exactly as the blocking special_function call does, so both paths hand
        ''' back the same String.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_special_function_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_special_function_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal special_function As System.Data.DataSet)
            Me.fensavo_server_admin_update_special_function_LandenexAsync(company_id, company_key, special_function, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_special_function_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal special_function As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_special_function_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_special_function_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_special_function_LandenexOperationCompleted
            End If
            ' Passes userState through unchanged; it comes back in the special_function Completed
            ' event and is what CancelAsync matches on.
            Me.InvokeAsync("fensavo_server_admin_update_special_function_Landenex", New Object() {company_id, company_key, special_function}, Me.fensavo_server_admin_update_special_function_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_special_function_LandenexOperationCompleted(ByVal arg As Object)
            ' The typed arguments are built only when a special_function handler exists.
            If (Not (Me.fensavo_server_admin_update_special_function_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_special_function_LandenexCompleted(Me, New fensavo_server_admin_update_special_function_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The joined action ends in sys_status_Landenex. The sys_status parameter name is the
        ''' element name for the DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_sys_status_Karlst"& _ 
            "ad", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_sys_status_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_status As System.Data.DataSet) As String
            ' The attribute's literals join as "..._update_sys_status_Karlst" & "ad", so the
            ' header ends in sys_status_Karlstad. Only the wrapper element and this Invoke name
            ' end in _Landenex.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_sys_status_Landenex", New Object() {company_id, company_key, sys_status})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_sys_status_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_status As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_sys_status_Landenex", New Object() {company_id, company_key, sys_status}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the sys_status String. Faults raised while sending or receiving reach the
        ''' caller here.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_sys_status_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_sys_status_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_status As System.Data.DataSet)
            Me.fensavo_server_admin_update_sys_status_LandenexAsync(company_id, company_key, sys_status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based sys_status call. A handler must be attached by completion time, because the
        ''' On...OperationCompleted method drops the result when the event has no subscribers.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_sys_status_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_status As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_sys_status_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_sys_status_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_sys_status_LandenexOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_update_sys_status_Landenex", New Object() {company_id, company_key, sys_status}, Me.fensavo_server_admin_update_sys_status_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_sys_status_LandenexOperationCompleted(ByVal arg As Object)
            ' Same handler-guard as the other operations, applied to the sys_status event field.
            If (Not (Me.fensavo_server_admin_update_sys_status_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_sys_status_LandenexCompleted(Me, New fensavo_server_admin_update_sys_status_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The joined action ends in sys_language_Landenex. The sys_language parameter name is sent
        ''' as the DataSet's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_sys_language_Karls"& _ 
            "tad", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_sys_language_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_language As System.Data.DataSet) As String
            ' The attribute's literals join as "..._update_sys_language_Karls" & "tad", so the
            ' header ends in sys_language_Karlstad. Only the wrapper element and this Invoke name
            ' end in _Landenex. The DataSet is sent as the sys_language element.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_sys_language_Landenex", New Object() {company_id, company_key, sys_language})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_sys_language_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal sys_language As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_sys_language_Landenex", New Object() {company_id, company_key, sys_language}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a sys_language call started by its Begin method and returns element 0 of the
        ''' response as a String.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_sys_language_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_sys_language_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_language As System.Data.DataSet)
            Me.fensavo_server_admin_update_sys_language_LandenexAsync(company_id, company_key, sys_language, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_server_admin_update_sys_language_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal sys_language As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_sys_language_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_sys_language_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_sys_language_LandenexOperationCompleted
            End If
            ' Sends sys_language asynchronously and routes completion to
            ' Onfensavo_server_admin_update_sys_language_LandenexOperationCompleted through the
            ' cached delegate.
            Me.InvokeAsync("fensavo_server_admin_update_sys_language_Landenex", New Object() {company_id, company_key, sys_language}, Me.fensavo_server_admin_update_sys_language_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_sys_language_LandenexOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_server_admin_update_sys_language_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_sys_language_LandenexCompleted(Me, New fensavo_server_admin_update_sys_language_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The literals join as "..._update_attention_slides_" &amp; "type_Landenex", matching the
        ''' method name. The DataSet element, however, is named after the parameter,
        ''' attention_slide_types, which is spelled differently from the method. Renaming that
        ''' parameter would rename the element the server reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_attention_slides_"& _ 
            "type_Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_attention_slides_type_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet) As String
            ' The operation name here is the method's name, attention_slides_type; the parameter's
            ' name, attention_slide_types, only becomes an element name inside the request.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_attention_slides_type_Landenex", New Object() {company_id, company_key, attention_slide_types})
            Return CType(results(0), String)
        End Function
        
        Public Function Beginfensavo_server_admin_update_attention_slides_type_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_attention_slides_type_Landenex", New Object() {company_id, company_key, attention_slide_types}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the attention slide types result. An exception from the call surfaces here.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_attention_slides_type_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub fensavo_server_admin_update_attention_slides_type_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet)
            Me.fensavo_server_admin_update_attention_slides_type_LandenexAsync(company_id, company_key, attention_slide_types, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first event-based call creates and stores the delegate; later calls reuse it.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_attention_slides_type_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_slide_types As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted Is Nothing) Then
                Me.fensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted
            End If
            Me.InvokeAsync("fensavo_server_admin_update_attention_slides_type_Landenex", New Object() {company_id, company_key, attention_slide_types}, Me.fensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted(ByVal arg As Object)
            ' Delivers the attention slide types outcome only to attached handlers; without any,
            ' it is dropped.
            If (Not (Me.fensavo_server_admin_update_attention_slides_type_LandenexCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_server_admin_update_attention_slides_type_LandenexCompleted(Me, New fensavo_server_admin_update_attention_slides_type_LandenexCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The literals join as "..._update_attention_symbol_" &amp; "type_Landenex". The DataSet
        ''' goes out under the parameter's name, attention_symbol_types, not under the method's
        ''' spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_attention_symbol_"& _ 
            "type_Landenex", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_attention_symbol_type_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal attention_symbol_types As System.Data.DataSet) As String
            ' Blocking attention symbol types call. The name string must match the method name,
            ' and the arguments stay in signature order.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_attention_symbol_type_Landenex", New Object() {company_id, company_key, attention_symbol_types})
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Starts the attention symbol types request and returns immediately. The IAsyncResult is
        ''' needed by Endfensavo_server_admin_update_attention_symbol_type_Landenex.
        ''' </summary>
        Public Function Beginfensavo_server_admin_update_attention_symbol_type_Landenex(ByVal company_id As String, ByVal company_key As String, ByVal attention_symbol_types As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_server_admin_update_attention_symbol_type_Landenex", New Object() {company_id, company_key, attention_symbol_types}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the attention symbol types String, rethrowing any fault from the
        ''' call.
        ''' </summary>
        Public Function Endfensavo_server_admin_update_attention_symbol_type_Landenex(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Event-based entry with no userState. It forwards to the four-argument overload with
        ''' Nothing, so the result arrives only through the attention symbol types Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_server_admin_update_attention_symbol_type_LandenexAsync(ByVal company_id As String, ByVal company_key As String, ByVal attention_symbol_types As System.Data.DataSet)
            Me.fensavo_server_admin_update_attention_symbol_type_LandenexAsync(company_id, company_key, attention_symbol_types, Nothing)
        End Sub
        
    End Class
    
End Namespace
