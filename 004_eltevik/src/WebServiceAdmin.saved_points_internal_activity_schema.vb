' Client-side SOAP calls to a remote admin web service: create, read, update and delete of
' production-setting saved points, plus lookups for internal activities, part numbers, checklists,
' activity types, activity schemas and setting input groups, and deletion of an internal activity.
' Each operation offers up to three call styles, and all of them go through the
' SoapHttpClientProtocol base. A blocking call uses Invoke, a Begin/End pair uses BeginInvoke and
' EndInvoke, and an event-based Async call uses InvokeAsync, whose completion goes through a
' private handler that raises a typed Completed event. Every style of one operation sends the same
' operation-name string and the same ordered argument array, so they must change together. The
' only shared state is the completion delegate fields, each created on first Async use and reused
' afterwards.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces in this attribute are what the
        ''' base class uses to build and read the envelope. Literal use with the Wrapped style
        ''' serializes the parameters as child elements of one wrapper element named after the
        ''' operation. The reply is unwrapped into an object array whose first element is the return
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_create_productions_setting_saved_point", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String) As Boolean
            ' Invoke looks up this method's metadata by the name string, so the string must match
            ' the method name exactly, or the call fails at run time. The array must follow the
            ' parameter order: company_id at index 0, company_key at 1, type_record_link at 2, and
            ' so on through employee at 8. A SOAP fault or transport failure surfaces here as an
            ' exception, not as False.
            Dim results() As Object = Me.Invoke("fensavo_create_productions_setting_saved_point", New Object() {company_id, company_key, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee})
            ' results(0) holds the unwrapped return value. CType to Boolean turns a Nothing
            ' element into False, so a missing value reads the same as a refused create.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. This method has no SOAP attribute of its own,
        ''' so the base class resolves the metadata through the name string, which must stay
        ''' identical to the blocking method's. Keep the returned IAsyncResult and pass it to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_create_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_productions_setting_saved_point", New Object() {company_id, company_key, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the request started by the Begin call, then rethrows any fault or transport
        ''' error it hit. The value is then read from index 0, the same way as in the blocking call.
        ''' </summary>
        Public Function Endfensavo_create_productions_setting_saved_point(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so Completed handlers cannot tell this call apart
        ''' from other pending ones by its state object.
        ''' </summary>
        Public Overloads Sub fensavo_create_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String)
            Me.fensavo_create_productions_setting_saved_pointAsync(company_id, company_key, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' In the event-based variant, the request runs in the background and the outcome arrives
        ''' through the Completed event instead of a return value. The completion delegate is
        ''' created once, on first use, and reused for every later call, so all calls of this
        ''' operation share one handler. userState travels with the request untouched and comes back
        ''' in the event arguments, which is how a handler matches a reply to its call.
        ''' </summary>
        Public Overloads Sub fensavo_create_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_create_productions_setting_saved_pointOperationCompleted Is Nothing) Then
                Me.fensavo_create_productions_setting_saved_pointOperationCompleted = AddressOf Me.Onfensavo_create_productions_setting_saved_pointOperationCompleted
            End If
            ' This call must use the same name string and argument order as the blocking call. The
            ' delegate passed here is what the base class calls when the request finishes.
            Me.InvokeAsync("fensavo_create_productions_setting_saved_point", New Object() {company_id, company_key, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee}, Me.fensavo_create_productions_setting_saved_pointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class for each finished Async call of this operation, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_create_productions_setting_saved_pointOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is attached. In that case the
            ' reply, including any error it carries, is dropped without notice.
            If (Not (Me.fensavo_create_productions_setting_saved_pointCompletedEvent) Is Nothing) Then
                ' For calls started through InvokeAsync, the base class passes an
                ' InvokeCompletedEventArgs, which is why this cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the operation's typed
                ' argument object. Subscribers should check Error and Cancelled before reading the
                ' outcome, because a failed or cancelled call leaves no usable return value in
                ' Results.
                RaiseEvent fensavo_create_productions_setting_saved_pointCompleted(Me, New fensavo_create_productions_setting_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read takes only the two company arguments and returns a DataSet. Its tables and
        ''' columns come from the service's reply; nothing in this method shapes them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_productions_setting_saved_point", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array has two elements: company_id at index 0 and company_key at index 1. The
            ' order must stay in step with the parameters and with the Begin and Async variants.
            Dim results() As Object = Me.Invoke("fensavo_get_productions_setting_saved_point", New Object() {company_id, company_key})
            ' Unlike the Boolean calls, a Nothing element stays Nothing after the cast. If the
            ' service returns no DataSet, callers get Nothing and must check for it before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This non-blocking read needs its IAsyncResult handed back to the matching End method,
        ''' which is the only way to obtain the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_productions_setting_saved_point", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the request, then casts the first result element to DataSet, as
        ''' the blocking read does.
        ''' </summary>
        Public Function Endfensavo_get_productions_setting_saved_point(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event cannot tell this call apart from
        ''' other pending reads by its state.
        ''' </summary>
        Public Overloads Sub fensavo_get_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_productions_setting_saved_pointAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is assigned only when still Nothing. Repeated calls therefore
        ''' reuse one delegate, and each call's identity travels only in userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_productions_setting_saved_pointOperationCompleted Is Nothing) Then
                Me.fensavo_get_productions_setting_saved_pointOperationCompleted = AddressOf Me.Onfensavo_get_productions_setting_saved_pointOperationCompleted
            End If
            ' The name string and the two-element array mirror the blocking read exactly. This
            ' delegate is what routes the finished request into the private handler below.
            Me.InvokeAsync("fensavo_get_productions_setting_saved_point", New Object() {company_id, company_key}, Me.fensavo_get_productions_setting_saved_pointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion into this read's typed Completed event.
        ''' Without this handler, no subscriber would see the DataSet.
        ''' </summary>
        Private Sub Onfensavo_get_productions_setting_saved_pointOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the fetched DataSet and any error are discarded.
            If (Not (Me.fensavo_get_productions_setting_saved_pointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied alongside Results, so subscribers must check both
                ' before using the DataSet.
                RaiseEvent fensavo_get_productions_setting_saved_pointCompleted(Me, New fensavo_get_productions_setting_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The update sends the same fields as the create, plus record_no, which selects the saved
        ''' point to change. The outcome is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_productions_setting_saved_point", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String) As Boolean
            ' record_no sits at index 2, which shifts type_record_link to 3 and employee to 9. For
            ' example, updating record 17 sends {company_id, company_key, 17, type_record_link,
            ' machine_id, part_no, tool_id, timestamp, note, employee}. Swapping two entries would
            ' send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_update_productions_setting_saved_point", New Object() {company_id, company_key, record_no, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee})
            ' Same Boolean unwrapping as the create: a Nothing element reads as False, and faults
            ' arrive as exceptions thrown by Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The ten-element array here must match the blocking update element for element. callback
        ''' and asyncState go to BeginInvoke and are not sent to the service.
        ''' </summary>
        Public Function Beginfensavo_update_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_productions_setting_saved_point", New Object() {company_id, company_key, record_no, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this with the IAsyncResult from the matching Begin call. It blocks until that
        ''' update finishes and rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_update_productions_setting_saved_point(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so this update cannot be singled out by state in the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_update_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String)
            Me.fensavo_update_productions_setting_saved_pointAsync(company_id, company_key, record_no, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other event-based variants, this creates the completion delegate once and
        ''' reuses it. The result comes back through the Completed event, together with the
        ''' userState given here.
        ''' </summary>
        Public Overloads Sub fensavo_update_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal type_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal timestamp As String, ByVal note As String, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_update_productions_setting_saved_pointOperationCompleted Is Nothing) Then
                Me.fensavo_update_productions_setting_saved_pointOperationCompleted = AddressOf Me.Onfensavo_update_productions_setting_saved_pointOperationCompleted
            End If
            ' Uses the same operation name and ten-element ordering as the blocking update. A
            ' mismatch would surface only when the request runs.
            Me.InvokeAsync("fensavo_update_productions_setting_saved_point", New Object() {company_id, company_key, record_no, type_record_link, machine_id, part_no, tool_id, timestamp, note, employee}, Me.fensavo_update_productions_setting_saved_pointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for each finished asynchronous update, including failed and cancelled ones.
        ''' </summary>
        Private Sub Onfensavo_update_productions_setting_saved_pointOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to the Completed event, the update's outcome and any error are
            ' lost.
            If (Not (Me.fensavo_update_productions_setting_saved_pointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome sits inside Results. Subscribers must read Error and
                ' Cancelled first, because a failed update leaves no valid outcome.
                RaiseEvent fensavo_update_productions_setting_saved_pointCompleted(Me, New fensavo_update_productions_setting_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The delete identifies a saved point by record_no alone, after the two company arguments,
        ''' and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_productions_setting_saved_point", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' The array has three elements: company_id at 0, company_key at 1 and record_no at 2.
            Dim results() As Object = Me.Invoke("fensavo_delete_productions_setting_saved_point", New Object() {company_id, company_key, record_no})
            ' A Nothing element converts to False, so a missing reply value reads the same as a
            ' failed delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The three-element array must match the blocking delete. The IAsyncResult returned here
        ''' is required by the End method.
        ''' </summary>
        Public Function Beginfensavo_delete_productions_setting_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_productions_setting_saved_point", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete finishes, rethrows any error, and reads the Boolean from index
        ''' 0.
        ''' </summary>
        Public Function Endfensavo_delete_productions_setting_saved_point(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this delete carries no state for the Completed event to
        ''' match.
        ''' </summary>
        Public Overloads Sub fensavo_delete_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_productions_setting_saved_pointAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate on first use and reuses it for later deletes. userState
        ''' is what tells concurrent deletes apart.
        ''' </summary>
        Public Overloads Sub fensavo_delete_productions_setting_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_productions_setting_saved_pointOperationCompleted Is Nothing) Then
                Me.fensavo_delete_productions_setting_saved_pointOperationCompleted = AddressOf Me.Onfensavo_delete_productions_setting_saved_pointOperationCompleted
            End If
            ' The argument array and operation name follow the blocking delete exactly.
            Me.InvokeAsync("fensavo_delete_productions_setting_saved_point", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_productions_setting_saved_pointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event for each finished asynchronous delete.
        ''' </summary>
        Private Sub Onfensavo_delete_productions_setting_saved_pointOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the delete's outcome and any error are discarded.
            If (Not (Me.fensavo_delete_productions_setting_saved_pointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should check Error and Cancelled before reading the Boolean from
                ' Results.
                RaiseEvent fensavo_delete_productions_setting_saved_pointCompleted(Me, New fensavo_delete_productions_setting_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read adds a Boolean show_inactive after the company arguments. It is serialized as
        ''' its own element, and the service decides how it affects the rows in the returned
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activities_3_0_S", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activities_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean) As System.Data.DataSet
            ' show_inactive goes at index 2, so the array is {company_id, company_key,
            ' show_inactive}.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activities_3_0_S", New Object() {company_id, company_key, show_inactive})
            ' A Nothing reply stays Nothing after the cast, so callers should check it before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Carries show_inactive in the same position as the blocking call. The result is obtained
        ''' only through the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activities_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activities_3_0_S", New Object() {company_id, company_key, show_inactive}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows request errors, then casts element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activities_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, keeping the show_inactive value given by the caller.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activities_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean)
            Me.fensavo_get_internal_activities_3_0_SAsync(company_id, company_key, show_inactive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate once; show_inactive travels in the argument array, and
        ''' userState travels separately from it.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activities_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal show_inactive As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_internal_activities_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activities_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_internal_activities_3_0_SOperationCompleted
            End If
            ' Uses the same three-element ordering as the blocking read.
            Me.InvokeAsync("fensavo_get_internal_activities_3_0_S", New Object() {company_id, company_key, show_inactive}, Me.fensavo_get_internal_activities_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the finished read into the typed Completed event, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activities_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activities_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with Results, so the DataSet should be read only when
                ' both show success.
                RaiseEvent fensavo_get_internal_activities_3_0_SCompleted(Me, New fensavo_get_internal_activities_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read of the part-number list takes only the company arguments and returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_part_no_list_searchable_3_0_B", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_no_list_searchable_3_0_B(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array holds two elements, in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_part_no_list_searchable_3_0_B", New Object() {company_id, company_key})
            ' The cast leaves a missing DataSet as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin half of the part-number read; pass its IAsyncResult to the End method to get
        ''' the DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_part_no_list_searchable_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_no_list_searchable_3_0_B", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the read finishes, then rethrows any error or returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_part_no_list_searchable_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full Async overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_no_list_searchable_3_0_BAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_part_no_list_searchable_3_0_BAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Assigns the completion delegate on first use and reuses it afterwards.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_no_list_searchable_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_part_no_list_searchable_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_no_list_searchable_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_part_no_list_searchable_3_0_BOperationCompleted
            End If
            ' Uses the same name string and array as the blocking part-number read.
            Me.InvokeAsync("fensavo_get_part_no_list_searchable_3_0_B", New Object() {company_id, company_key}, Me.fensavo_get_part_no_list_searchable_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event only when a handler is subscribed; otherwise the list is
        ''' dropped.
        ''' </summary>
        Private Sub Onfensavo_get_part_no_list_searchable_3_0_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_no_list_searchable_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_no_list_searchable_3_0_BCompleted(Me, New fensavo_get_part_no_list_searchable_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This checklist read takes the company arguments and returns a DataSet whose content
        ''' comes from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_checklist_3_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_3_0(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array is {company_id, company_key}, matching the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_3_0", New Object() {company_id, company_key})
            ' If the service returns no DataSet, this yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the checklist read without blocking; completing it requires the End method.
        ''' </summary>
        Public Function Beginfensavo_get_checklist_3_0(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist_3_0", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the request, then casts element 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_checklist_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes no userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklist_3_0Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_checklist_3_0Async(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one completion delegate across all checklist reads once it has been created.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklist_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_checklist_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_3_0OperationCompleted = AddressOf Me.Onfensavo_get_checklist_3_0OperationCompleted
            End If
            ' The name string and array here must track the blocking checklist read.
            Me.InvokeAsync("fensavo_get_checklist_3_0", New Object() {company_id, company_key}, Me.fensavo_get_checklist_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an asynchronous checklist read finishes, in any outcome.
        ''' </summary>
        Private Sub Onfensavo_get_checklist_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_checklist_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers check Error and Cancelled before using the DataSet in Results.
                RaiseEvent fensavo_get_checklist_3_0Completed(Me, New fensavo_get_checklist_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read of activity types takes only the company arguments and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activity_type_without_machine", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_type_without_machine(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array follows the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_type_without_machine", New Object() {company_id, company_key})
            ' A missing reply stays Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult has to reach the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_type_without_machine(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_type_without_machine", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks, rethrows any error, and returns element 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_type_without_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_type_without_machineAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_type_without_machineAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is lazily created and shared by every call of this read.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_type_without_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_type_without_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_type_without_machineOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_type_without_machineOperationCompleted
            End If
            ' Keeps the same operation name and argument order as the blocking variant.
            Me.InvokeAsync("fensavo_get_internal_activity_type_without_machine", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_type_without_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a subscriber, the result of this read is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_type_without_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_type_without_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments carry Error, Cancelled and UserState next to the
                ' DataSet.
                RaiseEvent fensavo_get_internal_activity_type_without_machineCompleted(Me, New fensavo_get_internal_activity_type_without_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This schema read takes the company arguments and returns a DataSet built from the
        ''' service's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activity_schema", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_schema(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array is {company_id, company_key}.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_schema", New Object() {company_id, company_key})
            ' Callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The non-blocking schema read; its result is available only through the End method.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_schema(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_schema", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows request errors, then casts the first result element to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_schema(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_schemaAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate once and reuses it for later schema reads.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_schemaOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_schemaOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_schemaOperationCompleted
            End If
            ' Must use the same name and argument order as the blocking schema read.
            Me.InvokeAsync("fensavo_get_internal_activity_schema", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_schemaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into the typed Completed event when a handler exists.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_schemaOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_internal_activity_schemaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should inspect Error and Cancelled before the DataSet.
                RaiseEvent fensavo_get_internal_activity_schemaCompleted(Me, New fensavo_get_internal_activity_schemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This read of setting input groups takes the company arguments and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_setting_input_groups", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_setting_input_groups(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array follows the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_setting_input_groups", New Object() {company_id, company_key})
            ' A missing DataSet comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin half; its IAsyncResult goes to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_setting_input_groups(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_setting_input_groups", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the read finishes, rethrows failures, and returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_setting_input_groups(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards without userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_setting_input_groupsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate, then reuses it.
        ''' </summary>
        Public Overloads Sub fensavo_get_setting_input_groupsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_setting_input_groupsOperationCompleted Is Nothing) Then
                Me.fensavo_get_setting_input_groupsOperationCompleted = AddressOf Me.Onfensavo_get_setting_input_groupsOperationCompleted
            End If
            ' Uses the same operation name and array as the blocking read.
            Me.InvokeAsync("fensavo_get_setting_input_groups", New Object() {company_id, company_key}, Me.fensavo_get_setting_input_groupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when a handler is attached; otherwise the result is lost.
        ''' </summary>
        Private Sub Onfensavo_get_setting_input_groupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_setting_input_groupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled accompany Results, so check them before reading the DataSet.
                RaiseEvent fensavo_get_setting_input_groupsCompleted(Me, New fensavo_get_setting_input_groupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This delete of an internal activity replies with a DataSet rather than the Boolean
        ''' returned by the saved-point delete, so callers read its outcome from the returned
        ''' tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_internal_activity", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' The array holds company_id, company_key and record_no, in that order.
            Dim results() As Object = Me.Invoke("fensavo_delete_internal_activity", New Object() {company_id, company_key, record_no})
            ' If the reply contains no DataSet, the cast yields Nothing, so callers must check
            ' before inspecting it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Keeps the same three-element array as the blocking delete; the result is available only
        ''' through the End method.
        ''' </summary>
        Public Function Beginfensavo_delete_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_internal_activity", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete completes, rethrows any error, and returns element 0 as a
        ''' DataSet.
        ''' </summary>
        Public Function Endfensavo_delete_internal_activity(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState, so this delete carries
        ''' no state to the completion handler.
        ''' </summary>
        Public Overloads Sub fensavo_delete_internal_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_delete_internal_activityAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
    End Class
    
End Namespace
