' Wraps calls to a SOAP admin web service. The service covers stop reasons, surveillance
' definitions and jobs, widget templates, measurement methods and values, and default tool
' settings. Each operation can be reached as a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, or an event-based ...Async call through InvokeAsync that ends
' in a ...Completed event. All of these entry points send the same operation name and the same
' positional argument array, so the name string and the array order have to match the method
' carrying the SoapDocumentMethodAttribute. The event-based path stores a completion delegate in a
' per-operation field on first use. Its On...OperationCompleted handler then repackages the
' framework's InvokeCompletedEventArgs into an operation-specific args object before raising the
' event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call for this operation. EndInvoke
        ''' waits until the reply has arrived and throws here any SOAP fault or transport error the
        ''' request hit. Element 0 of the result array holds the return value.
        ''' </summary>
        Public Function Endfensavo_admin_get_available_user_stopreasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If results(0) is Nothing, CType returns Nothing rather than an empty DataSet, so a
            ' caller must check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event reports a UserState of Nothing and
        ''' the caller has no per-call token for telling overlapping requests apart or for passing
        ''' to CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_admin_get_available_user_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_admin_get_available_user_stopreasonsAsync(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_admin_get_available_user_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created once and cached in the field. Later calls reuse
            ' it instead of allocating a new delegate per request, and the Nothing test keeps an
            ' existing one from being replaced.
            If (Me.fensavo_admin_get_available_user_stopreasonsOperationCompleted Is Nothing) Then
                Me.fensavo_admin_get_available_user_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_admin_get_available_user_stopreasonsOperationCompleted
            End If
            ' InvokeAsync returns at once. The framework posts the finished call to the cached
            ' delegate through the SynchronizationContext that was current when the call started,
            ' so in a UI application the Completed event fires on the starting thread.
            Me.InvokeAsync("fensavo_admin_get_available_user_stopreasons", New Object() {company_id, company_key, username}, Me.fensavo_admin_get_available_user_stopreasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg arrives typed as Object because it comes through the callback that InvokeAsync
        ''' invokes. The value InvokeAsync hands to that callback is an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_admin_get_available_user_stopreasonsOperationCompleted(ByVal arg As Object)
            ' Testing the event's hidden backing field skips building the args object when nobody
            ' has subscribed. RaiseEvent alone would also do nothing in that case, but only after
            ' the allocation.
            If (Not (Me.fensavo_admin_get_available_user_stopreasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A handler
                ' therefore has to look at Error and Cancelled itself before relying on the
                ' result.
                RaiseEvent fensavo_admin_get_available_user_stopreasonsCompleted(Me, New fensavo_admin_get_available_user_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value. Literal use with the Wrapped style
        ''' sends the parameters as child elements named after them, inside a wrapper element named
        ''' after the operation in the request namespace, and expects the reply wrapped the same way
        ''' in the response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_all_user_stop_reasons", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_all_user_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As Boolean
            ' The string given to Invoke must equal this method's own name, because the framework
            ' looks up the method of that name on this class to find its SOAP metadata. The array
            ' must list the arguments in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_delete_all_user_stop_reasons", New Object() {company_id, company_key, username})
            ' Invoke throws on a SOAP fault, so only a normal reply reaches this cast. Option
            ' Strict Off would allow the narrowing implicitly, but the explicit CType makes the
            ' Object-to-Boolean conversion visible.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking the caller and returns the handle that
        ''' Endfensavo_delete_all_user_stop_reasons needs. callback is invoked when the reply is in,
        ''' and asyncState comes back as the handle's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_delete_all_user_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_all_user_stop_reasons", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by Beginfensavo_delete_all_user_stop_reasons; a
        ''' Nothing in results(0) converts to False here too.
        ''' </summary>
        Public Function Endfensavo_delete_all_user_stop_reasons(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates to the overload that takes userState, so the lazy delegate setup and the
        ''' InvokeAsync call live in one place.
        ''' </summary>
        Public Overloads Sub fensavo_delete_all_user_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_delete_all_user_stop_reasonsAsync(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_all_user_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            ' Same lazy pattern as the other event-based operations. The field holds the callback
            ' for this operation only, so delete completions never reach another operation's
            ' handler.
            If (Me.fensavo_delete_all_user_stop_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_all_user_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_delete_all_user_stop_reasonsOperationCompleted
            End If
            ' A fresh argument array is built for each call, so overlapping requests share nothing
            ' but the cached delegate.
            Me.InvokeAsync("fensavo_delete_all_user_stop_reasons", New Object() {company_id, company_key, username}, Me.fensavo_delete_all_user_stop_reasonsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_all_user_stop_reasonsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_delete_all_user_stop_reasonsCompletedEvent) Is Nothing) Then
                ' The cast assumes arg is an InvokeCompletedEventArgs. Any other object would make
                ' CType throw InvalidCastException on the completion thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_all_user_stop_reasonsCompleted(Me, New fensavo_delete_all_user_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The server dispatches on the SOAPAction, while Invoke finds this attribute through the
        ''' method name. If the operation is renamed, the action suffix, the method name and the
        ''' Invoke string all have to change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_download_surveillance_definitions", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_download_surveillance_definitions(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent. The DataSet in the reply is rebuilt from
            ' the schema and data that DataSet XML serialization places in the response element.
            Dim results() As Object = Me.Invoke("fensavo_download_surveillance_definitions", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_download_surveillance_definitions(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_download_surveillance_definitions", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_download_surveillance_definitions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Calling EndInvoke twice with the same handle, or with a handle from a different
            ' operation, is not supported. Keep one End call per Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_download_surveillance_definitionsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Nothing as userState gives the Completed handler no way to tell this request from
            ' another started the same way.
            Me.fensavo_download_surveillance_definitionsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_download_surveillance_definitionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_download_surveillance_definitionsOperationCompleted Is Nothing) Then
                Me.fensavo_download_surveillance_definitionsOperationCompleted = AddressOf Me.Onfensavo_download_surveillance_definitionsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_download_surveillance_definitions", New Object() {company_id, company_key}, Me.fensavo_download_surveillance_definitionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_download_surveillance_definitionsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is dropped silently. A caller that needs the
            ' definitions must attach a handler to
            ' fensavo_download_surveillance_definitionsCompleted before starting the call.
            If (Not (Me.fensavo_download_surveillance_definitionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_download_surveillance_definitionsCompleted(Me, New fensavo_download_surveillance_definitionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four string parameters are wrapped in this order: company_id, company_key,
        ''' job_definition, job_type. The serializer only XML-escapes job_definition and job_type;
        ''' it does no other check or conversion before they are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_exec_surveillance_job", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_exec_surveillance_job(ByVal company_id As String, ByVal company_key As String, ByVal job_definition As String, ByVal job_type As String) As System.Data.DataSet
            ' The job runs on the server inside this blocking call, so the calling thread waits
            ' for the whole job plus the round trip. The framework's Timeout property applies to
            ' that wait.
            Dim results() As Object = Me.Invoke("fensavo_exec_surveillance_job", New Object() {company_id, company_key, job_definition, job_type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The argument array repeats the four values in the same order as the blocking call, so
        ''' changing the parameter order means editing the blocking, Begin and Async paths alike.
        ''' </summary>
        Public Function Beginfensavo_exec_surveillance_job(ByVal company_id As String, ByVal company_key As String, ByVal job_definition As String, ByVal job_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_exec_surveillance_job", New Object() {company_id, company_key, job_definition, job_type}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_exec_surveillance_job(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any error raised while the job ran on the server surfaces here as the exception
            ' thrown by EndInvoke, not through callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_exec_surveillance_jobAsync(ByVal company_id As String, ByVal company_key As String, ByVal job_definition As String, ByVal job_type As String)
            Me.fensavo_exec_surveillance_jobAsync(company_id, company_key, job_definition, job_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged as UserState in the Completed event, which lets one
        ''' handler match replies to several jobs started in parallel.
        ''' </summary>
        Public Overloads Sub fensavo_exec_surveillance_jobAsync(ByVal company_id As String, ByVal company_key As String, ByVal job_definition As String, ByVal job_type As String, ByVal userState As Object)
            If (Me.fensavo_exec_surveillance_jobOperationCompleted Is Nothing) Then
                Me.fensavo_exec_surveillance_jobOperationCompleted = AddressOf Me.Onfensavo_exec_surveillance_jobOperationCompleted
            End If
            Me.InvokeAsync("fensavo_exec_surveillance_job", New Object() {company_id, company_key, job_definition, job_type}, Me.fensavo_exec_surveillance_jobOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_exec_surveillance_jobOperationCompleted(ByVal arg As Object)
            ' Event handlers see the same DataSet the blocking call would return, carried in
            ' Results. A failed job shows up in Error instead.
            If (Not (Me.fensavo_exec_surveillance_jobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_exec_surveillance_jobCompleted(Me, New fensavo_exec_surveillance_jobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations. Only the SOAPAction suffix and wrapper
        ''' element name differ, and they read fensavo_get_widget_templates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_widget_templates", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_widget_templates(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-argument request with the credentials only. The reply element becomes element 0
            ' of results.
            Dim results() As Object = Me.Invoke("fensavo_get_widget_templates", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the pattern. Keep the returned IAsyncResult, because
        ''' Endfensavo_get_widget_templates cannot obtain the result any other way.
        ''' </summary>
        Public Function Beginfensavo_get_widget_templates(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_widget_templates", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_widget_templates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is not copied or validated here. Whatever tables the server sent are
            ' returned as they are.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_widget_templatesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_widget_templatesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_widget_templatesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' On first use, binds the field to Onfensavo_get_widget_templatesOperationCompleted.
            ' Later calls from any thread reuse the same delegate.
            If (Me.fensavo_get_widget_templatesOperationCompleted Is Nothing) Then
                Me.fensavo_get_widget_templatesOperationCompleted = AddressOf Me.Onfensavo_get_widget_templatesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_widget_templates", New Object() {company_id, company_key}, Me.fensavo_get_widget_templatesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_widget_templatesOperationCompleted(ByVal arg As Object)
            ' Skips the args allocation when fensavo_get_widget_templatesCompleted has no
            ' handlers.
            If (Not (Me.fensavo_get_widget_templatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_widget_templatesCompleted(Me, New fensavo_get_widget_templatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for fensavo_get_measurement_methods. The request carries the two
        ''' credential elements and nothing else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_measurement_methods", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_measurement_methods(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the service replies. A transport failure or SOAP fault is thrown from
            ' Invoke instead of being returned as Nothing.
            Dim results() As Object = Me.Invoke("fensavo_get_measurement_methods", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_measurement_methods(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_measurement_methods", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_measurement_methods(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns results(0) as a DataSet. A reply without a result element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_measurement_methodsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_measurement_methodsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is optional context that the framework returns in the Completed event. Passing
        ''' the same object for two pending calls makes it impossible to tell their completions
        ''' apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_measurement_methodsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_measurement_methodsOperationCompleted Is Nothing) Then
                Me.fensavo_get_measurement_methodsOperationCompleted = AddressOf Me.Onfensavo_get_measurement_methodsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_measurement_methods", New Object() {company_id, company_key}, Me.fensavo_get_measurement_methodsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_measurement_methodsOperationCompleted(ByVal arg As Object)
            ' Only the presence of handlers is checked here. The handler must inspect Error and
            ' Cancelled before reading the result.
            If (Not (Me.fensavo_get_measurement_methodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_measurement_methodsCompleted(Me, New fensavo_get_measurement_methodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a record from name and description. The Boolean reply is the only status the
        ''' client gets, and the new record's number is not returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_measurement_value", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String) As Boolean
            ' name and description go third and fourth in the wrapped request, after the two
            ' credential values.
            Dim results() As Object = Me.Invoke("fensavo_create_measurement_value", New Object() {company_id, company_key, name, description})
            ' A SOAP fault throws from Invoke before this line. Otherwise the service's Boolean
            ' element is returned as it stands.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four arguments as the blocking call, followed by the standard callback and
            ' asyncState pair.
            Return Me.BeginInvoke("fensavo_create_measurement_value", New Object() {company_id, company_key, name, description}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_measurement_value(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean comes from element 0 of EndInvoke's result array, just as in the
            ' blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String)
            Me.fensavo_create_measurement_valueAsync(company_id, company_key, name, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts creation without blocking. The outcome arrives only through
        ''' fensavo_create_measurement_valueCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_create_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String, ByVal userState As Object)
            If (Me.fensavo_create_measurement_valueOperationCompleted Is Nothing) Then
                Me.fensavo_create_measurement_valueOperationCompleted = AddressOf Me.Onfensavo_create_measurement_valueOperationCompleted
            End If
            ' The four values are boxed into the argument array in declaration order. Reordering
            ' them here would silently send name as description.
            Me.InvokeAsync("fensavo_create_measurement_value", New Object() {company_id, company_key, name, description}, Me.fensavo_create_measurement_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_measurement_valueOperationCompleted(ByVal arg As Object)
            ' The Completed event is raised only when handlers exist. With none attached, the
            ' creation still runs on the server but its result is discarded.
            If (Not (Me.fensavo_create_measurement_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_measurement_valueCompleted(Me, New fensavo_create_measurement_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes record_no as an Integer alongside the new name and description, so the target
        ''' record is chosen by number rather than by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_measurement_value", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String) As Boolean
            ' record_no is boxed into the Object array at position three. The wrapped request maps
            ' elements by that position to the method's parameter names.
            Dim results() As Object = Me.Invoke("fensavo_update_measurement_value", New Object() {company_id, company_key, record_no, name, description})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the five-value order of the blocking call, then callback and asyncState.
            Return Me.BeginInvoke("fensavo_update_measurement_value", New Object() {company_id, company_key, record_no, name, description}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_measurement_value(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the service's Boolean as it stands.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String)
            Me.fensavo_update_measurement_valueAsync(company_id, company_key, record_no, name, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' The record_no, name and description given here are captured in the argument array at
        ''' call time. Changing the caller's variables after this call does not alter the request.
        ''' </summary>
        Public Overloads Sub fensavo_update_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal userState As Object)
            If (Me.fensavo_update_measurement_valueOperationCompleted Is Nothing) Then
                Me.fensavo_update_measurement_valueOperationCompleted = AddressOf Me.Onfensavo_update_measurement_valueOperationCompleted
            End If
            Me.InvokeAsync("fensavo_update_measurement_value", New Object() {company_id, company_key, record_no, name, description}, Me.fensavo_update_measurement_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_measurement_valueOperationCompleted(ByVal arg As Object)
            ' Raised on the context captured by InvokeAsync. UI code in the handler runs on the
            ' thread that started the update.
            If (Not (Me.fensavo_update_measurement_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_measurement_valueCompleted(Me, New fensavo_update_measurement_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the create and update calls, which return Boolean, this delete returns a DataSet,
        ''' so callers read the outcome from its tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_measurement_value", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Only the credentials and record_no are sent. Which record is removed depends on
            ' record_no alone.
            Dim results() As Object = Me.Invoke("fensavo_delete_measurement_value", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_delete_measurement_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' record_no goes into the array as a boxed Integer, matching the blocking call's third
            ' position.
            Return Me.BeginInvoke("fensavo_delete_measurement_value", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_measurement_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' If results(0) is Nothing, the cast gives Nothing. Callers of the asynchronous form
            ' must check for it just as with the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_delete_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with a Nothing userState to the overload that owns the delegate setup.
            Me.fensavo_delete_measurement_valueAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_measurement_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_measurement_valueOperationCompleted Is Nothing) Then
                Me.fensavo_delete_measurement_valueOperationCompleted = AddressOf Me.Onfensavo_delete_measurement_valueOperationCompleted
            End If
            ' The callback field is specific to this operation, so delete completions are never
            ' routed to the update or create handlers.
            Me.InvokeAsync("fensavo_delete_measurement_value", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_measurement_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_measurement_valueOperationCompleted(ByVal arg As Object)
            ' No handler means no args object and no event. The delete itself has still been sent.
            If (Not (Me.fensavo_delete_measurement_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_measurement_valueCompleted(Me, New fensavo_delete_measurement_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter call whose reply is a DataSet. The binding settings match those of the
        ''' other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_ws_template", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ws_template(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke uses the method name to locate this method's attribute, so renaming the
            ' method without renaming the string breaks the call at run time.
            Dim results() As Object = Me.Invoke("fensavo_ws_template", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_ws_template(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. callback is invoked once the reply has arrived or the request has
            ' failed.
            Return Me.BeginInvoke("fensavo_ws_template", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ws_template(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke throws any error that occurred. Otherwise element 0 is cast to DataSet and
            ' may be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_ws_templateAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_ws_templateAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ws_templateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily binds the completion delegate once, as the other operations do.
            If (Me.fensavo_ws_templateOperationCompleted Is Nothing) Then
                Me.fensavo_ws_templateOperationCompleted = AddressOf Me.Onfensavo_ws_templateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_ws_template", New Object() {company_id, company_key}, Me.fensavo_ws_templateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ws_templateOperationCompleted(ByVal arg As Object)
            ' Repackages the framework's args into fensavo_ws_templateCompletedEventArgs so
            ' handlers receive a type specific to this operation.
            If (Not (Me.fensavo_ws_templateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ws_templateCompleted(Me, New fensavo_ws_templateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction literal is split across two lines with &amp; _. The joined string ends in
        ''' the same suffix as the method name, and both pieces have to be edited together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_default_tool_settings_16_1_" & _ 
            "123", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_default_tool_settings_16_1_123(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The Invoke string must equal the full method name, digits included, for the
            ' framework to find the attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_default_tool_settings_16_1_123", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_selected_default_tool_settings_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_selected_default_tool_settings_16_1_123", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_selected_default_tool_settings_16_1_123(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from element 0, or Nothing when the reply has no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_selected_default_tool_settings_16_1_123Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_selected_default_tool_settings_16_1_123Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same credentials as the blocking call, plus userState for matching the
        ''' completion.
        ''' </summary>
        Public Overloads Sub fensavo_get_selected_default_tool_settings_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_selected_default_tool_settings_16_1_123OperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_default_tool_settings_16_1_123OperationCompleted = AddressOf Me.Onfensavo_get_selected_default_tool_settings_16_1_123OperationCompleted
            End If
            ' The cached delegate is passed on every call. It is created once on the first call
            ' and reused afterwards.
            Me.InvokeAsync("fensavo_get_selected_default_tool_settings_16_1_123", New Object() {company_id, company_key}, Me.fensavo_get_selected_default_tool_settings_16_1_123OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_selected_default_tool_settings_16_1_123OperationCompleted(ByVal arg As Object)
            ' The backing-field test prevents an args allocation when no handlers are attached.
            If (Not (Me.fensavo_get_selected_default_tool_settings_16_1_123CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_selected_default_tool_settings_16_1_123Completed(Me, New fensavo_get_selected_default_tool_settings_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' record_link is an Integer sent third in the wrapped request. Only the Boolean reply
        ''' reports whether the setting was added.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_add_default_tool_setting", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_default_tool_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As Boolean
            ' Blocks until the service answers. Faults surface as exceptions from Invoke.
            Dim results() As Object = Me.Invoke("fensavo_add_default_tool_setting", New Object() {company_id, company_key, record_link})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_add_default_tool_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking call, in the same order, followed by callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_add_default_tool_setting", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_add_default_tool_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the Boolean from element 0 of EndInvoke's result array, which must belong to
            ' this operation's Begin call.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_add_default_tool_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            Me.fensavo_add_default_tool_settingAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState becomes UserState in the Completed event, identifying which add request
        ''' finished.
        ''' </summary>
        Public Overloads Sub fensavo_add_default_tool_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' The completion delegate is created only if the field is still Nothing, so later
            ' calls reuse the same AddressOf target.
            If (Me.fensavo_add_default_tool_settingOperationCompleted Is Nothing) Then
                Me.fensavo_add_default_tool_settingOperationCompleted = AddressOf Me.Onfensavo_add_default_tool_settingOperationCompleted
            End If
            ' The request goes out on a background thread. The completion is posted back through
            ' the captured context to the cached delegate.
            Me.InvokeAsync("fensavo_add_default_tool_setting", New Object() {company_id, company_key, record_link}, Me.fensavo_add_default_tool_settingOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
