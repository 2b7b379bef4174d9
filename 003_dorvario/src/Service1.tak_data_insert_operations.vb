' Wraps six remote report-insert operations, each taking company credentials,
' department/category/zone ranges, machine selection, dates, username, shift/tool/part ranges, a
' grouping term and two integer availability levels, and returning one string. Each operation
' offers up to three calling styles: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke/EndInvoke, and an event-driven Async call through InvokeAsync. The Async style
' routes completion through a lazily filled SendOrPostCallback field to a private handler, which
' raises the matching Completed event. The argument arrays are positional, so their element order
' must match each method's declared parameter order. Option Strict Off allows implicit narrowing
' and late binding, while Option Explicit On still forces every variable to be declared.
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
        ''' Completion delegate for the _table_20_0_18 Async path. It stays Nothing until the first
        ''' Async call for this operation, is then bound to this instance's handler, and is reused
        ''' by every later call on the same proxy.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_table_20_0_18OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the _table_21_11_0 Async path. It is filled on first use and
        ''' reused afterwards, so it is created at most once per proxy instance.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_table_21_11_0OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the 16_1_78 Async path. It holds a reference to Me, so the proxy
        ''' stays reachable while the delegate is held by a pending call.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_16_1_78OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the 20_0_16 Async path. Like the other five fields, it is
        ''' assigned lazily inside the matching Async overload and never cleared afterwards.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_20_0_16OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the 20_0_17 Async path. It is set only by the Async overload
        ''' that takes userState, which the shorter overload always reaches.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_20_0_17OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the 20_0_18 Async path. It is the last of six independent
        ''' fields, one per operation, so completions of different operations never share a handler.
        ''' </summary>
        Private fensavo_report_TAK_data_insert_20_0_18OperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_table_20_0_18(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking and returns at once. The 21 arguments are packed by
            ' position: dsMachine_id sits at index 8 and username at index 11, and swapping any
            ' two would send values under the wrong element names. The callback runs when the
            ' response arrives, and asyncState comes back unchanged on the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_table_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_table_20_0_18(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running, then either rethrows any fault or
            ' transport error from the call or returns the decoded response values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the operation's return value. If the response carries no value, this
            ' yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            ' Convenience overload that passes Nothing as userState. Completion handlers then
            ' cannot tell concurrent calls of this operation apart by their state object.
            Me.fensavo_report_TAK_data_insert_table_20_0_18Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_table_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            ' The delegate is built only once, on the first Async call. Later calls skip this
            ' branch and reuse the same delegate instance.
            If (Me.fensavo_report_TAK_data_insert_table_20_0_18OperationCompleted Is Nothing) Then
                ' Binds the private handler to this instance. Without this assignment, InvokeAsync
                ' would get Nothing and the Completed event would never fire.
                Me.fensavo_report_TAK_data_insert_table_20_0_18OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_table_20_0_18OperationCompleted
            End If
            ' Queues the request and returns immediately. When the response or error arrives, the
            ' framework posts the completion delegate with an InvokeCompletedEventArgs through the
            ' synchronization context captured at this call, so in a UI application the handler
            ' runs on the calling thread.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_table_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_table_20_0_18OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an Async call for _table_20_0_18 finishes. It turns the framework's untyped
        ''' argument into this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_table_20_0_18OperationCompleted(ByVal arg As Object)
            ' Not has lower precedence than Is in VB, so this reads as "the event's backing field
            ' is not Nothing". In other words, it tests whether any handler is subscribed. With no
            ' subscribers, the result and any error are dropped silently.
            If (Not (Me.fensavo_report_TAK_data_insert_table_20_0_18CompletedEvent) Is Nothing) Then
                ' The framework always passes an InvokeCompletedEventArgs here, so the cast does
                ' not fail for calls queued by the Async overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the result array, error, cancellation flag and caller's userState into
                ' the typed args. A failed call therefore reaches handlers through the Error
                ' property rather than as a thrown exception.
                RaiseEvent fensavo_report_TAK_data_insert_table_20_0_18Completed(Me, New fensavo_report_TAK_data_insert_table_20_0_18CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_table_21_11_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_table_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String) As String
            ' Blocks until the server answers. Compared with the _table_20_0_18 variant, the array
            ' gains multi_availability_level as its 22nd element (index 21). A SOAP fault or
            ' transport failure surfaces here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_table_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level})
            ' The string return comes from index 0. A response element that is absent gives
            ' Nothing, so callers should not assume a non-empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_table_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same 22-element array as the blocking call, in the same order. The operation name
            ' string selects the SOAP metadata, so it must match the attributed method name
            ' exactly.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_table_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_table_21_11_0(ByVal asyncResult As System.IAsyncResult) As String
            ' Pass only the IAsyncResult returned by
            ' Beginfensavo_report_TAK_data_insert_table_21_11_0, and call this once per Begin.
            ' Errors raised during the call are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the single string result. Any extra response values would sit at higher
            ' indexes, and this operation declares none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_table_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String)
            ' Forwards with userState Nothing. All 22 data arguments are passed through unchanged
            ' and in order.
            Me.fensavo_report_TAK_data_insert_table_21_11_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_table_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal dsMachine_id As System.Data.DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal multi_availability_level As String, ByVal userState As Object)
            ' The lazy check keeps one delegate per proxy for this operation. Two racing first
            ' calls on separate threads would each assign an equivalent delegate, so either
            ' outcome works.
            If (Me.fensavo_report_TAK_data_insert_table_21_11_0OperationCompleted Is Nothing) Then
                ' Points completion at the _table_21_11_0 handler. Wiring it to another
                ' operation's handler would raise the wrong event with the wrong args type.
                Me.fensavo_report_TAK_data_insert_table_21_11_0OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_table_21_11_0OperationCompleted
            End If
            ' Queues the call with the 22-element array. userState is carried through unchanged to
            ' the Completed event's UserState, and that is how a subscriber matches a result to
            ' its request.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_table_21_11_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, dsMachine_id, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, multi_availability_level}, Me.fensavo_report_TAK_data_insert_table_21_11_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for _table_21_11_0. It is invoked by the framework after InvokeAsync
        ''' finishes, whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_table_21_11_0OperationCompleted(ByVal arg As Object)
            ' Raises nothing when no one listens. Subscribe before calling the Async overload, or
            ' the outcome of calls already in flight may be lost.
            If (Not (Me.fensavo_report_TAK_data_insert_table_21_11_0CompletedEvent) Is Nothing) Then
                ' Unboxes the framework's completion data. Results is Nothing when the call ended
                ' in an error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reading the typed result of a failed call from the args is expected to throw, so
                ' handlers should check Error and Cancelled first.
                RaiseEvent fensavo_report_TAK_data_insert_table_21_11_0Completed(Me, New fensavo_report_TAK_data_insert_table_21_11_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_16_1_78", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_16_1_78(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
            ' Blocking call for 16_1_78. This variant takes machine_id_from and machine_id_to
            ' (indexes 8 and 9) instead of a DataSet. Every later element therefore shifts up by
            ' one: username is index 12 here, against 11 in the _table_20_0_18 array.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
            ' Returns the server's string from index 0, or Nothing if none came back.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_16_1_78(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts 16_1_78 without blocking, using the same 22-element order as the synchronous
            ' call. The callback and asyncState follow the standard asynchronous pattern of
            ' BeginInvoke.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_16_1_78(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until 16_1_78 completes, then rethrows any failure from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result to String. With Option Strict Off, a non-string value would
            ' be converted rather than rejected at compile time.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_78Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            ' Passes Nothing as userState, forwarding the 22 values in their declared order.
            Me.fensavo_report_TAK_data_insert_16_1_78Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_16_1_78Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            ' Creates the completion delegate only when it is still unset, so repeated Async calls
            ' allocate nothing extra for it.
            If (Me.fensavo_report_TAK_data_insert_16_1_78OperationCompleted Is Nothing) Then
                ' Binds completion to the 16_1_78 handler on this instance.
                Me.fensavo_report_TAK_data_insert_16_1_78OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_16_1_78OperationCompleted
            End If
            ' Queues 16_1_78. The array order must stay identical to the blocking and Begin
            ' variants, because all three map to the same SOAP parameters by position.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_16_1_78", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_16_1_78OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for 16_1_78. It converts the framework callback into the typed
        ''' Completed event.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_16_1_78OperationCompleted(ByVal arg As Object)
            ' Fires the event only when it has subscribers. Otherwise the completion is ignored.
            If (Not (Me.fensavo_report_TAK_data_insert_16_1_78CompletedEvent) Is Nothing) Then
                ' Recovers the framework args passed through the untyped callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds typed args from Results, Error, Cancelled and UserState, and raises the
                ' event with this proxy as sender.
                RaiseEvent fensavo_report_TAK_data_insert_16_1_78Completed(Me, New fensavo_report_TAK_data_insert_16_1_78CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_20_0_16", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_20_0_16(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
            ' Blocking call for 20_0_16, with the same 22 parameters in the same order as 16_1_78.
            ' Only the operation name and SOAP action differ. With Literal use and the Wrapped
            ' style, these values become child elements of a wrapper element named after the
            ' operation.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
            ' Index 0 is the return value. A missing element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_20_0_16(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins 20_0_16 and returns an IAsyncResult that has to be handed to the matching End
            ' method to get the result or the error.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_20_0_16(ByVal asyncResult As System.IAsyncResult) As String
            ' Call this once per Begin. The IAsyncResult must come from
            ' Beginfensavo_report_TAK_data_insert_20_0_16.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast fails only if the response value cannot convert to String. An absent value
            ' gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_16Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            ' Forwards with userState Nothing, which is enough when only one 20_0_16 call runs at
            ' a time.
            Me.fensavo_report_TAK_data_insert_20_0_16Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_16Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            ' Lazily creates the 20_0_16 completion delegate on first use.
            If (Me.fensavo_report_TAK_data_insert_20_0_16OperationCompleted Is Nothing) Then
                ' Without this binding, InvokeAsync would have no completion target and the
                ' 20_0_16 Completed event would never be raised.
                Me.fensavo_report_TAK_data_insert_20_0_16OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_20_0_16OperationCompleted
            End If
            ' Queues the call. The completion callback is later posted on the synchronization
            ' context current at this line.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_20_0_16", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_20_0_16OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for 20_0_16.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_20_0_16OperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, so no args object is allocated when there are no
            ' subscribers.
            If (Not (Me.fensavo_report_TAK_data_insert_20_0_16CompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync passes to its completion delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation reach subscribers through the args. Nothing is thrown on
                ' this path.
                RaiseEvent fensavo_report_TAK_data_insert_20_0_16Completed(Me, New fensavo_report_TAK_data_insert_20_0_16CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_20_0_17", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_20_0_17(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
            ' Blocking call for 20_0_17. The 22 elements run from company_id at index 0 to part_to
            ' at index 21. The two availability levels are Integer, so they are always sent, even
            ' when 0.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
            ' Returns the server's string, or Nothing when the response holds no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_20_0_17(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts 20_0_17 asynchronously with the same positional array as the blocking call.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_20_0_17(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits if needed, then rethrows any error from the call. Call it exactly once for
            ' each Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the single return value to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_17Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            ' Forwards to the full overload with userState Nothing.
            Me.fensavo_report_TAK_data_insert_20_0_17Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_17Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            ' The delegate is built once per proxy, then reused for every later 20_0_17 Async
            ' call.
            If (Me.fensavo_report_TAK_data_insert_20_0_17OperationCompleted Is Nothing) Then
                ' Routes 20_0_17 completions to the handler below.
                Me.fensavo_report_TAK_data_insert_20_0_17OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_20_0_17OperationCompleted
            End If
            ' Queues 20_0_17. Any userState given is handed back on the Completed event's args.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_20_0_17", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_20_0_17OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for 20_0_17.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_20_0_17OperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.fensavo_report_TAK_data_insert_20_0_17CompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the 20_0_17 args type and raises the event.
                RaiseEvent fensavo_report_TAK_data_insert_20_0_17Completed(Me, New fensavo_report_TAK_data_insert_20_0_17CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_TAK_data_insert_20_0_18", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_TAK_data_insert_20_0_18(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String) As String
            ' Blocking call for 20_0_18, using the range form with machine_id_from and
            ' machine_id_to rather than the DataSet taken by _table_20_0_18. Don't mix the two
            ' argument layouts.
            Dim results() As Object = Me.Invoke("fensavo_report_TAK_data_insert_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to})
            ' Index 0 carries the returned string, and it is Nothing if absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_TAK_data_insert_20_0_18(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins 20_0_18, passing the 22 values by position along with the caller's callback
            ' and asyncState.
            Return Me.BeginInvoke("fensavo_report_TAK_data_insert_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_TAK_data_insert_20_0_18(ByVal asyncResult As System.IAsyncResult) As String
            ' Accepts only the IAsyncResult from the matching Begin call, and surfaces any failure
            ' as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the string result of 20_0_18.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String)
            ' Forwards with userState Nothing.
            Me.fensavo_report_TAK_data_insert_20_0_18Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_TAK_data_insert_20_0_18Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal shift_from As String, ByVal shift_to As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal group_by_term As String, ByVal intFrom_availability_level As Integer, ByVal intTo_availability_level As Integer, ByVal part_from As String, ByVal part_to As String, ByVal userState As Object)
            ' Lazily creates the last of the six completion delegates.
            If (Me.fensavo_report_TAK_data_insert_20_0_18OperationCompleted Is Nothing) Then
                ' Binds 20_0_18 completions to this instance's handler.
                Me.fensavo_report_TAK_data_insert_20_0_18OperationCompleted = AddressOf Me.Onfensavo_report_TAK_data_insert_20_0_18OperationCompleted
            End If
            ' Queues 20_0_18 and returns without waiting for the server.
            Me.InvokeAsync("fensavo_report_TAK_data_insert_20_0_18", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, shift_from, shift_to, tool_id_from, tool_id_to, group_by_term, intFrom_availability_level, intTo_availability_level, part_from, part_to}, Me.fensavo_report_TAK_data_insert_20_0_18OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for 20_0_18. Like the other five, it runs once per finished Async
        ''' call.
        ''' </summary>
        Private Sub Onfensavo_report_TAK_data_insert_20_0_18OperationCompleted(ByVal arg As Object)
            ' Raises nothing unless a handler is attached.
            If (Not (Me.fensavo_report_TAK_data_insert_20_0_18CompletedEvent) Is Nothing) Then
                ' Casts the callback argument back to the framework's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes result, error, cancellation and userState to subscribers through the
                ' typed 20_0_18 args.
                RaiseEvent fensavo_report_TAK_data_insert_20_0_18Completed(Me, New fensavo_report_TAK_data_insert_20_0_18CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        
        
        
        
        
    End Class
    
End Namespace
