' Client-side SOAP proxy calls that list, attach and detach production settings on an input group,
' list, add and delete machine couplings for a group, delete a tool, and read locked tool
' properties. Each remote operation comes in three calling styles that send the same argument
' array: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and
' event-based Async overloads through InvokeAsync. The Async overloads share a lazily created
' completion delegate per operation, which routes the finished call to a private handler that
' raises the operation's typed Completed event. Every request sends company_id and company_key
' first; the get calls return a DataSet and the others return a Boolean.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Callback that InvokeAsync runs when an asynchronous delete-setting request ends, whether it
    ''' succeeded, failed or was cancelled; it turns the untyped argument into the operation's own
    ''' Completed event.
    ''' </summary>
    Private Sub Onfensavo_delete_setting_input_groupOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached, so in that case the
        ' result is dropped, and any Error it carries is never seen by anyone.
        If (Not (Me.fensavo_delete_setting_input_groupCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its callback an InvokeCompletedEventArgs, so this cast holds for
            ' callbacks registered through InvokeAsync; any other caller passing a different type
            ' would get an InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler must
            ' check Error and Cancelled before reading the result.
            RaiseEvent fensavo_delete_setting_input_groupCompleted(Me, New fensavo_delete_setting_input_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_production_settings_not_in_input" & _ 
        "_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_production_settings_not_in_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer) As System.Data.DataSet
        ' Invoke blocks until the response arrives. The first argument must match this proxy
        ' method's own name, because the framework reads the SoapDocumentMethod attribute from the
        ' method of that name. The array order is the wire order; for input_group_record_link = 12
        ' it sends {company_id, company_key, 12}.
        Dim results() As Object = Me.Invoke("fensavo_get_production_settings_not_in_input_group", New Object() {company_id, company_key, input_group_record_link})
        ' The single return value sits at index 0; if the response has no DataSet, CType gives
        ' Nothing, so callers should test for it before reading tables. A SOAP fault surfaces as
        ' an exception from Invoke, so this line is never reached in that case.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_production_settings_not_in_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns at once; callback then runs on a worker thread, not necessarily the
        ' caller's, and asyncState comes back as the IAsyncResult's AsyncState.
        Return Me.BeginInvoke("fensavo_get_production_settings_not_in_input_group", New Object() {company_id, company_key, input_group_record_link}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_production_settings_not_in_input_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the request started by the Begin call is done and rethrows any
        ' exception the request raised, so failures show up here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_production_settings_not_in_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer)
        ' Passes Nothing as userState, so the UserState seen in the Completed handler is Nothing
        ' and concurrent calls made through this overload can't be told apart by it.
        Me.fensavo_get_production_settings_not_in_input_groupAsync(company_id, company_key, input_group_record_link, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_production_settings_not_in_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal userState As Object)
        ' The completion delegate is created on the first async call only and stored, so later
        ' calls on the same proxy instance reuse one delegate instead of allocating a new one each
        ' time.
        If (Me.fensavo_get_production_settings_not_in_input_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_production_settings_not_in_input_groupOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_not_in_input_groupOperationCompleted
        End If
        ' Returns immediately; when the request ends, the stored delegate calls the completion
        ' handler, which raises the Completed event with userState attached.
        Me.InvokeAsync("fensavo_get_production_settings_not_in_input_group", New Object() {company_id, company_key, input_group_record_link}, Me.fensavo_get_production_settings_not_in_input_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same routing as the other completion handlers, here for the request that lists settings
    ''' outside the input group.
    ''' </summary>
    Private Sub Onfensavo_get_production_settings_not_in_input_groupOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the returned DataSet is discarded.
        If (Not (Me.fensavo_get_production_settings_not_in_input_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event handlers run in the synchronization context that was current when the Async
            ' call was made, so in a UI application they land on the UI thread.
            RaiseEvent fensavo_get_production_settings_not_in_input_groupCompleted(Me, New fensavo_get_production_settings_not_in_input_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_production_settings_in_input_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_production_settings_in_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer) As System.Data.DataSet
        ' Same argument layout as the not-in-group request; only the operation name differs, and
        ' it must stay equal to this method's name.
        Dim results() As Object = Me.Invoke("fensavo_get_production_settings_in_input_group", New Object() {company_id, company_key, input_group_record_link})
        ' Nothing is returned when the response carries no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_production_settings_in_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair the returned IAsyncResult only with
        ' Endfensavo_get_production_settings_in_input_group.
        Return Me.BeginInvoke("fensavo_get_production_settings_in_input_group", New Object() {company_id, company_key, input_group_record_link}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_production_settings_in_input_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must receive the IAsyncResult from the matching Begin call of this operation; a failure
        ' of the request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the return value, as in the blocking call, so both paths yield the same
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_production_settings_in_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer)
        ' Shortcut overload that supplies no userState.
        Me.fensavo_get_production_settings_in_input_groupAsync(company_id, company_key, input_group_record_link, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_production_settings_in_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate for this operation.
        If (Me.fensavo_get_production_settings_in_input_groupOperationCompleted Is Nothing) Then
            Me.fensavo_get_production_settings_in_input_groupOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_in_input_groupOperationCompleted
        End If
        ' The argument array is built exactly as in the blocking and Begin calls, so all three
        ' styles send the same request.
        Me.InvokeAsync("fensavo_get_production_settings_in_input_group", New Object() {company_id, company_key, input_group_record_link}, Me.fensavo_get_production_settings_in_input_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished in-group request into its typed Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_production_settings_in_input_groupOperationCompleted(ByVal arg As Object)
        ' Skips the event when nothing is subscribed.
        If (Not (Me.fensavo_get_production_settings_in_input_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the results; a handler must check them before
            ' reading the result.
            RaiseEvent fensavo_get_production_settings_in_input_groupCompleted(Me, New fensavo_get_production_settings_in_input_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_select_production_setting_input_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_select_production_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String) As Boolean
        ' Five arguments in this order: for group 7, setting 31 and a given setting_type, the
        ' array is {company_id, company_key, 7, 31, setting_type}, so swapping the two Integer
        ' links would still compile but refer to different records.
        Dim results() As Object = Me.Invoke("fensavo_select_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type})
        ' CType of Nothing to Boolean gives False, so a missing return value looks the same to the
        ' caller as a False reply.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_select_production_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same five-value array as the blocking select call; pair with the matching End
        ' call.
        Return Me.BeginInvoke("fensavo_select_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_select_production_setting_input_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the select request ends and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Result is read from index 0 and converted to Boolean, with Nothing becoming False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_select_production_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String)
        ' No userState, so the Completed handler gets Nothing as UserState.
        Me.fensavo_select_production_setting_input_groupAsync(company_id, company_key, input_group_record_link, setting_record_link, setting_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_select_production_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String, ByVal userState As Object)
        ' The select operation keeps its own delegate, separate from those of the other
        ' operations.
        If (Me.fensavo_select_production_setting_input_groupOperationCompleted Is Nothing) Then
            Me.fensavo_select_production_setting_input_groupOperationCompleted = AddressOf Me.Onfensavo_select_production_setting_input_groupOperationCompleted
        End If
        ' Handing a distinct userState to each call lets one Completed handler match replies to
        ' concurrent select requests.
        Me.InvokeAsync("fensavo_select_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type}, Me.fensavo_select_production_setting_input_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the select request's Completed event when it ends.
    ''' </summary>
    Private Sub Onfensavo_select_production_setting_input_groupOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached, so the Boolean reply is lost.
        If (Not (Me.fensavo_select_production_setting_input_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error come from the base InvokeCompletedEventArgs and are passed
            ' through as they are.
            RaiseEvent fensavo_select_production_setting_input_groupCompleted(Me, New fensavo_select_production_setting_input_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_deselect_production_setting_input_group", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_deselect_production_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String) As Boolean
        ' Same five-value layout as select, so a record selected with given links and type is
        ' deselected with the same values.
        Dim results() As Object = Me.Invoke("fensavo_deselect_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type})
        ' A missing reply converts to False, as with select.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_deselect_production_setting_input_group(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of deselect; the returned IAsyncResult belongs to this operation's End call.
        Return Me.BeginInvoke("fensavo_deselect_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_deselect_production_setting_input_group(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for completion and rethrows any failure from the deselect request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts the reply at index 0 to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_deselect_production_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String)
        ' Delegates to the userState overload with Nothing.
        Me.fensavo_deselect_production_setting_input_groupAsync(company_id, company_key, input_group_record_link, setting_record_link, setting_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_deselect_production_setting_input_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal setting_record_link As Integer, ByVal setting_type As String, ByVal userState As Object)
        ' One-time delegate setup for the deselect operation.
        If (Me.fensavo_deselect_production_setting_input_groupOperationCompleted Is Nothing) Then
            Me.fensavo_deselect_production_setting_input_groupOperationCompleted = AddressOf Me.Onfensavo_deselect_production_setting_input_groupOperationCompleted
        End If
        ' Asynchronous form of the deselect request, with the completion routed to its own
        ' handler.
        Me.InvokeAsync("fensavo_deselect_production_setting_input_group", New Object() {company_id, company_key, input_group_record_link, setting_record_link, setting_type}, Me.fensavo_deselect_production_setting_input_groupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for asynchronous deselect requests.
    ''' </summary>
    Private Sub Onfensavo_deselect_production_setting_input_groupOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_deselect_production_setting_input_groupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the Boolean reply only through the typed args, together with Error and
            ' Cancelled.
            RaiseEvent fensavo_deselect_production_setting_input_groupCompleted(Me, New fensavo_deselect_production_setting_input_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_machine_coupling", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer) As System.Data.DataSet
        ' Lists couplings for a group identified by record_no_group; for record_no_group = 5 the
        ' array is {company_id, company_key, 5}.
        Dim results() As Object = Me.Invoke("fensavo_get_available_machine_coupling", New Object() {company_id, company_key, record_no_group})
        ' Nothing if the reply contains no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair the returned IAsyncResult only with Endfensavo_get_available_machine_coupling.
        Return Me.BeginInvoke("fensavo_get_available_machine_coupling", New Object() {company_id, company_key, record_no_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_machine_coupling(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the request and rethrows any exception from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet found at index 0 of the results.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer)
        ' Overload without userState.
        Me.fensavo_get_available_machine_couplingAsync(company_id, company_key, record_no_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer, ByVal userState As Object)
        ' Creates and keeps this operation's completion delegate on first use.
        If (Me.fensavo_get_available_machine_couplingOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_machine_couplingOperationCompleted = AddressOf Me.Onfensavo_get_available_machine_couplingOperationCompleted
        End If
        ' Starts the request without blocking; the reply comes back through the Completed event.
        Me.InvokeAsync("fensavo_get_available_machine_coupling", New Object() {company_id, company_key, record_no_group}, Me.fensavo_get_available_machine_couplingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for asynchronous available-coupling requests.
    ''' </summary>
    Private Sub Onfensavo_get_available_machine_couplingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_machine_couplingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run in the context captured at the Async call.
            RaiseEvent fensavo_get_available_machine_couplingCompleted(Me, New fensavo_get_available_machine_couplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_machine_coupling", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer) As System.Data.DataSet
        ' Same argument layout as the available-coupling request; the two differ only in operation
        ' name.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_machine_coupling", New Object() {company_id, company_key, record_no_group})
        ' Nothing when the reply carries no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_selected_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with the matching End call of this operation.
        Return Me.BeginInvoke("fensavo_get_selected_machine_coupling", New Object() {company_id, company_key, record_no_group}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_selected_machine_coupling(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks until done and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is taken from index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer)
        ' No userState supplied.
        Me.fensavo_get_selected_machine_couplingAsync(company_id, company_key, record_no_group, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_selected_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no_group As Integer, ByVal userState As Object)
        ' Lazy delegate creation, once per proxy instance.
        If (Me.fensavo_get_selected_machine_couplingOperationCompleted Is Nothing) Then
            Me.fensavo_get_selected_machine_couplingOperationCompleted = AddressOf Me.Onfensavo_get_selected_machine_couplingOperationCompleted
        End If
        ' Same three-value array as the blocking call.
        Me.InvokeAsync("fensavo_get_selected_machine_coupling", New Object() {company_id, company_key, record_no_group}, Me.fensavo_get_selected_machine_couplingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the selected-coupling Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_selected_machine_couplingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_selected_machine_couplingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes through results, error, cancel flag and userState.
            RaiseEvent fensavo_get_selected_machine_couplingCompleted(Me, New fensavo_get_selected_machine_couplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_add_machine_coupling", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_add_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal machine_id As String) As Boolean
        ' Four values in order: for record_link = 9 and machine_id "M1" the array is {company_id,
        ' company_key, 9, "M1"}; note the key is record_link here, while delete takes record_no.
        Dim results() As Object = Me.Invoke("fensavo_add_machine_coupling", New Object() {company_id, company_key, record_link, machine_id})
        ' A missing reply becomes False after conversion.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_add_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-value array as the blocking add call.
        Return Me.BeginInvoke("fensavo_add_machine_coupling", New Object() {company_id, company_key, record_link, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_add_machine_coupling(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of the add request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 converted to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_add_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal machine_id As String)
        ' Calls the userState overload with Nothing.
        Me.fensavo_add_machine_couplingAsync(company_id, company_key, record_link, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_add_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal machine_id As String, ByVal userState As Object)
        ' The add operation keeps its own stored delegate.
        If (Me.fensavo_add_machine_couplingOperationCompleted Is Nothing) Then
            Me.fensavo_add_machine_couplingOperationCompleted = AddressOf Me.Onfensavo_add_machine_couplingOperationCompleted
        End If
        ' Starts the add request; its reply arrives through the Completed event.
        Me.InvokeAsync("fensavo_add_machine_coupling", New Object() {company_id, company_key, record_link, machine_id}, Me.fensavo_add_machine_couplingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for asynchronous add requests.
    ''' </summary>
    Private Sub Onfensavo_add_machine_couplingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_add_machine_couplingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event carries Error and Cancelled along with the reply.
            RaiseEvent fensavo_add_machine_couplingCompleted(Me, New fensavo_add_machine_couplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_machine_coupling", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String) As Boolean
        ' For record_no = 9 and machine_id "M1" the array is {company_id, company_key, 9, "M1"}.
        Dim results() As Object = Me.Invoke("fensavo_delete_machine_coupling", New Object() {company_id, company_key, record_no, machine_id})
        ' False covers both a False reply and a missing one.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_machine_coupling(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with the delete-coupling End call.
        Return Me.BeginInvoke("fensavo_delete_machine_coupling", New Object() {company_id, company_key, record_no, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_machine_coupling(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Boolean taken from index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String)
        ' No userState supplied.
        Me.fensavo_delete_machine_couplingAsync(company_id, company_key, record_no, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_machine_couplingAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal userState As Object)
        ' One-time delegate creation for this operation.
        If (Me.fensavo_delete_machine_couplingOperationCompleted Is Nothing) Then
            Me.fensavo_delete_machine_couplingOperationCompleted = AddressOf Me.Onfensavo_delete_machine_couplingOperationCompleted
        End If
        ' Starts the delete without blocking.
        Me.InvokeAsync("fensavo_delete_machine_coupling", New Object() {company_id, company_key, record_no, machine_id}, Me.fensavo_delete_machine_couplingOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the delete-coupling Completed event.
    ''' </summary>
    Private Sub Onfensavo_delete_machine_couplingOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_machine_couplingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the base completion values.
            RaiseEvent fensavo_delete_machine_couplingCompleted(Me, New fensavo_delete_machine_couplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_tool", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal user As String) As Boolean
        ' Sends tool_id and user after the company values, in that order; both are strings, so
        ' swapping them would still compile.
        Dim results() As Object = Me.Invoke("fensavo_delete_tool", New Object() {company_id, company_key, tool_id, user})
        ' A missing reply becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_delete_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the tool deletion, with the same four values.
        Return Me.BeginInvoke("fensavo_delete_tool", New Object() {company_id, company_key, tool_id, user}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_delete_tool(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of the deletion.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts index 0 to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal user As String)
        ' Overload without userState.
        Me.fensavo_delete_toolAsync(company_id, company_key, tool_id, user, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_delete_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal user As String, ByVal userState As Object)
        ' Stored delegate for the tool deletion, created on first use.
        If (Me.fensavo_delete_toolOperationCompleted Is Nothing) Then
            Me.fensavo_delete_toolOperationCompleted = AddressOf Me.Onfensavo_delete_toolOperationCompleted
        End If
        ' Starts the deletion; the reply arrives through the Completed event.
        Me.InvokeAsync("fensavo_delete_tool", New Object() {company_id, company_key, tool_id, user}, Me.fensavo_delete_toolOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for asynchronous tool deletions.
    ''' </summary>
    Private Sub Onfensavo_delete_toolOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_toolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get results, error, cancel flag and userState.
            RaiseEvent fensavo_delete_toolCompleted(Me, New fensavo_delete_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_available_locked_tool_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_available_locked_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
        ' Sends only the company values and tool_id.
        Dim results() As Object = Me.Invoke("fensavo_get_available_locked_tool_properties", New Object() {company_id, company_key, tool_id})
        ' Nothing when no DataSet comes back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_available_locked_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with the matching End call.
        Return Me.BeginInvoke("fensavo_get_available_locked_tool_properties", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_available_locked_tool_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' DataSet read from index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_locked_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
        ' No userState supplied.
        Me.fensavo_get_available_locked_tool_propertiesAsync(company_id, company_key, tool_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_available_locked_tool_propertiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
        ' Delegate created once and reused.
        If (Me.fensavo_get_available_locked_tool_propertiesOperationCompleted Is Nothing) Then
            Me.fensavo_get_available_locked_tool_propertiesOperationCompleted = AddressOf Me.Onfensavo_get_available_locked_tool_propertiesOperationCompleted
        End If
        ' Same three-value array as the blocking call.
        Me.InvokeAsync("fensavo_get_available_locked_tool_properties", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_available_locked_tool_propertiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the available-locked-properties Completed event.
    ''' </summary>
    Private Sub Onfensavo_get_available_locked_tool_propertiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_available_locked_tool_propertiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes through the base completion values.
            RaiseEvent fensavo_get_available_locked_tool_propertiesCompleted(Me, New fensavo_get_available_locked_tool_propertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_selected_locked_tool_properties", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_selected_locked_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
        ' Same arguments as the available-properties request; only the operation name differs.
        Dim results() As Object = Me.Invoke("fensavo_get_selected_locked_tool_properties", New Object() {company_id, company_key, tool_id})
        ' Nothing when the reply has no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_selected_locked_tool_properties(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair the returned IAsyncResult only with Endfensavo_get_selected_locked_tool_properties.
        Return Me.BeginInvoke("fensavo_get_selected_locked_tool_properties", New Object() {company_id, company_key, tool_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_selected_locked_tool_properties(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the Begin call's request and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet at index 0, or Nothing when there is none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
