' Wraps a group of remote SOAP operations as client methods on a web service proxy. Each operation
' sends a company id and key, plus an RFID value for the two palette lookups, and returns either a
' DataSet or, for the margin-interval update, a single string. Every operation can be called three
' ways: blocking through Invoke, as a Begin/End pair through BeginInvoke and EndInvoke, or through
' Async overloads that use InvokeAsync and report back through an event. The event route keeps
' state per operation: a completion delegate cached in a field on first use, and a private handler
' that turns the library's InvokeCompletedEventArgs into a typed event. All routes depend on the
' operation name string matching an attributed method of this class, and on each argument array
' following that method's parameter order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_palettesAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal userState As Object)
        ' The completion delegate is created on the first async call for this proxy instance and
        ' then kept, so later calls skip straight to InvokeAsync and reuse it instead of
        ' allocating a new delegate each time.
        If (Me.fensavo_ex_palettesOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so the completion comes back to the
            ' same proxy object whose event the caller subscribed to.
            Me.fensavo_ex_palettesOperationCompleted = AddressOf Me.Onfensavo_ex_palettesOperationCompleted
        End If
        ' The name string must equal the attributed method's name on this class, since the library
        ' looks up the SOAP action and parameter metadata by that name. InvokeAsync returns at
        ' once. The cached delegate runs later on the synchronization context captured at this
        ' call, and userState is handed back to it untouched.
        Me.InvokeAsync("fensavo_ex_palettes", New Object() {company_id, company_key, RFID}, Me.fensavo_ex_palettesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion handler shared by all asynchronous calls of fensavo_ex_palettes. It
    ''' turns the library's InvokeCompletedEventArgs into the typed event arguments for this
    ''' operation.
    ''' </summary>
    Private Sub Onfensavo_ex_palettesOperationCompleted(ByVal arg As Object)
        ' VB evaluates Is before Not, so this tests that the event's backing field is not Nothing.
        ' With no subscriber the handler returns without building an args object, and the outcome
        ' of the call, including any error, is simply dropped.
        If (Not (Me.fensavo_ex_palettesCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes its completion delegate an
            ' InvokeCompletedEventArgs. Calling this handler with any other object would throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on exactly as the library
            ' produced them. A subscriber can therefore tell a failure or a cancellation from a
            ' success, and can match overlapping completions to their calls through UserState.
            RaiseEvent fensavo_ex_palettesCompleted(Me, New fensavo_ex_palettesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_palettes2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_palettes2(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response has been read. A SOAP fault from the
        ' server surfaces here as a SoapException. The returned array holds the deserialized
        ' return value first.
        Dim results() As Object = Me.Invoke("fensavo_ex_palettes2", New Object() {company_id, company_key, RFID})
        ' CType yields Nothing when the response carries no DataSet, and throws
        ' InvalidCastException if index 0 holds any other type.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_ex_palettes2(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the same three values and returns at once. The IAsyncResult it returns
        ' must later be passed to the matching End method, and the callback, if one is given, runs
        ' once the response is in.
        Return Me.BeginInvoke("fensavo_ex_palettes2", New Object() {company_id, company_key, RFID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_ex_palettes2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the request is still running and rethrows any error from it. On this
        ' route, failures therefore show up here, not in the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is taken from index 0, unwrapped the same way as in the blocking method.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_palettes2Async(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String)
        ' Passing Nothing as userState means completions started through this overload carry no
        ' tag for telling overlapping calls apart.
        Me.fensavo_ex_palettes2Async(company_id, company_key, RFID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_palettes2Async(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal userState As Object)
        ' This is cached in a field separate from the one used for fensavo_ex_palettes, so
        ' completions of the two operations never reach each other's event.
        If (Me.fensavo_ex_palettes2OperationCompleted Is Nothing) Then
            Me.fensavo_ex_palettes2OperationCompleted = AddressOf Me.Onfensavo_ex_palettes2OperationCompleted
        End If
        ' fensavo_ex_palettes2 takes the same three arguments as fensavo_ex_palettes but calls a
        ' separate service operation with its own SOAPAction.
        Me.InvokeAsync("fensavo_ex_palettes2", New Object() {company_id, company_key, RFID}, Me.fensavo_ex_palettes2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the library when the second palettes call finishes. Apart from the event it checks
    ''' and raises and the typed args it builds, it matches the first palettes handler line for
    ''' line.
    ''' </summary>
    Private Sub Onfensavo_ex_palettes2OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_ex_palettes2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object is built only after the subscriber check passes, so a call that
            ' nobody listens to allocates nothing here.
            RaiseEvent fensavo_ex_palettes2Completed(Me, New fensavo_ex_palettes2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_palette_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_palette_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The list operation sends only the company id and key, so the array has two elements. The
        ' Begin and Async methods below build their own arrays, so any change to the parameters
        ' must be made in all three places.
        Dim results() As Object = Me.Invoke("fensavo_ex_palette_list", New Object() {company_id, company_key})
        ' A missing DataSet in the response comes back as Nothing, not as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_ex_palette_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This copy of the two-element array must stay in step with the blocking method's array.
        Return Me.BeginInvoke("fensavo_ex_palette_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_ex_palette_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the caller gets here before the list response has arrived, this line blocks until it
        ' has.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_palette_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Convenience overload that forwards with Nothing for userState, so the call cannot later
        ' be picked out by its state object.
        Me.fensavo_ex_palette_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_palette_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The list operation has its own delegate field, so the first async list call creates it
        ' even if other operations already created theirs.
        If (Me.fensavo_ex_palette_listOperationCompleted Is Nothing) Then
            Me.fensavo_ex_palette_listOperationCompleted = AddressOf Me.Onfensavo_ex_palette_listOperationCompleted
        End If
        ' This completion is raised only through fensavo_ex_palette_listCompleted. A subscriber to
        ' a different operation's event does not see it.
        Me.InvokeAsync("fensavo_ex_palette_list", New Object() {company_id, company_key}, Me.fensavo_ex_palette_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library calls this, callers do not. It returns early when no handler is attached to the
    ''' list event.
    ''' </summary>
    Private Sub Onfensavo_ex_palette_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_ex_palette_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_ex_palette_listCompleted(Me, New fensavo_ex_palette_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_planned_material_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_planned_material_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The planned-material list has the same shape as the palette list: two strings go in and
        ' one DataSet comes out, found at index 0 of the results.
        Dim results() As Object = Me.Invoke("fensavo_ex_planned_material_list", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_ex_planned_material_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array here has to match the blocking method's order, company id first and then key.
        Return Me.BeginInvoke("fensavo_ex_planned_material_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_ex_planned_material_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Any error from the request is rethrown from EndInvoke, so a caller using the Begin/End
        ' route should expect exceptions here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_planned_material_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.fensavo_ex_planned_material_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_ex_planned_material_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Created once and then reused by every later async planned-material call on this proxy.
        If (Me.fensavo_ex_planned_material_listOperationCompleted Is Nothing) Then
            Me.fensavo_ex_planned_material_listOperationCompleted = AddressOf Me.Onfensavo_ex_planned_material_listOperationCompleted
        End If
        ' The name string ties this request to the attributed method above, which supplies the
        ' SOAP action and the namespaces used on the wire.
        Me.InvokeAsync("fensavo_ex_planned_material_list", New Object() {company_id, company_key}, Me.fensavo_ex_planned_material_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion into the typed args for the planned-material event and raises it
    ''' only when a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_ex_planned_material_listOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_ex_planned_material_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded, so the subscriber, not this handler, decides what
            ' a failed or cancelled call means.
            RaiseEvent fensavo_ex_planned_material_listCompleted(Me, New fensavo_ex_planned_material_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_palette_types", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_palette_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' fensavo_get_palette_types and fensavo_get_palette_types_2_5 are separate service
        ' operations with separate completion events. A handler attached to one never sees the
        ' results of the other.
        Dim results() As Object = Me.Invoke("fensavo_get_palette_types", New Object() {company_id, company_key})
        ' The DataSet comes back as the first element. A null response element yields Nothing, and
        ' a different type throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_palette_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the palette-types request without blocking. Its result must be collected by
        ' passing the IAsyncResult to the matching End method below.
        Return Me.BeginInvoke("fensavo_get_palette_types", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_palette_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the palette-types response has arrived if it has not already, and rethrows
        ' any failure from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_typesAsync(ByVal company_id As String, ByVal company_key As String)
        ' With userState set to Nothing, overlapping palette-types calls made through this
        ' overload look the same to the completion handler.
        Me.fensavo_get_palette_typesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate cached for palette types is not shared with the _2_5 method, which keeps
        ' its own field.
        If (Me.fensavo_get_palette_typesOperationCompleted Is Nothing) Then
            Me.fensavo_get_palette_typesOperationCompleted = AddressOf Me.Onfensavo_get_palette_typesOperationCompleted
        End If
        ' The two-element array follows the parameter order of the attributed method: company id,
        ' then key.
        Me.InvokeAsync("fensavo_get_palette_types", New Object() {company_id, company_key}, Me.fensavo_get_palette_typesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the palette-types event only. Subscribers to the _2_5 event are not notified from
    ''' here.
    ''' </summary>
    Private Sub Onfensavo_get_palette_typesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_palette_typesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed through, so a subscriber can match this completion to the call
            ' that started it.
            RaiseEvent fensavo_get_palette_typesCompleted(Me, New fensavo_get_palette_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_palette_store_locations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_palette_store_locations(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' fensavo_get_palette_store_locations and fensavo_get_palette_store_locations_2_5 are
        ' likewise distinct operations, and each keeps its own cached completion delegate.
        Dim results() As Object = Me.Invoke("fensavo_get_palette_store_locations", New Object() {company_id, company_key})
        ' The store-locations result is unwrapped from index 0 in the same way as the other
        ' DataSet operations.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_palette_store_locations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns at once. A callback of Nothing is allowed, in which case
        ' the caller must collect the result through the End method alone.
        Return Me.BeginInvoke("fensavo_get_palette_store_locations", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_palette_store_locations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing if the response contained no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_store_locationsAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.fensavo_get_palette_store_locationsAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_store_locationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_palette_store_locationsOperationCompleted Is Nothing) Then
            ' Set on the first async store-locations call and kept for the life of the proxy
            ' instance.
            Me.fensavo_get_palette_store_locationsOperationCompleted = AddressOf Me.Onfensavo_get_palette_store_locationsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_palette_store_locations", New Object() {company_id, company_key}, Me.fensavo_get_palette_store_locationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Checks the store-locations event and wraps the library's args only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_palette_store_locationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_palette_store_locationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_palette_store_locationsCompleted(Me, New fensavo_get_palette_store_locationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_palette_types_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_palette_types_2_5(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Built the same way as the plain palette-types call. Only the operation name and SOAP
        ' action differ, so the two cannot be swapped without calling a different server
        ' operation.
        Dim results() As Object = Me.Invoke("fensavo_get_palette_types_2_5", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_palette_types_2_5(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The arguments and order are the same as in the blocking _2_5 method. Keep both arrays in
        ' step.
        Return Me.BeginInvoke("fensavo_get_palette_types_2_5", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_palette_types_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A failure on the Begin/End route is rethrown by EndInvoke on the line above, before this
        ' cast runs.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_types_2_5Async(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.fensavo_get_palette_types_2_5Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_types_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_palette_types_2_5OperationCompleted Is Nothing) Then
            ' This field belongs to the _2_5 palette-types operation only.
            Me.fensavo_get_palette_types_2_5OperationCompleted = AddressOf Me.Onfensavo_get_palette_types_2_5OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_palette_types_2_5", New Object() {company_id, company_key}, Me.fensavo_get_palette_types_2_5OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_palette_types_2_5OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_palette_types_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the _2_5 event with the library's results, error, cancel flag and userState
            ' unchanged.
            RaiseEvent fensavo_get_palette_types_2_5Completed(Me, New fensavo_get_palette_types_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_palette_store_locations_2_5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_palette_store_locations_2_5(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The _2_5 store-locations call takes the same two strings as the plain store-locations
        ' call and also returns a DataSet at index 0.
        Dim results() As Object = Me.Invoke("fensavo_get_palette_store_locations_2_5", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_palette_store_locations_2_5(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds a separate copy of the argument array that must match the blocking method's
        ' array.
        Return Me.BeginInvoke("fensavo_get_palette_store_locations_2_5", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_palette_store_locations_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first result to DataSet. A null element gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_store_locations_2_5Async(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.fensavo_get_palette_store_locations_2_5Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_palette_store_locations_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_palette_store_locations_2_5OperationCompleted Is Nothing) Then
            ' Cached on first use, like every other completion delegate in this class.
            Me.fensavo_get_palette_store_locations_2_5OperationCompleted = AddressOf Me.Onfensavo_get_palette_store_locations_2_5OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_palette_store_locations_2_5", New Object() {company_id, company_key}, Me.fensavo_get_palette_store_locations_2_5OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_palette_store_locations_2_5OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_palette_store_locations_2_5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only reached when the _2_5 store-locations event has at least one handler.
            RaiseEvent fensavo_get_palette_store_locations_2_5Completed(Me, New fensavo_get_palette_store_locations_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_data_test", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_monitor_data_test(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The monitor-data call follows the same two-string, one-DataSet pattern, and blocks the
        ' caller until the response arrives.
        Dim results() As Object = Me.Invoke("fensavo_get_monitor_data_test", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_monitor_data_test(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. Pass the IAsyncResult to the matching End method to get the DataSet or
        ' the error.
        Return Me.BeginInvoke("fensavo_get_monitor_data_test", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_monitor_data_test(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet sits at index 0, as for the other reads.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_monitor_data_testAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload with userState, passing Nothing.
        Me.fensavo_get_monitor_data_testAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_monitor_data_testAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_monitor_data_testOperationCompleted Is Nothing) Then
            ' The delegate is created only the first time and reused for every later monitor-data
            ' call on this proxy.
            Me.fensavo_get_monitor_data_testOperationCompleted = AddressOf Me.Onfensavo_get_monitor_data_testOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_monitor_data_test", New Object() {company_id, company_key}, Me.fensavo_get_monitor_data_testOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_monitor_data_testOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_monitor_data_testCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the library's outcome as-is to the monitor-data event's subscribers.
            RaiseEvent fensavo_get_monitor_data_testCompleted(Me, New fensavo_get_monitor_data_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_Margin_Intervals_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_Margin_Intervals_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal LateDefinition1 As Integer, ByVal LateDefinition2 As Integer, ByVal LateDefinition3 As Integer, ByVal LateColor1 As String, ByVal LateColor2 As String, ByVal LateColor3 As String, ByVal EarlyDefinition1 As Integer, ByVal EarlyDefinition2 As Integer, ByVal EarlyDefinition3 As Integer, ByVal EarlyColor1 As String, ByVal EarlyColor2 As String, ByVal EarlyColor3 As String, ByVal LateOpDefinition1 As Integer, ByVal LateOpDefinition2 As Integer, ByVal LateOpDefinition3 As Integer, ByVal EarlyOpDefinition1 As Integer, ByVal EarlyOpDefinition2 As Integer, ByVal EarlyOpDefinition3 As Integer, ByVal EarlyOpColor1 As String, ByVal EarlyOpColor2 As String, ByVal EarlyOpColor3 As String, ByVal LateOpColor1 As String, ByVal LateOpColor2 As String, ByVal LateOpColor3 As String, ByVal strShowNWH As String) As String
        ' The 27 values must follow this method's parameter order, because each array slot is
        ' serialized under the parameter name at the same position. The op definitions run Late
        ' before Early, but the op colors run Early before Late, so reordering either group here
        ' would send values under the wrong element names.
        Dim results() As Object = Me.Invoke("fensavo_update_Margin_Intervals_Monitor", New Object() {company_id, company_key, LateDefinition1, LateDefinition2, LateDefinition3, LateColor1, LateColor2, LateColor3, EarlyDefinition1, EarlyDefinition2, EarlyDefinition3, EarlyColor1, EarlyColor2, EarlyColor3, LateOpDefinition1, LateOpDefinition2, LateOpDefinition3, EarlyOpDefinition1, EarlyOpDefinition2, EarlyOpDefinition3, EarlyOpColor1, EarlyOpColor2, EarlyOpColor3, LateOpColor1, LateOpColor2, LateOpColor3, strShowNWH})
        ' Unlike the read operations, the update returns one string. A response with no value
        ' gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_Margin_Intervals_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal LateDefinition1 As Integer, ByVal LateDefinition2 As Integer, ByVal LateDefinition3 As Integer, ByVal LateColor1 As String, ByVal LateColor2 As String, ByVal LateColor3 As String, ByVal EarlyDefinition1 As Integer, ByVal EarlyDefinition2 As Integer, ByVal EarlyDefinition3 As Integer, ByVal EarlyColor1 As String, ByVal EarlyColor2 As String, ByVal EarlyColor3 As String, ByVal LateOpDefinition1 As Integer, ByVal LateOpDefinition2 As Integer, ByVal LateOpDefinition3 As Integer, ByVal EarlyOpDefinition1 As Integer, ByVal EarlyOpDefinition2 As Integer, ByVal EarlyOpDefinition3 As Integer, ByVal EarlyOpColor1 As String, ByVal EarlyOpColor2 As String, ByVal EarlyOpColor3 As String, ByVal LateOpColor1 As String, ByVal LateOpColor2 As String, ByVal LateOpColor3 As String, ByVal strShowNWH As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A separate copy of the 27-value array, followed by callback and asyncState. A change to
        ' the parameter list must be repeated here, in the blocking method and in the Async
        ' overload.
        Return Me.BeginInvoke("fensavo_update_Margin_Intervals_Monitor", New Object() {company_id, company_key, LateDefinition1, LateDefinition2, LateDefinition3, LateColor1, LateColor2, LateColor3, EarlyDefinition1, EarlyDefinition2, EarlyDefinition3, EarlyColor1, EarlyColor2, EarlyColor3, LateOpDefinition1, LateOpDefinition2, LateOpDefinition3, EarlyOpDefinition1, EarlyOpDefinition2, EarlyOpDefinition3, EarlyOpColor1, EarlyOpColor2, EarlyOpColor3, LateOpColor1, LateOpColor2, LateOpColor3, strShowNWH}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_Margin_Intervals_Monitor(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast is to String, not DataSet, matching the return type of the blocking update
        ' method.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_Margin_Intervals_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal LateDefinition1 As Integer, ByVal LateDefinition2 As Integer, ByVal LateDefinition3 As Integer, ByVal LateColor1 As String, ByVal LateColor2 As String, ByVal LateColor3 As String, ByVal EarlyDefinition1 As Integer, ByVal EarlyDefinition2 As Integer, ByVal EarlyDefinition3 As Integer, ByVal EarlyColor1 As String, ByVal EarlyColor2 As String, ByVal EarlyColor3 As String, ByVal LateOpDefinition1 As Integer, ByVal LateOpDefinition2 As Integer, ByVal LateOpDefinition3 As Integer, ByVal EarlyOpDefinition1 As Integer, ByVal EarlyOpDefinition2 As Integer, ByVal EarlyOpDefinition3 As Integer, ByVal EarlyOpColor1 As String, ByVal EarlyOpColor2 As String, ByVal EarlyOpColor3 As String, ByVal LateOpColor1 As String, ByVal LateOpColor2 As String, ByVal LateOpColor3 As String, ByVal strShowNWH As String)
        ' Passes all 27 values through unchanged and adds Nothing as userState.
        Me.fensavo_update_Margin_Intervals_MonitorAsync(company_id, company_key, LateDefinition1, LateDefinition2, LateDefinition3, LateColor1, LateColor2, LateColor3, EarlyDefinition1, EarlyDefinition2, EarlyDefinition3, EarlyColor1, EarlyColor2, EarlyColor3, LateOpDefinition1, LateOpDefinition2, LateOpDefinition3, EarlyOpDefinition1, EarlyOpDefinition2, EarlyOpDefinition3, EarlyOpColor1, EarlyOpColor2, EarlyOpColor3, LateOpColor1, LateOpColor2, LateOpColor3, strShowNWH, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_Margin_Intervals_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal LateDefinition1 As Integer, ByVal LateDefinition2 As Integer, ByVal LateDefinition3 As Integer, ByVal LateColor1 As String, ByVal LateColor2 As String, ByVal LateColor3 As String, ByVal EarlyDefinition1 As Integer, ByVal EarlyDefinition2 As Integer, ByVal EarlyDefinition3 As Integer, ByVal EarlyColor1 As String, ByVal EarlyColor2 As String, ByVal EarlyColor3 As String, ByVal LateOpDefinition1 As Integer, ByVal LateOpDefinition2 As Integer, ByVal LateOpDefinition3 As Integer, ByVal EarlyOpDefinition1 As Integer, ByVal EarlyOpDefinition2 As Integer, ByVal EarlyOpDefinition3 As Integer, ByVal EarlyOpColor1 As String, ByVal EarlyOpColor2 As String, ByVal EarlyOpColor3 As String, ByVal LateOpColor1 As String, ByVal LateOpColor2 As String, ByVal LateOpColor3 As String, ByVal strShowNWH As String, ByVal userState As Object)
        ' This completion delegate is cached in the same way as the others. Overlapping update
        ' calls all raise the one fensavo_update_Margin_Intervals_MonitorCompleted event.
        If (Me.fensavo_update_Margin_Intervals_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_update_Margin_Intervals_MonitorOperationCompleted = AddressOf Me.Onfensavo_update_Margin_Intervals_MonitorOperationCompleted
        End If
        ' Each Integer is boxed into its own array slot. For example, LateDefinition1 lands at
        ' index 2, right after the company id and key, EarlyOpColor1 at index 20 and strShowNWH
        ' last at index 26.
        Me.InvokeAsync("fensavo_update_Margin_Intervals_Monitor", New Object() {company_id, company_key, LateDefinition1, LateDefinition2, LateDefinition3, LateColor1, LateColor2, LateColor3, EarlyDefinition1, EarlyDefinition2, EarlyDefinition3, EarlyColor1, EarlyColor2, EarlyColor3, LateOpDefinition1, LateOpDefinition2, LateOpDefinition3, EarlyOpDefinition1, EarlyOpDefinition2, EarlyOpDefinition3, EarlyOpColor1, EarlyOpColor2, EarlyOpColor3, LateOpColor1, LateOpColor2, LateOpColor3, strShowNWH}, Me.fensavo_update_Margin_Intervals_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_Margin_Intervals_MonitorOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_Margin_Intervals_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw results array, so the returned string is still at index
            ' 0 when the subscriber receives it.
            RaiseEvent fensavo_update_Margin_Intervals_MonitorCompleted(Me, New fensavo_update_Margin_Intervals_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_Margin_Intervals_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_Margin_Intervals_Monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The margin-interval read takes only the company id and key, and returns a DataSet at
        ' index 0.
        Dim results() As Object = Me.Invoke("fensavo_get_Margin_Intervals_Monitor", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_Margin_Intervals_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the read without blocking. The IAsyncResult must go to the End method below to
        ' get the DataSet.
        Return Me.BeginInvoke("fensavo_get_Margin_Intervals_Monitor", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_Margin_Intervals_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until the read has finished and rethrows any failure from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing if the response carried no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_Margin_Intervals_MonitorAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the overload that takes userState, passing Nothing, so this call carries no
        ' state object.
        Me.fensavo_get_Margin_Intervals_MonitorAsync(company_id, company_key, Nothing)
    End Sub
End Class
