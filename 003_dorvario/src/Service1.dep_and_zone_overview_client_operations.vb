' Calls remote SOAP operations that return zone, department and machine overviews as DataSets,
' extending the Service1 web-service client. Each operation comes in four forms that share one
' operation name: a blocking call, a Begin/End pair for the IAsyncResult pattern, and an
' event-based Async call whose completion goes through a private handler into a public Completed
' event. Every form packs its arguments into an Object array in parameter order and hands it to
' the base SoapHttpClientProtocol. The base class serializes that array against the SOAP attribute
' on the blocking method and returns the response values with the DataSet at index 0. The only
' state kept between calls is one completion delegate per operation, created lazily on the first
' Async call.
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
        ''' The SOAP action and the request and response namespaces must match what the service
        ''' expects. With Literal use and Wrapped style, the arguments travel inside one element
        ''' named after the operation, each as a child element named after its parameter. The Begin
        ''' and Async forms pass the same operation name and so reuse this attribute; changing it
        ''' changes all four forms at once.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview_client_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_zone_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String) As System.Data.DataSet
            ' Invoke finds this method's metadata by the name string, so the string must equal the
            ' method name exactly. The array must list the five arguments in this method's
            ' parameter order. The call blocks until the response arrives, and a SOAP fault or
            ' transport failure is thrown from here as an exception.
            Dim results() As Object = Me.Invoke("fensavo_get_zone_overview_client_3_0", New Object() {company_id, company_key, zone, sites, who})
            ' results holds the response values with the return value first. If the response
            ' carries no DataSet, results(0) is Nothing and so is the return value, so callers
            ' should check before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback, if given,
        ''' runs when the response arrives, and asyncState rides along on the returned IAsyncResult.
        ''' Each Begin call needs the matching End call to get the DataSet or the error.
        ''' </summary>
        Public Function Beginfensavo_get_zone_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_zone_overview_client_3_0", New Object() {company_id, company_key, zone, sites, who}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits, if needed, for the call started by the matching Begin method and rethrows any
        ''' failure of that call here. The IAsyncResult must come from that Begin method on this
        ''' same instance.
        ''' </summary>
        Public Function Endfensavo_get_zone_overview_client_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the result the same way as the blocking form: index 0 is the DataSet, or
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so a Completed handler cannot tell overlapping calls of
        ''' this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_zone_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String)
            Me.fensavo_get_zone_overview_client_3_0Async(company_id, company_key, zone, sites, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_zone_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later async
            ' calls reuse it instead of creating a new one each time.
            If (Me.fensavo_get_zone_overview_client_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_zone_overview_client_3_0OperationCompleted = AddressOf Me.Onfensavo_get_zone_overview_client_3_0OperationCompleted
            End If
            ' InvokeAsync returns immediately. When the call ends, the base class posts the
            ' completion delegate through the synchronization context captured here, so a call
            ' started on a UI thread also completes on that thread. A non-Nothing userState must
            ' be unique among the pending calls on this instance.
            Me.InvokeAsync("fensavo_get_zone_overview_client_3_0", New Object() {company_id, company_key, zone, sites, who}, Me.fensavo_get_zone_overview_client_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Connects the base class's untyped completion callback to the typed public event; arg is
        ''' the InvokeCompletedEventArgs that InvokeAsync builds.
        ''' </summary>
        Private Sub Onfensavo_get_zone_overview_client_3_0OperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is dropped, including any Error, and is reported
            ' nowhere else.
            If (Not (Me.fensavo_get_zone_overview_client_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw Results array, Error, Cancelled flag and UserState in the event
                ' args for this operation, so handlers receive them together with the sender.
                RaiseEvent fensavo_get_zone_overview_client_3_0Completed(Me, New fensavo_get_zone_overview_client_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _O variant has the same parameters and argument order as the zone overview above but
        ''' its own SOAP action, so any difference in the returned DataSet is decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview_client_3_0_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_zone_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String) As System.Data.DataSet
            ' The operation name string must match this method's name, or Invoke cannot find the
            ' attribute above; the argument order is the same as in the first zone call.
            Dim results() As Object = Me.Invoke("fensavo_get_zone_overview_client_3_0_O", New Object() {company_id, company_key, zone, sites, who})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_zone_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the _O zone call; pair it with the End method directly below,
            ' not with the End method of the plain variant, which expects its own IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_zone_overview_client_3_0_O", New Object() {company_id, company_key, zone, sites, who}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_zone_overview_client_3_0_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the returned DataSet; any error of the started call is rethrown by
            ' EndInvoke before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_zone_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String)
            ' Forwards with Nothing as user state.
            Me.fensavo_get_zone_overview_client_3_0_OAsync(company_id, company_key, zone, sites, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_zone_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal userState As Object)
            ' This variant keeps its own delegate field, so its completions never reach the plain
            ' variant's handler or event.
            If (Me.fensavo_get_zone_overview_client_3_0_OOperationCompleted Is Nothing) Then
                Me.fensavo_get_zone_overview_client_3_0_OOperationCompleted = AddressOf Me.Onfensavo_get_zone_overview_client_3_0_OOperationCompleted
            End If
            ' The array has the same five elements in the same order as in the synchronous _O
            ' method; a mismatch would send values under the wrong parameter names.
            Me.InvokeAsync("fensavo_get_zone_overview_client_3_0_O", New Object() {company_id, company_key, zone, sites, who}, Me.fensavo_get_zone_overview_client_3_0_OOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_zone_overview_client_3_0_OOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_get_zone_overview_client_3_0_OCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the _O event args as
                ' they arrive from the base class.
                RaiseEvent fensavo_get_zone_overview_client_3_0_OCompleted(Me, New fensavo_get_zone_overview_client_3_0_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _O_2 zone operation adds strType as a sixth argument after who.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_zone_overview_client_3_0_O_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_zone_overview_client_3_0_O_2(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal strType As String) As System.Data.DataSet
            ' strType goes last, at index 5 of the six-element array. Putting it anywhere else
            ' would shift every value after it into the wrong parameter element on the wire.
            Dim results() As Object = Me.Invoke("fensavo_get_zone_overview_client_3_0_O_2", New Object() {company_id, company_key, zone, sites, who, strType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_zone_overview_client_3_0_O_2(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six arguments in the same order, followed by the callback and the state, which
            ' are not sent to the server.
            Return Me.BeginInvoke("fensavo_get_zone_overview_client_3_0_O_2", New Object() {company_id, company_key, zone, sites, who, strType}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_zone_overview_client_3_0_O_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from index 0, or Nothing if the response had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_zone_overview_client_3_0_O_2Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal strType As String)
            ' The shorter overload supplies Nothing for userState.
            Me.fensavo_get_zone_overview_client_3_0_O_2Async(company_id, company_key, zone, sites, who, strType, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_zone_overview_client_3_0_O_2Async(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal sites As String, ByVal who As String, ByVal strType As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once per instance and reused.
            If (Me.fensavo_get_zone_overview_client_3_0_O_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_zone_overview_client_3_0_O_2OperationCompleted = AddressOf Me.Onfensavo_get_zone_overview_client_3_0_O_2OperationCompleted
            End If
            ' Starts the six-argument call; the result arrives through the handler below and not
            ' as a return value.
            Me.InvokeAsync("fensavo_get_zone_overview_client_3_0_O_2", New Object() {company_id, company_key, zone, sites, who, strType}, Me.fensavo_get_zone_overview_client_3_0_O_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_zone_overview_client_3_0_O_2OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result and any error are discarded.
            If (Not (Me.fensavo_get_zone_overview_client_3_0_O_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args for this operation receive the untyped Results array; the DataSet
                ' is still at index 0.
                RaiseEvent fensavo_get_zone_overview_client_3_0_O_2Completed(Me, New fensavo_get_zone_overview_client_3_0_O_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The department data operation takes only the company pair and a department id, three
        ''' string arguments in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_department_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_department_data(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String) As System.Data.DataSet
            ' Three-element array in parameter order. Invoke blocks and throws on a fault, as the
            ' zone calls do.
            Dim results() As Object = Me.Invoke("fensavo_get_department_data", New Object() {company_id, company_key, department_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_department_data(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the department data request and returns an IAsyncResult for the End method
            ' below.
            Return Me.BeginInvoke("fensavo_get_department_data", New Object() {company_id, company_key, department_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_department_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure of the started call; otherwise index 0 holds the
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_department_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String)
            ' Forwards with no user state.
            Me.fensavo_get_department_dataAsync(company_id, company_key, department_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_department_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal userState As Object)
            ' The delegate is cached in its own field, so department data completions stay
            ' separate from every other operation's.
            If (Me.fensavo_get_department_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_department_dataOperationCompleted = AddressOf Me.Onfensavo_get_department_dataOperationCompleted
            End If
            ' userState is passed through unchanged and comes back in the Completed event args.
            Me.InvokeAsync("fensavo_get_department_data", New Object() {company_id, company_key, department_id}, Me.fensavo_get_department_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_department_dataOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.fensavo_get_department_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class results unchanged into the typed event args.
                RaiseEvent fensavo_get_department_dataCompleted(Me, New fensavo_get_department_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three parameters as the department data call, but a separate operation and SOAP
        ''' action, so the server chooses which DataSet comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String) As System.Data.DataSet
            ' The name string and the method name must stay identical for Invoke to resolve this
            ' method's attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview", New Object() {company_id, company_key, department_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the department overview; complete it only with the End method that
            ' follows.
            Return Me.BeginInvoke("fensavo_get_dep_overview", New Object() {company_id, company_key, department_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the DataSet, or Nothing when the response had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String)
            ' Supplies Nothing as userState.
            Me.fensavo_get_dep_overviewAsync(company_id, company_key, department_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal userState As Object)
            ' Lazily creates and caches this operation's completion delegate.
            If (Me.fensavo_get_dep_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overviewOperationCompleted = AddressOf Me.Onfensavo_get_dep_overviewOperationCompleted
            End If
            ' Non-blocking; the outcome arrives through the handler below.
            Me.InvokeAsync("fensavo_get_dep_overview", New Object() {company_id, company_key, department_id}, Me.fensavo_get_dep_overviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overviewOperationCompleted(ByVal arg As Object)
            ' Skips raising when nobody listens, which also drops any error.
            If (Not (Me.fensavo_get_dep_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for the department overview event.
                RaiseEvent fensavo_get_dep_overviewCompleted(Me, New fensavo_get_dep_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The 3_0 department overview adds machine_id as the fourth argument after department_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String) As System.Data.DataSet
            ' Four-element array: company_id, company_key, department_id, machine_id, in that
            ' order.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_3_0", New Object() {company_id, company_key, department_id, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same four values travel in the same order; callback and asyncState stay on the
            ' client.
            Return Me.BeginInvoke("fensavo_get_dep_overview_3_0", New Object() {company_id, company_key, department_id, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet at index 0 after EndInvoke has rethrown any error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String)
            ' Forwards with Nothing for userState.
            Me.fensavo_get_dep_overview_3_0Async(company_id, company_key, department_id, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String, ByVal userState As Object)
            ' Caches the completion delegate for the 3_0 department overview.
            If (Me.fensavo_get_dep_overview_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_3_0OperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_3_0OperationCompleted
            End If
            ' Starts the call asynchronously with the four arguments and the cached delegate.
            Me.InvokeAsync("fensavo_get_dep_overview_3_0", New Object() {company_id, company_key, department_id, machine_id}, Me.fensavo_get_dep_overview_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overview_3_0OperationCompleted(ByVal arg As Object)
            ' Raises the event only if a handler is attached.
            If (Not (Me.fensavo_get_dep_overview_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base class outcome into the 3_0 event args.
                RaiseEvent fensavo_get_dep_overview_3_0Completed(Me, New fensavo_get_dep_overview_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four parameters as the 3_0 department overview but a distinct operation name and
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_15_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id stays at index 3, the same position as in the 3_0 form, so callers can
            ' switch between the two without reordering arguments.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_15_2_0", New Object() {company_id, company_key, department_id, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview_15_2_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; its IAsyncResult is only valid with the End method directly below.
            Return Me.BeginInvoke("fensavo_get_dep_overview_15_2_0", New Object() {company_id, company_key, department_id, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview_15_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String)
            ' Forwards with no user state.
            Me.fensavo_get_dep_overview_15_2_0Async(company_id, company_key, department_id, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_15_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal machine_id As String, ByVal userState As Object)
            ' This operation's delegate field is filled on the first async call and reused
            ' afterwards.
            If (Me.fensavo_get_dep_overview_15_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_15_2_0OperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_15_2_0OperationCompleted
            End If
            ' Sends the four values; completion is posted back through the captured
            ' synchronization context.
            Me.InvokeAsync("fensavo_get_dep_overview_15_2_0", New Object() {company_id, company_key, department_id, machine_id}, Me.fensavo_get_dep_overview_15_2_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overview_15_2_0OperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification and a silently dropped outcome.
            If (Not (Me.fensavo_get_dep_overview_15_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed event args from the raw completion data.
                RaiseEvent fensavo_get_dep_overview_15_2_0Completed(Me, New fensavo_get_dep_overview_15_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The client department overview takes who in the fourth position, where the 3_0 form
        ''' takes machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_client_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String) As System.Data.DataSet
            ' who sits at index 3. Swapping it with machine_id by calling the wrong overview
            ' method sends the value under a different parameter name.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_client_3_0", New Object() {company_id, company_key, department_id, who})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview_client_3_0(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four arguments; callback and state are not serialized.
            Return Me.BeginInvoke("fensavo_get_dep_overview_client_3_0", New Object() {company_id, company_key, department_id, who}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview_client_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the DataSet from index 0 after any error has been rethrown.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String)
            ' The short overload passes Nothing as userState.
            Me.fensavo_get_dep_overview_client_3_0Async(company_id, company_key, department_id, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once and reuses it.
            If (Me.fensavo_get_dep_overview_client_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_client_3_0OperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_client_3_0OperationCompleted
            End If
            ' Starts the client department overview without blocking.
            Me.InvokeAsync("fensavo_get_dep_overview_client_3_0", New Object() {company_id, company_key, department_id, who}, Me.fensavo_get_dep_overview_client_3_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overview_client_3_0OperationCompleted(ByVal arg As Object)
            ' Raises only when at least one handler is attached.
            If (Not (Me.fensavo_get_dep_overview_client_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, Error, Cancelled and UserState go into the client overview
                ' event args.
                RaiseEvent fensavo_get_dep_overview_client_3_0Completed(Me, New fensavo_get_dep_overview_client_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _O client department overview has the same parameters and order as the client form
        ''' above, with its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_client_3_0_O", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String) As System.Data.DataSet
            ' Four-element array identical in order to the plain client form.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_client_3_0_O", New Object() {company_id, company_key, department_id, who})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview_client_3_0_O(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this Begin call with the _O End method below.
            Return Me.BeginInvoke("fensavo_get_dep_overview_client_3_0_O", New Object() {company_id, company_key, department_id, who}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview_client_3_0_O(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the DataSet, or Nothing if the response had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String)
            ' Forwards with Nothing for userState.
            Me.fensavo_get_dep_overview_client_3_0_OAsync(company_id, company_key, department_id, who, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0_OAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal userState As Object)
            ' Lazily creates and stores the delegate for the _O client department overview.
            If (Me.fensavo_get_dep_overview_client_3_0_OOperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_client_3_0_OOperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_client_3_0_OOperationCompleted
            End If
            ' Starts the call; the result arrives through the event raised by the handler below.
            Me.InvokeAsync("fensavo_get_dep_overview_client_3_0_O", New Object() {company_id, company_key, department_id, who}, Me.fensavo_get_dep_overview_client_3_0_OOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overview_client_3_0_OOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event drops the result and any error.
            If (Not (Me.fensavo_get_dep_overview_client_3_0_OCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into the _O client event args.
                RaiseEvent fensavo_get_dep_overview_client_3_0_OCompleted(Me, New fensavo_get_dep_overview_client_3_0_OCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _O_3 client department overview appends strType after who, giving five arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_dep_overview_client_3_0_O_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_dep_overview_client_3_0_O_3(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal strType As String) As System.Data.DataSet
            ' strType is at index 4. The order company_id, company_key, department_id, who,
            ' strType must match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_dep_overview_client_3_0_O_3", New Object() {company_id, company_key, department_id, who, strType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_dep_overview_client_3_0_O_3(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five arguments go out in the same order; callback and asyncState stay local.
            Return Me.BeginInvoke("fensavo_get_dep_overview_client_3_0_O_3", New Object() {company_id, company_key, department_id, who, strType}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_dep_overview_client_3_0_O_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0_O_3Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal strType As String)
            ' Supplies Nothing as user state.
            Me.fensavo_get_dep_overview_client_3_0_O_3Async(company_id, company_key, department_id, who, strType, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_dep_overview_client_3_0_O_3Async(ByVal company_id As String, ByVal company_key As String, ByVal department_id As String, ByVal who As String, ByVal strType As String, ByVal userState As Object)
            ' Creates this operation's delegate on first use and caches it.
            If (Me.fensavo_get_dep_overview_client_3_0_O_3OperationCompleted Is Nothing) Then
                Me.fensavo_get_dep_overview_client_3_0_O_3OperationCompleted = AddressOf Me.Onfensavo_get_dep_overview_client_3_0_O_3OperationCompleted
            End If
            ' Starts the five-argument call without blocking.
            Me.InvokeAsync("fensavo_get_dep_overview_client_3_0_O_3", New Object() {company_id, company_key, department_id, who, strType}, Me.fensavo_get_dep_overview_client_3_0_O_3OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_dep_overview_client_3_0_O_3OperationCompleted(ByVal arg As Object)
            ' Raises the event only if someone subscribed.
            If (Not (Me.fensavo_get_dep_overview_client_3_0_O_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw outcome for the _O_3 event.
                RaiseEvent fensavo_get_dep_overview_client_3_0_O_3Completed(Me, New fensavo_get_dep_overview_client_3_0_O_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The machine overview takes no department or zone: only the company pair and strType,
        ''' three arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_overview_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_overview_machine(ByVal company_id As String, ByVal company_key As String, ByVal strType As String) As System.Data.DataSet
            ' strType is the third element, index 2, matching its position in the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_overview_machine", New Object() {company_id, company_key, strType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_overview_machine(ByVal company_id As String, ByVal company_key As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the machine overview; complete it with the End method below.
            Return Me.BeginInvoke("fensavo_get_overview_machine", New Object() {company_id, company_key, strType}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_overview_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure; otherwise index 0 is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that accepts a user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_overview_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal strType As String)
            Me.fensavo_get_overview_machineAsync(company_id, company_key, strType, Nothing)
        End Sub
        
    End Class
    
End Namespace
