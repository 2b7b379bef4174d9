' Client-side proxy calls for a SOAP administration web service: changing a company id, listing,
' creating, updating and deleting code layouts, reading a day-type schedule, listing and editing
' default part settings, and saving a pivot graph overview. Every operation comes in three calling
' styles, and all of them go through the SoapHttpClientProtocol base class: a blocking call
' through Invoke, a Begin/End pair over IAsyncResult, and an event-based Async call whose
' completion is raised as a Completed event. Each style names the operation by a string that must
' match the attributed synchronous method, and it packs the arguments in that method's parameter
' order. The event style keeps one completion delegate per operation in a field, created on first
' use and then reused. A private handler turns the base class's completion data into typed event
' arguments.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_perform_company_id_change", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_perform_company_id_change(ByVal company_id As String, ByVal company_key As String, ByVal oldCompany_id As String, ByVal new_company_ID As String, ByVal signature As String) As Boolean
            ' Invoke finds the operation's SOAP metadata by this name string, so the string has to
            ' equal the name of this attributed method. The five values become the wrapped
            ' request's child elements in array order, so that order has to follow the parameter
            ' list. The call blocks until the reply arrives, and a SOAP fault from the server
            ' surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("fensavo_perform_company_id_change", New Object() {company_id, company_key, oldCompany_id, new_company_ID, signature})
            ' Index 0 of results carries the return value, followed by any out parameters, and
            ' this operation has none. With CType, an element of Nothing would convert to False
            ' instead of throwing, so a False result alone does not prove that the server answered
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_perform_company_id_change(ByVal company_id As String, ByVal company_key As String, ByVal oldCompany_id As String, ByVal new_company_ID As String, ByVal signature As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without waiting and returns the IAsyncResult at once. The
            ' callback runs when the reply is in, and asyncState comes back through
            ' IAsyncResult.AsyncState. The result, or any error, can only be obtained by passing
            ' the returned IAsyncResult to Endfensavo_perform_company_id_change.
            Return Me.BeginInvoke("fensavo_perform_company_id_change", New Object() {company_id, company_key, oldCompany_id, new_company_ID, signature}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_perform_company_id_change(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the request is still running and rethrows any transport or SOAP
            ' error from it, so the failure of a Begin call surfaces at this point as an
            ' exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking call, so both styles give the same Boolean
            ' for the same reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_perform_company_id_changeAsync(ByVal company_id As String, ByVal company_key As String, ByVal oldCompany_id As String, ByVal new_company_ID As String, ByVal signature As String)
            ' Passes Nothing as the user state. A caller that runs several of these calls at once,
            ' or wants to stop one with CancelAsync, needs the overload below with a distinct
            ' state object for each call.
            Me.fensavo_perform_company_id_changeAsync(company_id, company_key, oldCompany_id, new_company_ID, signature, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_perform_company_id_changeAsync(ByVal company_id As String, ByVal company_key As String, ByVal oldCompany_id As String, ByVal new_company_ID As String, ByVal signature As String, ByVal userState As Object)
            ' The completion delegate is built on the first Async call and kept in a field, so
            ' each later call reuses it instead of creating a new delegate.
            If (Me.fensavo_perform_company_id_changeOperationCompleted Is Nothing) Then
                Me.fensavo_perform_company_id_changeOperationCompleted = AddressOf Me.Onfensavo_perform_company_id_changeOperationCompleted
            End If
            ' InvokeAsync returns straight away. When the reply arrives, the stored delegate is
            ' posted through the synchronization context captured during this call, so in a
            ' Windows Forms or WPF app the Completed event is raised on the calling UI thread.
            ' userState travels with the call to the event args and is the key that CancelAsync
            ' matches on.
            Me.InvokeAsync("fensavo_perform_company_id_change", New Object() {company_id, company_key, oldCompany_id, new_company_ID, signature}, Me.fensavo_perform_company_id_changeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because it serves as a SendOrPostCallback; the base class passes an
        ''' InvokeCompletedEventArgs in this argument.
        ''' </summary>
        Private Sub Onfensavo_perform_company_id_changeOperationCompleted(ByVal arg As Object)
            ' The event's backing field stays Nothing while no handler is attached. In that case
            ' nothing is raised, and the result and any error of this call are dropped without
            ' notice.
            If (Not (Me.fensavo_perform_company_id_changeCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only carries Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args get the raw Results array together with Error, Cancelled and
                ' UserState, so a handler can check for failure or cancellation before it looks at
                ' the returned value.
                RaiseEvent fensavo_perform_company_id_changeCompleted(Me, New fensavo_perform_company_id_changeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_code_layouts", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_code_layouts(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the company id and key are sent, and the reply body is deserialized from its
            ' XML form back into a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_code_layouts", New Object() {company_id, company_key})
            ' CType leaves a Nothing element as Nothing rather than producing an empty DataSet, so
            ' callers must test for Nothing before reading Tables. An element of any other type
            ' would raise InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_code_layouts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same two arguments as the blocking call, and callback and asyncState pass
            ' through to BeginInvoke unchanged.
            Return Me.BeginInvoke("fensavo_get_code_layouts", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_code_layouts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult returned by Beginfensavo_get_code_layouts. This call
            ' waits for completion and rethrows the exception of a failed call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet exactly as the blocking path does, including Nothing when the
            ' reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_code_layoutsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Short form with Nothing as the user state, which suits a single outstanding request.
            Me.fensavo_get_code_layoutsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_code_layoutsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates, on first use, the one delegate that all event-based code layout reads
            ' share.
            If (Me.fensavo_get_code_layoutsOperationCompleted Is Nothing) Then
                Me.fensavo_get_code_layoutsOperationCompleted = AddressOf Me.Onfensavo_get_code_layoutsOperationCompleted
            End If
            ' The two-element array matches the signature of fensavo_get_code_layouts. The
            ' delegate is invoked later with the completion data and userState.
            Me.InvokeAsync("fensavo_get_code_layouts", New Object() {company_id, company_key}, Me.fensavo_get_code_layoutsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs in the context captured by InvokeAsync and forwards the outcome of a code layout
        ''' read to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_code_layoutsOperationCompleted(ByVal arg As Object)
            ' Skips building the args and raising the event when nobody listens to
            ' fensavo_get_code_layoutsCompleted.
            If (Not (Me.fensavo_get_code_layoutsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of the Results array holds the DataSet. When Error is set or Cancelled
                ' is True, that array should not be relied on.
                RaiseEvent fensavo_get_code_layoutsCompleted(Me, New fensavo_get_code_layoutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_create_code_layout", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_code_layout(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal layout As String) As Boolean
            ' Four strings go out in the order company id, key, code, layout. Swapping code and
            ' layout would still compile and send, because both are String, so this order must
            ' stay aligned with the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_create_code_layout", New Object() {company_id, company_key, code, layout})
            ' A True or False reply is returned as it came; only a Nothing element is turned into
            ' False by the conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_code_layout(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal layout As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same four strings plus the callback pair; the Boolean outcome is read with
            ' Endfensavo_create_code_layout.
            Return Me.BeginInvoke("fensavo_create_code_layout", New Object() {company_id, company_key, code, layout}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_code_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the create request finishes; errors raised by the service surface as
            ' exceptions from this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first result the same way as the blocking create call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_code_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal layout As String)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.fensavo_create_code_layoutAsync(company_id, company_key, code, layout, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_code_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal layout As String, ByVal userState As Object)
            ' The first event-based create call sets up the completion delegate; later calls find
            ' it already set and skip this step.
            If (Me.fensavo_create_code_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_create_code_layoutOperationCompleted = AddressOf Me.Onfensavo_create_code_layoutOperationCompleted
            End If
            ' Starts the create request in the background and returns before the service has
            ' answered.
            Me.InvokeAsync("fensavo_create_code_layout", New Object() {company_id, company_key, code, layout}, Me.fensavo_create_code_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class completion callback to the typed create event.
        ''' </summary>
        Private Sub Onfensavo_create_code_layoutOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the outcome of the create request is not reported anywhere.
            If (Not (Me.fensavo_create_code_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to the Async call comes back here, which lets a handler
                ' match the reply to its request.
                RaiseEvent fensavo_create_code_layoutCompleted(Me, New fensavo_create_code_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_code_layouts", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_code_layouts(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal layout As String) As Boolean
            ' record_no is an Integer boxed into the Object array at index 2. For record_no = 7,
            ' code "A" and layout "B", the array is {company_id, company_key, 7, "A", "B"}, and
            ' the 7 is sent as the third element of the request.
            Dim results() As Object = Me.Invoke("fensavo_update_code_layouts", New Object() {company_id, company_key, record_no, code, layout})
            ' Returns the service's Boolean answer for the update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_code_layouts(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal layout As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Boxes record_no the same way as the blocking call. The array layout must stay
            ' identical across the three styles, because all of them name the same operation and
            ' are matched against one parameter list.
            Return Me.BeginInvoke("fensavo_update_code_layouts", New Object() {company_id, company_key, record_no, code, layout}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_code_layouts(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Collects the reply of a Beginfensavo_update_code_layouts call, waiting if it is
            ' still in progress.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first element to Boolean, as the other update paths do.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_code_layoutsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal layout As String)
            ' Delegates to the full overload with Nothing in place of a user state.
            Me.fensavo_update_code_layoutsAsync(company_id, company_key, record_no, code, layout, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_code_layoutsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal code As String, ByVal layout As String, ByVal userState As Object)
            ' One delegate, created on the first call, serves every event-based update.
            If (Me.fensavo_update_code_layoutsOperationCompleted Is Nothing) Then
                Me.fensavo_update_code_layoutsOperationCompleted = AddressOf Me.Onfensavo_update_code_layoutsOperationCompleted
            End If
            ' The five-element array mirrors the one in the blocking call, with record_no still in
            ' third place.
            Me.InvokeAsync("fensavo_update_code_layouts", New Object() {company_id, company_key, record_no, code, layout}, Me.fensavo_update_code_layoutsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked once for each completed Async update request.
        ''' </summary>
        Private Sub Onfensavo_update_code_layoutsOperationCompleted(ByVal arg As Object)
            ' The event is raised only if some handler is attached to
            ' fensavo_update_code_layoutsCompleted.
            If (Not (Me.fensavo_update_code_layoutsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results and completion status in update-specific args for the handler.
                RaiseEvent fensavo_update_code_layoutsCompleted(Me, New fensavo_update_code_layoutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_code_layout", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_code_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends three values: the company id, the key and the Integer record_no in the last
            ' place.
            Dim results() As Object = Me.Invoke("fensavo_delete_code_layout", New Object() {company_id, company_key, record_no})
            ' Returns the Boolean answer of the delete; a Nothing element yields False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_code_layout(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking delete; the IAsyncResult returned here is needed later by
            ' Endfensavo_delete_code_layout.
            Return Me.BeginInvoke("fensavo_delete_code_layout", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_code_layout(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Ties this call to its Begin request and throws if the delete failed in transport or
            ' on the server.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the Boolean in the same way as the blocking delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_code_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Uses Nothing as the user state for a single fire-and-wait delete.
            Me.fensavo_delete_code_layoutAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_code_layoutAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Creates the delete completion delegate lazily, once per proxy instance.
            If (Me.fensavo_delete_code_layoutOperationCompleted Is Nothing) Then
                Me.fensavo_delete_code_layoutOperationCompleted = AddressOf Me.Onfensavo_delete_code_layoutOperationCompleted
            End If
            ' The three-element array keeps record_no at index 2, the same as in the blocking and
            ' Begin forms.
            Me.InvokeAsync("fensavo_delete_code_layout", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_code_layoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion callback into the delete-specific event.
        ''' </summary>
        Private Sub Onfensavo_delete_code_layoutOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is ignored.
            If (Not (Me.fensavo_delete_code_layoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the Results, the Error, the Cancelled flag and the caller's
                ' state.
                RaiseEvent fensavo_delete_code_layoutCompleted(Me, New fensavo_delete_code_layoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_daytype_schedule_admin", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_daytype_schedule_admin(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the company id and key; the day-type schedule comes back as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_daytype_schedule_admin", New Object() {company_id, company_key})
            ' A Nothing reply stays Nothing, so the caller must check it before using the tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_daytype_schedule_admin(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the schedule read; pass the returned handle to
            ' Endfensavo_get_daytype_schedule_admin.
            Return Me.BeginInvoke("fensavo_get_daytype_schedule_admin", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_daytype_schedule_admin(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the schedule reply, rethrowing any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result to DataSet, matching the blocking read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_daytype_schedule_adminAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as the state object to the full overload.
            Me.fensavo_get_daytype_schedule_adminAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_daytype_schedule_adminAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Builds the completion delegate only on the first event-based schedule read.
            If (Me.fensavo_get_daytype_schedule_adminOperationCompleted Is Nothing) Then
                Me.fensavo_get_daytype_schedule_adminOperationCompleted = AddressOf Me.Onfensavo_get_daytype_schedule_adminOperationCompleted
            End If
            ' Runs the schedule read in the background; completion is posted through the captured
            ' context.
            Me.InvokeAsync("fensavo_get_daytype_schedule_admin", New Object() {company_id, company_key}, Me.fensavo_get_daytype_schedule_adminOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed schedule event once the read has finished.
        ''' </summary>
        Private Sub Onfensavo_get_daytype_schedule_adminOperationCompleted(ByVal arg As Object)
            ' Does nothing further when the event has no subscribers.
            If (Not (Me.fensavo_get_daytype_schedule_adminCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results holds the schedule DataSet when Error is Nothing and
                ' Cancelled is False.
                RaiseEvent fensavo_get_daytype_schedule_adminCompleted(Me, New fensavo_get_daytype_schedule_adminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_available_default_part_settings", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_available_default_part_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Asks for the default part settings marked available for the company and returns them
            ' as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_available_default_part_settings", New Object() {company_id, company_key})
            ' Returns Nothing unchanged, so an absent DataSet reaches the caller as Nothing, not
            ' as an empty set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_available_default_part_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the available-settings read, with the same two arguments.
            Return Me.BeginInvoke("fensavo_get_available_default_part_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_available_default_part_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the available-settings read and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts to DataSet as the blocking form does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_default_part_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as the user state.
            Me.fensavo_get_available_default_part_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_available_default_part_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Reuses one delegate for all event-based reads of available settings.
            If (Me.fensavo_get_available_default_part_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_available_default_part_settingsOperationCompleted = AddressOf Me.Onfensavo_get_available_default_part_settingsOperationCompleted
            End If
            ' Returns immediately; the reply arrives later through the stored delegate.
            Me.InvokeAsync("fensavo_get_available_default_part_settings", New Object() {company_id, company_key}, Me.fensavo_get_available_default_part_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the available-settings event.
        ''' </summary>
        Private Sub Onfensavo_get_available_default_part_settingsOperationCompleted(ByVal arg As Object)
            ' Raises nothing while no handler is attached.
            If (Not (Me.fensavo_get_available_default_part_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from Results, Error, Cancelled and UserState.
                RaiseEvent fensavo_get_available_default_part_settingsCompleted(Me, New fensavo_get_available_default_part_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_selected_default_part_settings", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_selected_default_part_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Fetches the selected default part settings as a DataSet, sending only the company id
            ' and key.
            Dim results() As Object = Me.Invoke("fensavo_get_selected_default_part_settings", New Object() {company_id, company_key})
            ' The cast keeps Nothing as Nothing, as the other DataSet reads do.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_selected_default_part_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the selected-settings read.
            Return Me.BeginInvoke("fensavo_get_selected_default_part_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_selected_default_part_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the selected-settings reply and rethrows errors.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the DataSet from index 0 of the results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_default_part_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Short overload without a user state.
            Me.fensavo_get_selected_default_part_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_selected_default_part_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Sets the completion delegate once and keeps it for later calls.
            If (Me.fensavo_get_selected_default_part_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_selected_default_part_settingsOperationCompleted = AddressOf Me.Onfensavo_get_selected_default_part_settingsOperationCompleted
            End If
            ' Starts the selected-settings read without blocking the caller.
            Me.InvokeAsync("fensavo_get_selected_default_part_settings", New Object() {company_id, company_key}, Me.fensavo_get_selected_default_part_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed selected-settings read to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_selected_default_part_settingsOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing is subscribed.
            If (Not (Me.fensavo_get_selected_default_part_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw Results array along with the error and cancellation
                ' status.
                RaiseEvent fensavo_get_selected_default_part_settingsCompleted(Me, New fensavo_get_selected_default_part_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_add_default_part_setting", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_add_default_part_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As Boolean
            ' record_link is an Integer and is sent third, after the company id and key.
            Dim results() As Object = Me.Invoke("fensavo_add_default_part_setting", New Object() {company_id, company_key, record_link})
            ' Returns the Boolean reply of the add; a Nothing element becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_add_default_part_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the add, with the same three-element argument array.
            Return Me.BeginInvoke("fensavo_add_default_part_setting", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_add_default_part_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Finishes the add, waiting if needed and rethrowing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply to Boolean as the blocking add does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_add_default_part_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            ' Calls the full overload with Nothing as the user state.
            Me.fensavo_add_default_part_settingAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_add_default_part_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' Creates the add completion delegate on first use.
            If (Me.fensavo_add_default_part_settingOperationCompleted Is Nothing) Then
                Me.fensavo_add_default_part_settingOperationCompleted = AddressOf Me.Onfensavo_add_default_part_settingOperationCompleted
            End If
            ' Keeps record_link at index 2, the same position as in the other two styles.
            Me.InvokeAsync("fensavo_add_default_part_setting", New Object() {company_id, company_key, record_link}, Me.fensavo_add_default_part_settingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the completion of an event-based add to its typed event.
        ''' </summary>
        Private Sub Onfensavo_add_default_part_settingOperationCompleted(ByVal arg As Object)
            ' Without a handler, the add's outcome is discarded.
            If (Not (Me.fensavo_add_default_part_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the caller's userState back so that concurrent adds can be told apart.
                RaiseEvent fensavo_add_default_part_settingCompleted(Me, New fensavo_add_default_part_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_default_part_setting", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_default_part_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Sends the Integer record_no third; the call blocks until the delete of the setting
            ' is answered.
            Dim results() As Object = Me.Invoke("fensavo_delete_default_part_setting", New Object() {company_id, company_key, record_no})
            ' The Boolean reply of the delete, with Nothing read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_default_part_setting(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the setting delete.
            Return Me.BeginInvoke("fensavo_delete_default_part_setting", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_default_part_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the setting delete and surfaces its errors as exceptions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts index 0 to Boolean, as the blocking form does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_default_part_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Passes Nothing as the state to the full overload.
            Me.fensavo_delete_default_part_settingAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_default_part_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' One delegate, created lazily, is shared by all event-based setting deletes.
            If (Me.fensavo_delete_default_part_settingOperationCompleted Is Nothing) Then
                Me.fensavo_delete_default_part_settingOperationCompleted = AddressOf Me.Onfensavo_delete_default_part_settingOperationCompleted
            End If
            ' Starts the setting delete asynchronously with record_no at index 2.
            Me.InvokeAsync("fensavo_delete_default_part_setting", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_default_part_settingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event once a setting delete has finished.
        ''' </summary>
        Private Sub Onfensavo_delete_default_part_settingOperationCompleted(ByVal arg As Object)
            ' Not raised when there are no subscribers.
            If (Not (Me.fensavo_delete_default_part_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the Results, the Error, the Cancelled flag and the UserState of
                ' the finished delete.
                RaiseEvent fensavo_delete_default_part_settingCompleted(Me, New fensavo_delete_default_part_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_save_pivot_pivot_graph_overview", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer) As Boolean
            ' Sends eight values in parameter-list order: index 3 is sql_query_id, 4 is name, 5 is
            ' update_frequency, 6 is sql_query_id2 and 7 is query1_show_percantage. Four of them
            ' are Integers, so a misplaced value would still be sent but would land in the wrong
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_save_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage})
            ' The Boolean reply of the save; a Nothing element would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_pivot_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same eight-value array as the blocking save, followed by callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_save_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_pivot_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for and returns the save's outcome, rethrowing any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first result just as the blocking save does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer)
            ' Forwards all eight values with Nothing as the user state.
            Me.fensavo_save_pivot_pivot_graph_overviewAsync(company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_pivot_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal sql_query_id2 As Integer, ByVal query1_show_percantage As Integer, ByVal userState As Object)
            ' The save's completion delegate is created once and then kept in its field.
            If (Me.fensavo_save_pivot_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_save_pivot_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_save_pivot_pivot_graph_overviewOperationCompleted
            End If
            ' Non-blocking save; the completion is posted back through the context captured here.
            Me.InvokeAsync("fensavo_save_pivot_pivot_graph_overview", New Object() {company_id, company_key, username, sql_query_id, name, update_frequency, sql_query_id2, query1_show_percantage}, Me.fensavo_save_pivot_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the completion of event-based saves.
        ''' </summary>
        Private Sub Onfensavo_save_pivot_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            ' No event is raised without a subscriber.
            If (Not (Me.fensavo_save_pivot_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Results, the Error, the Cancelled flag and the caller's
                ' userState for the finished save.
                RaiseEvent fensavo_save_pivot_pivot_graph_overviewCompleted(Me, New fensavo_save_pivot_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
