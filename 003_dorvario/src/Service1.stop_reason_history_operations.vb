' Client-side proxy members that call remote SOAP operations and return each reply as a DataSet,
' built from query arguments such as a company id and key, a filter string, a date range or a
' machine id. Each operation can be called in three ways. The synchronous function blocks on the
' inherited Invoke. The Begin/End pair splits the same request across BeginInvoke and EndInvoke.
' The Async sub hands the request to InvokeAsync, whose callback goes through a cached delegate
' field to a private handler that raises a typed Completed event. The delegate fields and
' Completed events are shared by every call on one instance, so handlers must be attached before
' an Async call starts if the caller is to be notified.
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
        ''' Completion handler for the department statistics request started through InvokeAsync.
        ''' InvokeAsync posts this through the synchronization context it captured when the request
        ''' began, so in a Windows Forms or WPF client it runs on the thread that started the call,
        ''' and handlers may touch controls directly.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted(ByVal arg As Object)
            ' VB keeps an event's handlers in a hidden field named after the event plus Event.
            ' That field is Nothing when no handler is attached; the cast and argument allocation
            ' are then skipped, and the call's result or error is silently dropped.
            If (Not (Me.fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompletedEvent) Is Nothing) Then
                ' The base protocol passes an InvokeCompletedEventArgs here. Its Results array
                ' holds the deserialized return values, with the DataSet at index 0 when the call
                ' succeeded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One Completed event fires for success, failure and cancellation alike, so
                ' handlers should test Error and Cancelled before using the result. UserState is
                ' the object given to the Async call and tells which request finished.
                RaiseEvent fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header and must match the service's
        ''' operation exactly; the two pieces joined with &amp; form a single literal. Literal use
        ''' with Wrapped style sends the six arguments as child elements of one element named after
        ''' the operation, in the request namespace, and reads the reply from the response
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_departm"& _ 
            "ent_start_and_stop_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_department_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' equal to the attributed method's name; renaming the method alone breaks the lookup
            ' at run time. The call blocks until the reply is parsed, and a SOAP fault or
            ' transport failure is thrown as an exception.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_department_start_and_stop_date", New Object() {company_id, company_key, department, start_date, stop_date, stop_reason})
            ' Index 0 is the operation's return value; with no ByRef parameters nothing follows
            ' it. If that slot is Nothing, CType returns Nothing rather than throwing, so callers
            ' should allow for a null DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the same request. It returns at once with an IAsyncResult, calls
        ''' callback when the reply arrives, and exposes asyncState as that result's AsyncState so
        ''' the callback can recover its context.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_per_machine_department_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name and argument array are built exactly as in the synchronous call, so the
            ' request is serialized from the same metadata.
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_department_start_and_stop_date", New Object() {company_id, company_key, department, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by the matching Begin call. If the request is still
        ''' running, it blocks until the request is done, and any failure during the request is
        ''' thrown here.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_per_machine_department_start_and_stop_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply the same way as the synchronous call, with the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state. Every call made through this overload then reports
        ''' UserState as Nothing, so overlapping calls cannot be told apart in the Completed
        ''' handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_department_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_get_stop_reason_per_machine_department_start_and_stop_dateAsync(company_id, company_key, department, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the request: the caller attaches a Completed handler first, then
        ''' calls this, and gets control back immediately.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_department_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' The SendOrPostCallback is created on first use and cached in the field, so later
            ' calls on this instance reuse one delegate instead of allocating a new one each time.
            If (Me.fensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted
            End If
            ' InvokeAsync records the current synchronization context, sends the request in the
            ' background, and on completion posts the cached delegate with an
            ' InvokeCompletedEventArgs. userState travels into those args and can be passed to
            ' CancelAsync to abort this particular call.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_department_start_and_stop_date", New Object() {company_id, company_key, department, start_date, stop_date, stop_reason}, Me.fensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped callback argument into the typed Completed event for the per-machine
        ''' department query; it is reached only through the cached delegate field.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted(ByVal arg As Object)
            ' Returns without work when nobody has subscribed, so an unobserved call costs no
            ' argument allocation.
            If (Not (Me.fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged; the typed args
                ' object only adds typed access to them.
                RaiseEvent fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompleted(Me, New fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the department operation. In Wrapped style each child element is named
        ''' after the method parameter, so the third element is sent as category; renaming a VB
        ''' parameter here changes the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_categor"& _ 
            "y_start_and_stop_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_category_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' Positions 0 to 5 are company_id, company_key, category, start_date, stop_date and
            ' stop_reason. Swapping start_date and stop_date here would still compile, since both
            ' are Date, but the service would receive a reversed range.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_category_start_and_stop_date", New Object() {company_id, company_key, category, start_date, stop_date, stop_reason})
            ' The reply slot holds the DataSet deserialized for this operation's return type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for the category query. The callback may run on a worker thread, so UI work
        ''' there needs marshaling, unlike the Completed event route.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_per_machine_category_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments keep the order of the synchronous signature, because serialization
            ' matches them to parameters by position.
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_category_start_and_stop_date", New Object() {company_id, company_key, category, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the category Begin call, not from another operation's
        ''' Begin, because the reply is parsed with the metadata of the request that produced it.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_per_machine_category_start_and_stop_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_category_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_get_stop_reason_per_machine_category_start_and_stop_dateAsync(company_id, company_key, category, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based form; a caller that starts several category queries at once should pass
        ''' a distinct userState for each so the Completed handler can match replies to requests.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_category_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' Lazy initialization of the category completion delegate; each operation keeps its
            ' own field so that its handler raises only its own event.
            If (Me.fensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted
            End If
            ' Control returns before the reply arrives; the result is delivered only through the
            ' category Completed event.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_category_start_and_stop_date", New Object() {company_id, company_key, category, start_date, stop_date, stop_reason}, Me.fensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the category Completed event on the context captured by InvokeAsync.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet only after checking that Error is Nothing and
                ' Cancelled is False.
                RaiseEvent fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompleted(Me, New fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding, with the third element serialized under the name zone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_per_machine_zone_st"& _ 
            "art_and_stop_date", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_zone_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String) As System.Data.DataSet
            ' Apart from the operation name, this request differs from the department and category
            ' forms only in the third element, zone. All three are strings, so passing a category
            ' value here compiles and is sent unchanged.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_zone_start_and_stop_date", New Object() {company_id, company_key, zone, start_date, stop_date, stop_reason})
            ' Blocking call; a slow service stalls the calling thread until the reply arrives or
            ' the protocol's timeout expires.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for the zone query; asyncState is handed back unchanged through the
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_per_machine_zone_start_and_stop_date(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_zone_start_and_stop_date", New Object() {company_id, company_key, zone, start_date, stop_date, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the zone request; it blocks if called before the reply has arrived.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_per_machine_zone_start_and_stop_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Nothing user state; see the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String)
            Me.fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateAsync(company_id, company_key, zone, start_date, stop_date, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based zone query; the request runs in the background and reports through the zone
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal stop_reason As String, ByVal userState As Object)
            ' Creates the zone callback delegate only once per instance.
            If (Me.fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted
            End If
            ' The array of six matches the six parameters of the zone operation in order.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_zone_start_and_stop_date", New Object() {company_id, company_key, zone, start_date, stop_date, stop_reason}, Me.fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the zone query.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped results in the zone-specific args type before raising.
                RaiseEvent fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompleted(Me, New fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Statistics variant for a zone: five parameters and no stop_reason, so the wrapped
        ''' request carries five child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_zone_star"& _ 
            "t_and_stop_date_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' The array is {company_id, company_key, zone, start_date, stop_date}; its length and
            ' order follow the five-parameter signature.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C", New Object() {company_id, company_key, zone, start_date, stop_date})
            ' Returns the statistics DataSet from reply slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for zone statistics; callback and asyncState follow the five query arguments.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C", New Object() {company_id, company_key, zone, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the zone statistics request and rethrows any failure it hit.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CAsync(company_id, company_key, zone, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based zone statistics query; completion is reported through its own Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The delegate is cached per operation, so this field is independent of the zone
            ' stop-reason query's field.
            If (Me.fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted
            End If
            ' Five arguments, matching the five-parameter zone statistics operation.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_C", New Object() {company_id, company_key, zone, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for zone statistics.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome of the zone statistics call to subscribers.
                RaiseEvent fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Statistics variant for a category, with the same five-parameter shape as the zone
        ''' statistics call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_statistics_stop_reason_category_s"& _ 
            "tart_and_stop_date_3_0_C", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Positions 0 to 4 are company_id, company_key, category, start_date and stop_date.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C", New Object() {company_id, company_key, category, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for category statistics.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C", New Object() {company_id, company_key, category, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the category statistics request; it blocks until the reply arrives if the request
        ''' is still pending.
        ''' </summary>
        Public Function Endfensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CAsync(company_id, company_key, category, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based category statistics query.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' One-time creation of this operation's completion delegate.
            If (Me.fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted
            End If
            ' Starts the background request with five arguments and the cached callback.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_C", New Object() {company_id, company_key, category, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for category statistics.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the untyped completion data.
                RaiseEvent fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Per-machine history: only three parameters, with no date range or filter, so the request
        ''' is keyed on company_id, company_key and machine_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_stop_reason_history", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three-element array in signature order, sent by position.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_history", New Object() {company_id, company_key, machine_id})
            ' Returns the history DataSet, or Nothing if the reply slot is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for the history query.
        ''' </summary>
        Public Function Beginfensavo_get_stop_reason_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_stop_reason_history", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the history request and returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_stop_reason_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_stop_reason_historyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based history query for one machine.
        ''' </summary>
        Public Overloads Sub fensavo_get_stop_reason_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazy, once-per-instance delegate setup for the history callback.
            If (Me.fensavo_get_stop_reason_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_historyOperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_historyOperationCompleted
            End If
            ' Sends the three history arguments in the background.
            Me.InvokeAsync("fensavo_get_stop_reason_history", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_stop_reason_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the history query.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stop_reason_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the history outcome to subscribers of the history Completed event.
                RaiseEvent fensavo_get_stop_reason_historyCompleted(Me, New fensavo_get_stop_reason_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extended history operation with the same three-parameter request shape as the plain
        ''' history call, but a distinct operation name and SOAPAction, so the service treats it as
        ''' a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_extended_stop_reason_history", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_extended_stop_reason_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Identical arguments to the plain history call; only the operation name selects the
            ' different server operation.
            Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for extended history.
        ''' </summary>
        Public Function Beginfensavo_get_extended_stop_reason_history(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_extended_stop_reason_history", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the extended history request.
        ''' </summary>
        Public Function Endfensavo_get_extended_stop_reason_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_extended_stop_reason_historyAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based extended history query.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Caches the extended history callback on first use.
            If (Me.fensavo_get_extended_stop_reason_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_extended_stop_reason_historyOperationCompleted = AddressOf Me.Onfensavo_get_extended_stop_reason_historyOperationCompleted
            End If
            ' Background request with the three extended history arguments.
            Me.InvokeAsync("fensavo_get_extended_stop_reason_history", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_extended_stop_reason_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for extended history.
        ''' </summary>
        Private Sub Onfensavo_get_extended_stop_reason_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_extended_stop_reason_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the extended history Completed event.
                RaiseEvent fensavo_get_extended_stop_reason_historyCompleted(Me, New fensavo_get_extended_stop_reason_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-parameter extended history operation; the suffix in its name and action
        ''' string must match the service's exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_extended_stop_reason_history_3_"& _ 
            "0_N", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_extended_stop_reason_history_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The name string carries the same suffix as the method, which keeps the metadata
            ' lookup working.
            Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history_3_0_N", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for this suffixed history operation.
        ''' </summary>
        Public Function Beginfensavo_get_extended_stop_reason_history_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_extended_stop_reason_history_3_0_N", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the request begun by the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_get_extended_stop_reason_history_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_extended_stop_reason_history_3_0_NAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the suffixed history query.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Each suffixed operation has its own cached delegate, so completions never cross
            ' between operations.
            If (Me.fensavo_get_extended_stop_reason_history_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_extended_stop_reason_history_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_extended_stop_reason_history_3_0_NOperationCompleted
            End If
            ' Starts the background request with the three machine arguments.
            Me.InvokeAsync("fensavo_get_extended_stop_reason_history_3_0_N", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_extended_stop_reason_history_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the suffixed history query.
        ''' </summary>
        Private Sub Onfensavo_get_extended_stop_reason_history_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_extended_stop_reason_history_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the suffixed history Completed event with the forwarded outcome.
                RaiseEvent fensavo_get_extended_stop_reason_history_3_0_NCompleted(Me, New fensavo_get_extended_stop_reason_history_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third suffixed extended history operation, with the same three-parameter request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_extended_stop_reason_history_3_"& _ 
            "0_S", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_extended_stop_reason_history_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Blocking request; the suffix in the string selects the server operation.
            Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history_3_0_S", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' APM start for this history operation.
        ''' </summary>
        Public Function Beginfensavo_get_extended_stop_reason_history_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_extended_stop_reason_history_3_0_S", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet from the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_get_extended_stop_reason_history_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_extended_stop_reason_history_3_0_SAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start; the result arrives through this operation's own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_extended_stop_reason_history_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Creates the completion delegate once and reuses it for later calls.
            If (Me.fensavo_get_extended_stop_reason_history_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_extended_stop_reason_history_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_extended_stop_reason_history_3_0_SOperationCompleted
            End If
            ' Sends the request in the background; the cached delegate runs its completion handler
            ' when the reply arrives.
            Me.InvokeAsync("fensavo_get_extended_stop_reason_history_3_0_S", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_extended_stop_reason_history_3_0_SOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
