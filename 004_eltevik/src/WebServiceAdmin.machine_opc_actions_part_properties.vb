' Sends calls to a SOAP administration service for machine OPC actions, a machine id change, part
' property definitions and groups, and links between parts and properties. Each operation comes in
' up to four shapes that all go through the base SoapHttpClientProtocol: a blocking call via
' Invoke, a Begin/End pair via BeginInvoke and EndInvoke, and an event-based Async overload via
' InvokeAsync. On the event path, a per-operation callback delegate is stored in a field on first
' use. The base class later calls the matching private handler, which wraps the
' InvokeCompletedEventArgs in an operation-specific args type and raises the matching Completed
' event. Every argument array starts with company_id and company_key, followed by the operation's
' own values.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The short overload passes Nothing as userState, so completion handlers see Nothing in
    ''' UserState and cannot tell concurrent calls of this operation apart by that value.
    ''' </summary>
    Public Overloads Sub fensavo_delete_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String)
        Me.fensavo_delete_process_value_groupAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Here record_no is a String, while the OPC action calls below take an Integer, so callers
    ''' must pass text and the value is serialized as text.
    ''' </summary>
    Public Overloads Sub fensavo_delete_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal userState As Object)
        ' The delegate is created only when the field is still Nothing and is then reused by every
        ' later call, so only one delegate is built per client instance.
        If (Me.fensavo_delete_process_value_groupOperationCompleted Is Nothing) Then
            Me.fensavo_delete_process_value_groupOperationCompleted = AddressOf Me.Onfensavo_delete_process_value_groupOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the stored callback when the reply, an error or a
        ' cancellation arrives. The operation name picks the SOAP method whose parameters the
        ' array must match in count and order. The base class rejects a non-Nothing userState that
        ' is already in use by a pending call.
        Me.InvokeAsync("fensavo_delete_process_value_group", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_process_value_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the completion callback given to InvokeAsync; the base class passes an
    ''' InvokeCompletedEventArgs, so the CType below does not fail for calls started by this class.
    ''' </summary>
    Private Sub Onfensavo_delete_process_value_groupOperationCompleted(ByVal arg As Object)
        ' VB stores the handlers of the fensavo_delete_process_value_groupCompleted event in the
        ' hidden field with an Event suffix; it is Nothing when no handler is attached, and then
        ' the outcome, including any Error, is dropped silently.
        If (Not (Me.fensavo_delete_process_value_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed in that order; handlers need to
            ' check Error and Cancelled before they use the result.
            RaiseEvent fensavo_delete_process_value_groupCompleted(Me, New fensavo_delete_process_value_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction value. Literal use with Wrapped style sends the
    ''' parameters as child elements of one element named after the operation, and Begin and Async
    ''' calls that name this operation reuse the same metadata.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_delete_machine_opc_action", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Invoke blocks the calling thread until the reply arrives; an error reply from the
        ' service surfaces as a SoapException, and a transport problem as a WebException.
        Dim results() As Object = Me.Invoke("fensavo_delete_machine_opc_action", New Object() {company_id, company_key, record_no})
        ' Element 0 of the returned array holds the return value; if it is Nothing, casting to
        ' DataSet yields Nothing rather than throwing, so callers must check for it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking; the returned IAsyncResult must go to
    ''' Endfensavo_delete_machine_opc_action, the callback runs when the call finishes, and
    ''' asyncState comes back as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Beginfensavo_delete_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_machine_opc_action", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This blocks until the call finishes if it is still running. Only an IAsyncResult returned by
    ''' Beginfensavo_delete_machine_opc_action is valid here.
    ''' </summary>
    Public Function Endfensavo_delete_machine_opc_action(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Errors from the request are thrown here, not from the Begin call, so a caller that never
        ' calls End never sees them.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates to the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_machine_opc_actionAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Unlike the process value group delete above, record_no is an Integer here; it goes into the
    ''' array boxed in the same position as in the blocking call.
    ''' </summary>
    Public Overloads Sub fensavo_delete_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Same lazy, once-only delegate setup as the other Async methods; the field is shared by
        ' every call of this operation on this instance.
        If (Me.fensavo_delete_machine_opc_actionOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machine_opc_actionOperationCompleted = AddressOf Me.Onfensavo_delete_machine_opc_actionOperationCompleted
        End If
        ' The event path needs only this call and the event; no End call is required, and the
        ' DataSet arrives inside the Completed event args.
        Me.InvokeAsync("fensavo_delete_machine_opc_action", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_machine_opc_actionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when the call ends; it does nothing unless a handler is attached to
    ''' fensavo_delete_machine_opc_actionCompleted.
    ''' </summary>
    Private Sub Onfensavo_delete_machine_opc_actionOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the returned DataSet or error is discarded and nothing is
        ' rethrown.
        If (Not (Me.fensavo_delete_machine_opc_actionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with this client as sender, on the context that InvokeAsync
            ' captured when the call started.
            RaiseEvent fensavo_delete_machine_opc_actionCompleted(Me, New fensavo_delete_machine_opc_actionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SOAP binding for the OPC action update: same Literal and Wrapped settings as the other
    ''' operations, so the argument order is part of the wire format.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_machine_opc_action", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String) As Boolean
        ' The array follows the parameter order exactly; the service pairs values to names through
        ' this method's parameter list, not through local variable names.
        Dim results() As Object = Me.Invoke("fensavo_update_machine_opc_action", New Object() {company_id, company_key, record_no, name, description})
        ' A Nothing result converts to False under CType, so False does not tell a negative answer
        ' apart from a missing value.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the update; the Boolean outcome is available only through
    ''' Endfensavo_update_machine_opc_action.
    ''' </summary>
    Public Function Beginfensavo_update_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_machine_opc_action", New Object() {company_id, company_key, record_no, name, description}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the call is still running and rethrows any error from it; pass only an
    ''' IAsyncResult from the matching Begin method.
    ''' </summary>
    Public Function Endfensavo_update_machine_opc_action(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String)
        Me.fensavo_update_machine_opc_actionAsync(company_id, company_key, record_no, name, description, Nothing)
    End Sub
    
    ''' <summary>
    ''' The name and description strings are sent as given; nothing here trims them or checks them
    ''' for Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_update_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal userState As Object)
        ' The completion delegate is created only once per instance, on the first asynchronous
        ' update.
        If (Me.fensavo_update_machine_opc_actionOperationCompleted Is Nothing) Then
            Me.fensavo_update_machine_opc_actionOperationCompleted = AddressOf Me.Onfensavo_update_machine_opc_actionOperationCompleted
        End If
        ' Starts the update in the background; the result and any error reach callers only through
        ' fensavo_update_machine_opc_actionCompleted.
        Me.InvokeAsync("fensavo_update_machine_opc_action", New Object() {company_id, company_key, record_no, name, description}, Me.fensavo_update_machine_opc_actionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the update; it converts the generic base args into the operation's
    ''' own args type.
    ''' </summary>
    Private Sub Onfensavo_update_machine_opc_actionOperationCompleted(ByVal arg As Object)
        ' Skips raising when the event has no subscribers, so errors from an unobserved call are
        ' lost.
        If (Not (Me.fensavo_update_machine_opc_actionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState carries back whatever the caller passed to the Async overload, which lets
            ' one handler match replies to requests.
            RaiseEvent fensavo_update_machine_opc_actionCompleted(Me, New fensavo_update_machine_opc_actionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The create call takes no record_no and returns only a Boolean, so a caller that needs the
    ''' new record's number cannot get it from this reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_machine_opc_action", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String) As Boolean
        ' Four values go out: the credentials, then name and description in that order.
        Dim results() As Object = Me.Invoke("fensavo_create_machine_opc_action", New Object() {company_id, company_key, name, description})
        ' A Boolean result; a Nothing value becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the create call; pair it with Endfensavo_create_machine_opc_action to get the
    ''' Boolean.
    ''' </summary>
    Public Function Beginfensavo_create_machine_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_machine_opc_action", New Object() {company_id, company_key, name, description}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the create call ends and rethrows its error, if any.
    ''' </summary>
    Public Function Endfensavo_create_machine_opc_action(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Convenience overload with no userState.
    ''' </summary>
    Public Overloads Sub fensavo_create_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String)
        Me.fensavo_create_machine_opc_actionAsync(company_id, company_key, name, description, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same event-based pattern as the other operations; its completion field is separate from the
    ''' update and delete fields.
    ''' </summary>
    Public Overloads Sub fensavo_create_machine_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal description As String, ByVal userState As Object)
        If (Me.fensavo_create_machine_opc_actionOperationCompleted Is Nothing) Then
            Me.fensavo_create_machine_opc_actionOperationCompleted = AddressOf Me.Onfensavo_create_machine_opc_actionOperationCompleted
        End If
        ' The argument array must keep the same four-value order as the blocking create call.
        Me.InvokeAsync("fensavo_create_machine_opc_action", New Object() {company_id, company_key, name, description}, Me.fensavo_create_machine_opc_actionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the create outcome to subscribers of fensavo_create_machine_opc_actionCompleted, if
    ''' any are attached.
    ''' </summary>
    Private Sub Onfensavo_create_machine_opc_actionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_machine_opc_actionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_machine_opc_actionCompleted(Me, New fensavo_create_machine_opc_actionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the OPC action calls, this operation returns a String, and it takes a mail string in
    ''' addition to the old and new machine ids.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_machine_id_change", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_machine_id_change(ByVal company_id As String, ByVal company_key As String, ByVal old_machine_id As String, ByVal new_machine_id As String, ByVal mail As String) As String
        ' The old id precedes the new id in the array; swapping them would still serialize, since
        ' both are strings, so the order here must match the parameter list.
        Dim results() As Object = Me.Invoke("fensavo_machine_id_change", New Object() {company_id, company_key, old_machine_id, new_machine_id, mail})
        ' A Nothing element stays Nothing after the cast to String, so callers must handle a
        ' Nothing reply.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the String result is read through Endfensavo_machine_id_change.
    ''' </summary>
    Public Function Beginfensavo_machine_id_change(ByVal company_id As String, ByVal company_key As String, ByVal old_machine_id As String, ByVal new_machine_id As String, ByVal mail As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_machine_id_change", New Object() {company_id, company_key, old_machine_id, new_machine_id, mail}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error from the request; it blocks if the call has not yet finished.
    ''' </summary>
    Public Function Endfensavo_machine_id_change(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_machine_id_changeAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_machine_id As String, ByVal new_machine_id As String, ByVal mail As String)
        Me.fensavo_machine_id_changeAsync(company_id, company_key, old_machine_id, new_machine_id, mail, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as the other Async methods; all id change calls on this instance
    ''' share it.
    ''' </summary>
    Public Overloads Sub fensavo_machine_id_changeAsync(ByVal company_id As String, ByVal company_key As String, ByVal old_machine_id As String, ByVal new_machine_id As String, ByVal mail As String, ByVal userState As Object)
        If (Me.fensavo_machine_id_changeOperationCompleted Is Nothing) Then
            Me.fensavo_machine_id_changeOperationCompleted = AddressOf Me.Onfensavo_machine_id_changeOperationCompleted
        End If
        ' The five values are sent in the same order as the blocking call; completion is reported
        ' through fensavo_machine_id_changeCompleted.
        Me.InvokeAsync("fensavo_machine_id_change", New Object() {company_id, company_key, old_machine_id, new_machine_id, mail}, Me.fensavo_machine_id_changeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the id change; it does nothing unless the event has at least one
    ''' handler.
    ''' </summary>
    Private Sub Onfensavo_machine_id_changeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_machine_id_changeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The String result travels inside the operation's args type, together with Error and
            ' Cancelled.
            RaiseEvent fensavo_machine_id_changeCompleted(Me, New fensavo_machine_id_changeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Part property update with ten positional values. Seven of them are Integers, so swapping two
    ''' of them, such as view_order and data_source, would still compile and be sent; keep every
    ''' array in this group in step with the parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_update_part_property_16_1_107", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_part_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
        ' Invoke maps array entries to SOAP elements by position against this method's parameters,
        ' so the array and the signature must change together.
        Dim results() As Object = Me.Invoke("fensavo_update_part_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
        ' Returns False both for a False reply and for a missing value.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form with the same ten values followed by callback and asyncState; the values must
    ''' stay in the same order as in the blocking call.
    ''' </summary>
    Public Function Beginfensavo_update_part_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_part_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the call is still running and rethrows its error; pass only the IAsyncResult from
    ''' the matching Begin call.
    ''' </summary>
    Public Function Endfensavo_update_part_property_16_1_107(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub fensavo_update_part_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
        Me.fensavo_update_part_property_16_1_107Async(company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload and the blocking and Begin forms each build their own array, so a change to
    ''' the parameter list must be made in all three.
    ''' </summary>
    Public Overloads Sub fensavo_update_part_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_update_part_property_16_1_107OperationCompleted Is Nothing) Then
            Me.fensavo_update_part_property_16_1_107OperationCompleted = AddressOf Me.Onfensavo_update_part_property_16_1_107OperationCompleted
        End If
        ' Starts the update and returns immediately; results arrive through
        ' fensavo_update_part_property_16_1_107Completed.
        Me.InvokeAsync("fensavo_update_part_property_16_1_107", New Object() {company_id, company_key, record_no, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_update_part_property_16_1_107OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the part property update event with the results, error, cancellation flag and user
    ''' state from the base class.
    ''' </summary>
    Private Sub Onfensavo_update_part_property_16_1_107OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_part_property_16_1_107CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_part_property_16_1_107Completed(Me, New fensavo_update_part_property_16_1_107CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The create form takes the update's values minus record_no, nine in all; it returns a Boolean
    ''' and no new record number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_part_property_16_1_107", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_part_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer) As Boolean
        ' Array order is description, property_group_record_link, view_order, unit, data_source,
        ' checklist_record_no, sql_query_record_no after the credentials, exactly as in the
        ' signature.
        Dim results() As Object = Me.Invoke("fensavo_create_part_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the create; pair with Endfensavo_create_part_property_16_1_107.
    ''' </summary>
    Public Function Beginfensavo_create_part_property_16_1_107(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_part_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the create call completes and rethrows any error from it.
    ''' </summary>
    Public Function Endfensavo_create_part_property_16_1_107(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Short overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_create_part_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer)
        Me.fensavo_create_part_property_16_1_107Async(company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate field for this operation is filled on first use and reused on every
    ''' later call.
    ''' </summary>
    Public Overloads Sub fensavo_create_part_property_16_1_107Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal property_group_record_link As Integer, ByVal view_order As Integer, ByVal unit As String, ByVal data_source As Integer, ByVal checklist_record_no As Integer, ByVal sql_query_record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_create_part_property_16_1_107OperationCompleted Is Nothing) Then
            Me.fensavo_create_part_property_16_1_107OperationCompleted = AddressOf Me.Onfensavo_create_part_property_16_1_107OperationCompleted
        End If
        ' The nine values must stay in the same order as in the blocking create call.
        Me.InvokeAsync("fensavo_create_part_property_16_1_107", New Object() {company_id, company_key, description, property_group_record_link, view_order, unit, data_source, checklist_record_no, sql_query_record_no}, Me.fensavo_create_part_property_16_1_107OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the create outcome only when fensavo_create_part_property_16_1_107Completed has
    ''' handlers.
    ''' </summary>
    Private Sub Onfensavo_create_part_property_16_1_107OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_part_property_16_1_107CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_part_property_16_1_107Completed(Me, New fensavo_create_part_property_16_1_107CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Read operation that takes only the credentials and returns a DataSet from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_part_property_group", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_property_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_part_property_group", New Object() {company_id, company_key})
        ' A Nothing result stays Nothing after the cast, so check for Nothing before reading
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form; the DataSet is obtained from Endfensavo_get_part_property_group.
    ''' </summary>
    Public Function Beginfensavo_get_part_property_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_part_property_group", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if needed and rethrows any error from the request.
    ''' </summary>
    Public Function Endfensavo_get_part_property_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_property_groupAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_part_property_groupAsync(company_id, company_key, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate on first use, as every Async method here does.
    ''' </summary>
    Public Overloads Sub fensavo_get_part_property_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_part_property_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_property_groupOperationCompleted = AddressOf Me.Onfensavo_get_part_property_groupOperationCompleted
        End If
        ' Only the two credential strings are sent; the reply reaches callers through
        ' fensavo_get_part_property_groupCompleted.
        Me.InvokeAsync("fensavo_get_part_property_group", New Object() {company_id, company_key}, Me.fensavo_get_part_property_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the group read; it ignores the result when no one subscribes.
    ''' </summary>
    Private Sub Onfensavo_get_part_property_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_part_property_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_part_property_groupCompleted(Me, New fensavo_get_part_property_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a part number and a group record link in addition to the credentials and returns a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_available_part_properties", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_part_properties(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal group_record_link As Integer) As System.Data.DataSet
        ' part_no goes out as a string and group_record_link as an Integer, in that order after
        ' the credentials.
        Dim results() As Object = Me.Invoke("fensavo_get_available_part_properties", New Object() {company_id, company_key, part_no, group_record_link})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the same four-value request.
    ''' </summary>
    Public Function Beginfensavo_get_available_part_properties(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_available_part_properties", New Object() {company_id, company_key, part_no, group_record_link}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error and returns the DataSet cast from element 0, which may be Nothing.
    ''' </summary>
    Public Function Endfensavo_get_available_part_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_available_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal group_record_link As Integer)
        Me.fensavo_get_available_part_propertiesAsync(company_id, company_key, part_no, group_record_link, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily stores the completion delegate for this operation.
    ''' </summary>
    Public Overloads Sub fensavo_get_available_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal group_record_link As Integer, ByVal userState As Object)
        If (Me.fensavo_get_available_part_propertiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_part_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_part_propertiesOperationCompleted
        End If
        ' Background call whose DataSet reply is delivered through
        ' fensavo_get_available_part_propertiesCompleted.
        Me.InvokeAsync("fensavo_get_available_part_properties", New Object() {company_id, company_key, part_no, group_record_link}, Me.fensavo_get_available_part_propertiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base completion args for the available-properties call.
    ''' </summary>
    Private Sub Onfensavo_get_available_part_propertiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_part_propertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_available_part_propertiesCompleted(Me, New fensavo_get_available_part_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only part_no besides the credentials, with no group filter, unlike the
    ''' available-properties call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_get_selected_part_properties", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_part_properties(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
        ' Sends three values and waits for the DataSet reply.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_part_properties", New Object() {company_id, company_key, part_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form; finish with Endfensavo_get_selected_part_properties.
    ''' </summary>
    Public Function Beginfensavo_get_selected_part_properties(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_selected_part_properties", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done, rethrows errors, and casts element 0 to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_selected_part_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_selected_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_selected_part_propertiesAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate once per instance.
    ''' </summary>
    Public Overloads Sub fensavo_get_selected_part_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        If (Me.fensavo_get_selected_part_propertiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_selected_part_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_selected_part_propertiesOperationCompleted
        End If
        ' Returns at once; the result comes through fensavo_get_selected_part_propertiesCompleted.
        Me.InvokeAsync("fensavo_get_selected_part_properties", New Object() {company_id, company_key, part_no}, Me.fensavo_get_selected_part_propertiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the selected-properties read.
    ''' </summary>
    Private Sub Onfensavo_get_selected_part_propertiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_selected_part_propertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_selected_part_propertiesCompleted(Me, New fensavo_get_selected_part_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Links a part number to a property record and a property OPC record; both links are Integers,
    ''' and only a Boolean comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminws.example/adminws/fensavo_create_part_setting_part_property", RequestNamespace:="http://adminws.example/adminws/", ResponseNamespace:="http://adminws.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer) As Boolean
        ' property_record_link precedes property_opc_record_link in the array; both are Integers,
        ' so swapping them would not be caught when compiling.
        Dim results() As Object = Me.Invoke("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link})
        ' A missing result becomes False after the cast.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the link call; pair it with Endfensavo_create_part_setting_part_property.
    ''' </summary>
    Public Function Beginfensavo_create_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the call is still running and rethrows any error from the link call.
    ''' </summary>
    Public Function Endfensavo_create_part_setting_part_property(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_create_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer)
        Me.fensavo_create_part_setting_part_propertyAsync(company_id, company_key, part_no, property_record_link, property_opc_record_link, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate caching as every other Async overload.
    ''' </summary>
    Public Overloads Sub fensavo_create_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal property_record_link As Integer, ByVal property_opc_record_link As Integer, ByVal userState As Object)
        If (Me.fensavo_create_part_setting_part_propertyOperationCompleted Is Nothing) Then
            Me.fensavo_create_part_setting_part_propertyOperationCompleted = AddressOf Me.Onfensavo_create_part_setting_part_propertyOperationCompleted
        End If
        ' The five values keep the order of the blocking link call; the outcome arrives via
        ' fensavo_create_part_setting_part_propertyCompleted.
        Me.InvokeAsync("fensavo_create_part_setting_part_property", New Object() {company_id, company_key, part_no, property_record_link, property_opc_record_link}, Me.fensavo_create_part_setting_part_propertyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion handler; like the others, it drops the outcome, including any Error, when
    ''' the event has no handlers.
    ''' </summary>
    Private Sub Onfensavo_create_part_setting_part_propertyOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_part_setting_part_propertyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_part_setting_part_propertyCompleted(Me, New fensavo_create_part_setting_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
