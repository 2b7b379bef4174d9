' Client calls to a SOAP service for consumption tools, their groups and free machine positions,
' where every request built here sends company_id and company_key as its first two values. Most
' operations come in four shapes tied together by one name string: a blocking call through Invoke,
' a Begin/End pair over IAsyncResult, and an event-based Async pair. The Async pair stores a
' completion delegate in a field on first use; that delegate leads to an On...OperationCompleted
' method, which raises a typed Completed event. Every shape packs its arguments into an Object
' array in parameter order and reads the reply from element 0 of the returned array, cast to
' DataSet or String. Option Strict Off allows late binding and implicit narrowing across the
' class, but every cast here is written out with CType.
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
    
    ''' <summary>
    ''' This follows the same pattern as the other completion handlers. It builds typed args from
    ''' the InvokeCompletedEventArgs and raises fensavo_get_color_listCompleted only when a handler
    ''' is attached.
    ''' </summary>
    Private Sub Onfensavo_get_color_listOperationCompleted(ByVal arg As Object)
        ' The test reads fensavo_get_color_listCompletedEvent, the backing field Visual Basic
        ' creates for the event; when it is Nothing, the reply and any error or cancellation
        ' carried in arg are dropped without a trace.
        If (Not (Me.fensavo_get_color_listCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its completion delegate an InvokeCompletedEventArgs boxed as
            ' Object, so this cast holds for calls started that way; an argument of any other type
            ' would raise InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed on exactly as received, with Me
            ' as sender; nothing in this method looks at Error or Cancelled.
            RaiseEvent fensavo_get_color_listCompleted(Me, New fensavo_get_color_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_list_3_0_A", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_list_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal HideUnused As Boolean) As System.Data.DataSet
        ' Invoke blocks until the reply arrives and uses the name string to look up this method's
        ' SOAP metadata on the class, so the string must match the method's own name. The four
        ' values go into the array in parameter order, with HideUnused boxed as a Boolean; a
        ' server fault comes back as an exception thrown from Invoke, not as a return value.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_list_3_0_A", New Object() {company_id, company_key, card_no, HideUnused})
        ' The single return value sits at index 0 of the results array; CType lets Nothing
        ' through, so a nil reply reaches the caller as Nothing rather than as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_consumption_tool_list_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal HideUnused As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking; callback runs when it finishes and asyncState
        ' travels inside the returned IAsyncResult, which must later be given to
        ' Endfensavo_get_consumption_tool_list_3_0_A to collect the DataSet.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_list_3_0_A", New Object() {company_id, company_key, card_no, HideUnused}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_consumption_tool_list_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the request is still running and rethrows any exception it raised, so
        ' with the Begin/End shape, errors show up only at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: the one return value at index 0, cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_list_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal HideUnused As Boolean)
        ' Passes Nothing as userState, so a call made through this overload carries no state
        ' object by which a Completed handler could tell it apart from other pending calls of the
        ' same operation.
        Me.fensavo_get_consumption_tool_list_3_0_AAsync(company_id, company_key, card_no, HideUnused, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_list_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal HideUnused As Boolean, ByVal userState As Object)
        ' The completion delegate is created only on the first Async call of this operation and
        ' then kept in the field, so every later call reuses the same instance.
        If (Me.fensavo_get_consumption_tool_list_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_list_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_list_3_0_AOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply arrives it calls the stored delegate on the
        ' synchronization context captured at this call, such as a UI thread when started from
        ' one, and that delegate runs Onfensavo_get_consumption_tool_list_3_0_AOperationCompleted.
        Me.InvokeAsync("fensavo_get_consumption_tool_list_3_0_A", New Object() {company_id, company_key, card_no, HideUnused}, Me.fensavo_get_consumption_tool_list_3_0_AOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished Async call of this operation, whether it succeeded, failed or
    ''' was cancelled; it forwards invokeArgs.Error rather than throwing it.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_list_3_0_AOperationCompleted(ByVal arg As Object)
        ' With no subscriber to fensavo_get_consumption_tool_list_3_0_ACompleted, the finished
        ' call is ignored, DataSet and error alike.
        If (Not (Me.fensavo_get_consumption_tool_list_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the whole Results array, not just element 0; UserState is the
            ' object given to the longer Async overload, or Nothing when the shorter one was used.
            RaiseEvent fensavo_get_consumption_tool_list_3_0_ACompleted(Me, New fensavo_get_consumption_tool_list_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_consumption_tool_template_info",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_consumption_tool_template_info(ByVal company_id As String, ByVal company_key As String, ByVal tool_1 As String, ByVal strPartNo As String, ByVal machine_id As String, ByVal op_Number As String, ByVal position As String) As String
        ' Seven strings are sent in this order: company_id at index 0, company_key 1, tool_1 2,
        ' strPartNo 3, machine_id 4, op_Number 5, position 6. Because all seven share one type,
        ' swapping two of them still compiles and sends, but puts each value in the other's slot.
        Dim results() As Object = Me.Invoke("fensavo_update_consumption_tool_template_info", New Object() {company_id, company_key, tool_1, strPartNo, machine_id, op_Number, position})
        ' The reply is the String at element 0; this method does not interpret it, so whatever
        ' text the server returns goes straight to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_consumption_tool_template_info(ByVal company_id As String, ByVal company_key As String, ByVal tool_1 As String, ByVal strPartNo As String, ByVal machine_id As String, ByVal op_Number As String, ByVal position As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same seven-element array as the blocking call, followed by callback and
        ' asyncState; the reply string is fetched afterwards with
        ' Endfensavo_update_consumption_tool_template_info.
        Return Me.BeginInvoke("fensavo_update_consumption_tool_template_info", New Object() {company_id, company_key, tool_1, strPartNo, machine_id, op_Number, position}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_consumption_tool_template_info(ByVal asyncResult As System.IAsyncResult) As String
        ' If the request failed, EndInvoke throws here instead of returning a results array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to String; a nil reply stays Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_consumption_tool_template_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_1 As String, ByVal strPartNo As String, ByVal machine_id As String, ByVal op_Number As String, ByVal position As String)
        ' Every call through this overload uses Nothing as its state object.
        Me.fensavo_update_consumption_tool_template_infoAsync(company_id, company_key, tool_1, strPartNo, machine_id, op_Number, position, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_consumption_tool_template_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_1 As String, ByVal strPartNo As String, ByVal machine_id As String, ByVal op_Number As String, ByVal position As String, ByVal userState As Object)
        ' On the first Async call the delegate field is empty and gets filled; later calls skip
        ' straight to InvokeAsync with the stored delegate.
        If (Me.fensavo_update_consumption_tool_template_infoOperationCompleted Is Nothing) Then
            Me.fensavo_update_consumption_tool_template_infoOperationCompleted = AddressOf Me.Onfensavo_update_consumption_tool_template_infoOperationCompleted
        End If
        ' Completion goes through fensavo_update_consumption_tool_template_infoCompleted. The
        ' reply string is passed on unread, as in the blocking call.
        Me.InvokeAsync("fensavo_update_consumption_tool_template_info", New Object() {company_id, company_key, tool_1, strPartNo, machine_id, op_Number, position}, Me.fensavo_update_consumption_tool_template_infoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Errors from the asynchronous request arrive here inside invokeArgs.Error rather than as
    ''' exceptions, because InvokeAsync reports failures through this callback.
    ''' </summary>
    Private Sub Onfensavo_update_consumption_tool_template_infoOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result, or the failure, disappears at this point.
        If (Not (Me.fensavo_update_consumption_tool_template_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the four InvokeCompletedEventArgs values in the operation's own args type and
            ' raises the event with Me as sender.
            RaiseEvent fensavo_update_consumption_tool_template_infoCompleted(Me, New fensavo_update_consumption_tool_template_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_new_manual_consumption_tool_3_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_new_manual_consumption_tool_3_0(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String) As String
        ' Twelve values in this order: the six strings from company_id to strConsumption_position
        ' at indices 0 to 5, dblInterval 6, dblCost 7, strSupplier 8, shift 9, prod_op_qty 10,
        ' work_order_no 11. The three Doubles are boxed into the Object array; since dblInterval
        ' and dblCost are adjacent and share a type, exchanging them compiles and sends without
        ' complaint.
        Dim results() As Object = Me.Invoke("fensavo_save_new_manual_consumption_tool_3_0", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no})
        ' The reply is the String at element 0, returned to the caller unexamined.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_new_manual_consumption_tool_3_0(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same twelve-element array as the blocking save, followed by callback and asyncState;
        ' the reply is fetched with Endfensavo_save_new_manual_consumption_tool_3_0.
        Return Me.BeginInvoke("fensavo_save_new_manual_consumption_tool_3_0", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_new_manual_consumption_tool_3_0(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the save started by the matching Begin call finishes, and rethrows its
        ' exception if it failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to String; Nothing passes through unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_manual_consumption_tool_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String)
        ' Forwards all twelve values with Nothing as userState.
        Me.fensavo_save_new_manual_consumption_tool_3_0Async(company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_manual_consumption_tool_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String, ByVal userState As Object)
        ' The first Async save fills the delegate field, and every later one reuses the stored
        ' delegate.
        If (Me.fensavo_save_new_manual_consumption_tool_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_save_new_manual_consumption_tool_3_0OperationCompleted = AddressOf Me.Onfensavo_save_new_manual_consumption_tool_3_0OperationCompleted
        End If
        ' Same argument order as the blocking call. The reply string reaches the handler through
        ' fensavo_save_new_manual_consumption_tool_3_0Completed and is not checked here.
        Me.InvokeAsync("fensavo_save_new_manual_consumption_tool_3_0", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no}, Me.fensavo_save_new_manual_consumption_tool_3_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished asynchronous save, carrying the reply, the error or the
    ''' cancellation flag in arg.
    ''' </summary>
    Private Sub Onfensavo_save_new_manual_consumption_tool_3_0OperationCompleted(ByVal arg As Object)
        ' Without a subscriber to fensavo_save_new_manual_consumption_tool_3_0Completed, the
        ' outcome of the save is never reported.
        If (Not (Me.fensavo_save_new_manual_consumption_tool_3_0CompletedEvent) Is Nothing) Then
            ' arg always comes from InvokeAsync here, so it is an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes into the typed args along with Error, Cancelled and the
            ' caller's UserState.
            RaiseEvent fensavo_save_new_manual_consumption_tool_3_0Completed(Me, New fensavo_save_new_manual_consumption_tool_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_save_new_manual_consumption_tool_3_0_S", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_new_manual_consumption_tool_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String) As String
        ' This takes the same parameters, in the same array order, as
        ' fensavo_save_new_manual_consumption_tool_3_0. Only the operation name and SOAP action
        ' differ. Copying the array from one to the other is safe, but swapping the name string
        ' sends the record to the other operation.
        Dim results() As Object = Me.Invoke("fensavo_save_new_manual_consumption_tool_3_0_S", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no})
        ' The reply is the String at element 0; this method does not inspect it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_new_manual_consumption_tool_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the _S save, with the same twelve values at the same indices as the
        ' blocking call.
        Return Me.BeginInvoke("fensavo_save_new_manual_consumption_tool_3_0_S", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_new_manual_consumption_tool_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
        ' Any failure of the _S request is rethrown here rather than in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to String, the same way as in the blocking _S call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_manual_consumption_tool_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String)
        ' Delegates to the longer overload with Nothing as the state object.
        Me.fensavo_save_new_manual_consumption_tool_3_0_SAsync(company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_new_manual_consumption_tool_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal strConsumption_tool_id As String, ByVal strGroup As String, ByVal strDescription As String, ByVal strConsumption_position As String, ByVal dblInterval As Double, ByVal dblCost As Double, ByVal strSupplier As String, ByVal shift As String, ByVal prod_op_qty As Double, ByVal work_order_no As String, ByVal userState As Object)
        ' This operation has its own delegate field, separate from the one used by
        ' fensavo_save_new_manual_consumption_tool_3_0, so each of the two saves is reported
        ' through its own handler.
        If (Me.fensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted = AddressOf Me.Onfensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted
        End If
        ' The completion delegate leads to
        ' Onfensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted, which raises
        ' fensavo_save_new_manual_consumption_tool_3_0_SCompleted rather than the Completed event
        ' of the non-_S save.
        Me.InvokeAsync("fensavo_save_new_manual_consumption_tool_3_0_S", New Object() {company_id, company_key, strConsumption_tool_id, strGroup, strDescription, strConsumption_position, dblInterval, dblCost, strSupplier, shift, prod_op_qty, work_order_no}, Me.fensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion point for asynchronous _S saves; success, failure and cancellation all arrive
    ''' through this one method.
    ''' </summary>
    Private Sub Onfensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted(ByVal arg As Object)
        ' The check is made on the event's backing field, so removing the last handler turns later
        ' completions into no-ops.
        If (Not (Me.fensavo_save_new_manual_consumption_tool_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the _S event with the four values copied from invokeArgs.
            RaiseEvent fensavo_save_new_manual_consumption_tool_3_0_SCompleted(Me, New fensavo_save_new_manual_consumption_tool_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_free_machine_positions",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_free_machine_positions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal Work_order As String, ByVal card_no As String, ByVal op_number As String) As System.Data.DataSet
        ' Six strings in order: company_id 0, company_key 1, machine_id 2, Work_order 3, card_no
        ' 4, op_number 5. The array maps to parameters only by position, while the element names
        ' in the wrapped request come from this method's parameter names, so renaming a parameter
        ' such as Work_order changes what the server receives.
        Dim results() As Object = Me.Invoke("fensavo_get_free_machine_positions", New Object() {company_id, company_key, machine_id, Work_order, card_no, op_number})
        ' Element 0 holds the DataSet; CType returns Nothing when the deserialized value is nil.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_free_machine_positions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal Work_order As String, ByVal card_no As String, ByVal op_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same six-element array; the DataSet comes back only through
        ' Endfensavo_get_free_machine_positions.
        Return Me.BeginInvoke("fensavo_get_free_machine_positions", New Object() {company_id, company_key, machine_id, Work_order, card_no, op_number}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_free_machine_positions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the request if needed, and throws its exception when the request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to DataSet, as in the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_free_machine_positionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal Work_order As String, ByVal card_no As String, ByVal op_number As String)
        ' Uses Nothing as userState, so a handler receiving the Completed event cannot tell
        ' concurrent calls of this form apart by their state.
        Me.fensavo_get_free_machine_positionsAsync(company_id, company_key, machine_id, Work_order, card_no, op_number, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_free_machine_positionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal Work_order As String, ByVal card_no As String, ByVal op_number As String, ByVal userState As Object)
        ' Creates the completion delegate once and stores it, so later calls of this operation
        ' share it.
        If (Me.fensavo_get_free_machine_positionsOperationCompleted Is Nothing) Then
            Me.fensavo_get_free_machine_positionsOperationCompleted = AddressOf Me.Onfensavo_get_free_machine_positionsOperationCompleted
        End If
        ' Completion goes through fensavo_get_free_machine_positionsCompleted. The six arguments
        ' keep the order of the blocking call.
        Me.InvokeAsync("fensavo_get_free_machine_positions", New Object() {company_id, company_key, machine_id, Work_order, card_no, op_number}, Me.fensavo_get_free_machine_positionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished asynchronous query for free positions, and passes on the DataSet
    ''' or the error without reading either.
    ''' </summary>
    Private Sub Onfensavo_get_free_machine_positionsOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and nothing is reported, unless
        ' fensavo_get_free_machine_positionsCompleted has a subscriber.
        If (Not (Me.fensavo_get_free_machine_positionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get Results, Error, Cancelled and UserState as they came from
            ' InvokeAsync.
            RaiseEvent fensavo_get_free_machine_positionsCompleted(Me, New fensavo_get_free_machine_positionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_list_admin",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_list_admin(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only company_id and company_key are sent, so the list cannot be narrowed by card, unlike
        ' fensavo_get_consumption_tool_list_3_0_A. Any filtering must happen in the returned
        ' DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_list_admin", New Object() {company_id, company_key})
        ' The DataSet is element 0 of the results array; a nil reply becomes Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_consumption_tool_list_admin(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with only the two company values in the array; the DataSet is collected by
        ' Endfensavo_get_consumption_tool_list_admin.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_list_admin", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_consumption_tool_list_admin(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows here any error raised by the admin list request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_list_adminAsync(ByVal company_id As String, ByVal company_key As String)
        ' Shorter overload: the same request with Nothing as the state object.
        Me.fensavo_get_consumption_tool_list_adminAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_list_adminAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The first call of this operation stores the delegate, and later calls reuse it.
        If (Me.fensavo_get_consumption_tool_list_adminOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_list_adminOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_list_adminOperationCompleted
        End If
        ' Starts the two-value request without blocking; the reply goes through the stored
        ' delegate to Onfensavo_get_consumption_tool_list_adminOperationCompleted.
        Me.InvokeAsync("fensavo_get_consumption_tool_list_admin", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_list_adminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion point for the asynchronous admin tool list, for success, failure and cancellation
    ''' alike.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_list_adminOperationCompleted(ByVal arg As Object)
        ' The reply is discarded when nothing is subscribed to
        ' fensavo_get_consumption_tool_list_adminCompleted.
        If (Not (Me.fensavo_get_consumption_tool_list_adminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with Me as sender and the four InvokeCompletedEventArgs
            ' values unchanged.
            RaiseEvent fensavo_get_consumption_tool_list_adminCompleted(Me, New fensavo_get_consumption_tool_list_adminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_group_admin",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_group_admin(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only company_id at index 0 and company_key at index 1, the same two-value request
        ' shape as fensavo_get_consumption_tool_list_admin but under its own operation name.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_group_admin", New Object() {company_id, company_key})
        ' Element 0 cast to DataSet; Nothing comes through unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_consumption_tool_group_admin(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the group admin query; pair it with
        ' Endfensavo_get_consumption_tool_group_admin.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_group_admin", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_consumption_tool_group_admin(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A failed request throws here, when the results are collected.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_adminAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards to the longer overload with Nothing as the state object.
        Me.fensavo_get_consumption_tool_group_adminAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_adminAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate field for this operation starts empty and is filled by the first Async
        ' call.
        If (Me.fensavo_get_consumption_tool_group_adminOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_group_adminOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_group_adminOperationCompleted
        End If
        ' Returns immediately; the DataSet arrives later through
        ' fensavo_get_consumption_tool_group_adminCompleted.
        Me.InvokeAsync("fensavo_get_consumption_tool_group_admin", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_group_adminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the stored delegate when the asynchronous group admin request ends, however it
    ''' ended.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_group_adminOperationCompleted(ByVal arg As Object)
        ' With no subscriber, neither the DataSet nor any error is reported.
        If (Not (Me.fensavo_get_consumption_tool_group_adminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four completion values into the typed args and raises the event.
            RaiseEvent fensavo_get_consumption_tool_group_adminCompleted(Me, New fensavo_get_consumption_tool_group_adminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_group_list",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_group_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Same two-value array as the other group queries; only the name string and the SOAP
        ' action on this method set it apart.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_group_list", New Object() {company_id, company_key})
        ' Element 0 cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_consumption_tool_group_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the two company values; the result is collected with
        ' Endfensavo_get_consumption_tool_group_list.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_group_list", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_consumption_tool_group_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Throws the request's exception here if the call failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_listAsync(ByVal company_id As String, ByVal company_key As String)
        ' Nothing becomes the state object for calls through this overload.
        Me.fensavo_get_consumption_tool_group_listAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is built only once and kept for every later call of this operation.
        If (Me.fensavo_get_consumption_tool_group_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_group_listOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_group_listOperationCompleted
        End If
        ' Completion is reported through
        ' Onfensavo_get_consumption_tool_group_listOperationCompleted on the context captured when
        ' this call was made.
        Me.InvokeAsync("fensavo_get_consumption_tool_group_list", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_group_listOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles the end of each asynchronous group list request.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_group_listOperationCompleted(ByVal arg As Object)
        ' A missing subscriber means the reply is dropped without notice.
        If (Not (Me.fensavo_get_consumption_tool_group_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass to the typed args as received.
            RaiseEvent fensavo_get_consumption_tool_group_listCompleted(Me, New fensavo_get_consumption_tool_group_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_group_list_3_0_A",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_group_list_3_0_A(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Identical arguments to fensavo_get_consumption_tool_group_list. Only the operation name
        ' string selects this variant, so a typo here silently reaches the wrong server method or
        ' fails.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_group_list_3_0_A", New Object() {company_id, company_key})
        ' Element 0 of the results holds the DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_consumption_tool_group_list_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the _3_0_A group list, with the same two-value array as the blocking call.
        Return Me.BeginInvoke("fensavo_get_consumption_tool_group_list_3_0_A", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_consumption_tool_group_list_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any failure of the request started by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 cast to DataSet, as in the blocking call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_3_0_AAsync(ByVal company_id As String, ByVal company_key As String)
        ' Uses Nothing as userState for this call.
        Me.fensavo_get_consumption_tool_group_list_3_0_AAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_consumption_tool_group_list_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Stores the completion delegate on the first Async call of this operation.
        If (Me.fensavo_get_consumption_tool_group_list_3_0_AOperationCompleted Is Nothing) Then
            Me.fensavo_get_consumption_tool_group_list_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_consumption_tool_group_list_3_0_AOperationCompleted
        End If
        ' Starts the request and returns; the reply is delivered through
        ' fensavo_get_consumption_tool_group_list_3_0_ACompleted.
        Me.InvokeAsync("fensavo_get_consumption_tool_group_list_3_0_A", New Object() {company_id, company_key}, Me.fensavo_get_consumption_tool_group_list_3_0_AOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished asynchronous _3_0_A group list request.
    ''' </summary>
    Private Sub Onfensavo_get_consumption_tool_group_list_3_0_AOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, the outcome is not reported anywhere.
        If (Not (Me.fensavo_get_consumption_tool_group_list_3_0_ACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the four values taken from invokeArgs.
            RaiseEvent fensavo_get_consumption_tool_group_list_3_0_ACompleted(Me, New fensavo_get_consumption_tool_group_list_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_consumption_tool_group_list_searchable_3_0_A",  _
     RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_consumption_tool_group_list_searchable_3_0_A(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Blocking call with only company_id and company_key; the operation name string is the
        ' only thing that selects the searchable variant on the server.
        Dim results() As Object = Me.Invoke("fensavo_get_consumption_tool_group_list_searchable_3_0_A", New Object() {company_id, company_key})
        ' The DataSet is element 0 of the results; a nil reply is returned as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
