' Wraps a set of remote SOAP operations so callers can use them as ordinary methods that return a
' DataSet, or a String for the grid-save call. Most operations come in three styles built on the
' base protocol class: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based call through InvokeAsync, whose private completion handler turns
' the framework's result into a typed event. Every style names the operation with a string that
' must match a method on this class carrying the SOAP attribute. Each style passes its arguments
' as an object array whose order must follow that method's parameter list. The event-based calls
' share per-operation delegate fields, filled on first use, and report only to handlers already
' attached to the matching Completed event. Each Begin call needs its IAsyncResult passed to the
' paired End call to get the result or the call's exception.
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
        
        '''<remarks/>
        Public Function Beginfensavo_admin_get_process_values(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the remote call and returns at once. The callback, if given, runs when the
            ' response arrives, and asyncState comes back as AsyncState on the returned
            ' IAsyncResult. company_id must stay before company_key in the array, because the base
            ' class maps elements to request parameters by position.
            Return Me.BeginInvoke("fensavo_admin_get_process_values", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_admin_get_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the call started by the Begin method above finishes. It
            ' rethrows any SOAP fault or transport error here rather than in the callback, so the
            ' IAsyncResult must be the one that Begin method returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the returned array holds the operation's return value; with no ByRef
            ' parameters the array has just that one element. CType raises InvalidCastException if
            ' the response held something other than a DataSet, and yields Nothing when the
            ' response carried no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_get_process_valuesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState, so the Completed event cannot tell this call
            ' apart from another one started the same way.
            Me.fensavo_admin_get_process_valuesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_get_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created only on the first event-based call and kept in a
            ' field, so later calls reuse it instead of allocating a new one each time.
            If (Me.fensavo_admin_get_process_valuesOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so completions are raised as
                ' events of the proxy that started the call.
                Me.fensavo_admin_get_process_valuesOperationCompleted = AddressOf Me.Onfensavo_admin_get_process_valuesOperationCompleted
            End If
            ' InvokeAsync returns immediately and, when the call ends, invokes the delegate with
            ' an InvokeCompletedEventArgs on the synchronization context captured at this point,
            ' such as the UI thread in a Windows Forms app. userState is carried through to that
            ' result, and CancelAsync uses it as the key to cancel this call.
            Me.InvokeAsync("fensavo_admin_get_process_values", New Object() {company_id, company_key}, Me.fensavo_admin_get_process_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion argument and republishes it as the
        ''' operation-specific Completed event.
        ''' </summary>
        Private Sub Onfensavo_admin_get_process_valuesOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the Completed event is Nothing when no handler is
            ' attached. In that case the result, including any error, is dropped without notice,
            ' so handlers must be attached before the call can finish.
            If (Not (Me.fensavo_admin_get_process_valuesCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, so the cast
                ' only narrows the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. When a call
                ' fails or is cancelled, Error or Cancelled is set and Results carries no usable
                ' value.
                RaiseEvent fensavo_admin_get_process_valuesCompleted(Me, New fensavo_admin_get_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_admin_get_process_values_choosen_mac"& _ 
            "hine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_admin_get_process_values_choosen_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives. The elements go out as
            ' company_id, company_key and machine_id, in that order. Swapping machine_id with
            ' another String argument would still compile, but each value would be sent under the
            ' wrong parameter name.
            Dim results() As Object = Me.Invoke("fensavo_admin_get_process_values_choosen_machine", New Object() {company_id, company_key, machine_id})
            ' Returns element 0 cast to DataSet. Invoke has already thrown any SOAP fault or
            ' network error before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_admin_get_process_values_choosen_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same three-element array as the blocking call. The name string must stay
            ' identical to the synchronous method's name, because the base class looks up the SOAP
            ' attribute and parameter list by that name.
            Return Me.BeginInvoke("fensavo_admin_get_process_values_choosen_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_admin_get_process_values_choosen_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if the call is still running. Any exception from the remote side surfaces
            ' here, not in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Applies the blocking call's cast to the asynchronous result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_get_process_values_choosen_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the overload below with Nothing as userState.
            Me.fensavo_admin_get_process_values_choosen_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_get_process_values_choosen_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance; a later call finds it already set
            ' and goes straight to InvokeAsync.
            If (Me.fensavo_admin_get_process_values_choosen_machineOperationCompleted Is Nothing) Then
                Me.fensavo_admin_get_process_values_choosen_machineOperationCompleted = AddressOf Me.Onfensavo_admin_get_process_values_choosen_machineOperationCompleted
            End If
            ' Each call builds a fresh array, so starting several lookups for different machine_id
            ' values in a row does not mix their arguments. Give each call its own userState to
            ' tell the completions apart.
            Me.InvokeAsync("fensavo_admin_get_process_values_choosen_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_admin_get_process_values_choosen_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the machine lookup completes. It only forwards the result, so any handling of
        ''' Error or Cancelled belongs to the event subscriber.
        ''' </summary>
        Private Sub Onfensavo_admin_get_process_values_choosen_machineOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, no event is raised and the result leaves no further
            ' trace.
            If (Not (Me.fensavo_admin_get_process_values_choosen_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new event-args object is built for every completion, so each raise carries the
                ' outcome of exactly one call.
                RaiseEvent fensavo_admin_get_process_values_choosen_machineCompleted(Me, New fensavo_admin_get_process_values_choosen_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_process_values(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal process_name As String, ByVal from_date As Date, ByVal to_date As Date) As System.Data.DataSet
            ' The six elements are sent in parameter order. The XML serializer writes from_date
            ' and to_date as date-time text, and the Kind of each Date decides whether a time-zone
            ' offset is included, so a Local value and a Utc value with the same clock time are
            ' sent differently.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_process_values", New Object() {company_id, company_key, card_no, process_name, from_date, to_date})
            ' The DataSet comes back as the remote side built it; this method adds no filtering or
            ' ordering.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_process_values(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal process_name As String, ByVal from_date As Date, ByVal to_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same six-argument request without blocking; the two Date values are boxed
            ' into the Object array at this point.
            Return Me.BeginInvoke("fensavo_get_historical_process_values", New Object() {company_id, company_key, card_no, process_name, from_date, to_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the Begin call whose IAsyncResult is passed in, and raises any exception
            ' from the request here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is cast to DataSet, as in the blocking version.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal process_name As String, ByVal from_date As Date, ByVal to_date As Date)
            ' Forwards with Nothing as userState, so the completion event's UserState will be
            ' Nothing.
            Me.fensavo_get_historical_process_valuesAsync(company_id, company_key, card_no, process_name, from_date, to_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal process_name As String, ByVal from_date As Date, ByVal to_date As Date, ByVal userState As Object)
            ' The shared completion delegate is created lazily, as for the other operations in
            ' this class.
            If (Me.fensavo_get_historical_process_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_process_valuesOperationCompleted = AddressOf Me.Onfensavo_get_historical_process_valuesOperationCompleted
            End If
            ' The date rules from fensavo_get_historical_process_values apply to this call too.
            ' The values are fixed in the array when the call starts, so later changes to the
            ' caller's variables do not affect it.
            Me.InvokeAsync("fensavo_get_historical_process_values", New Object() {company_id, company_key, card_no, process_name, from_date, to_date}, Me.fensavo_get_historical_process_valuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework completion for the historical query into its own Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_historical_process_valuesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached, which discards both the DataSet and any
            ' error.
            If (Not (Me.fensavo_get_historical_process_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same kind of object array that EndInvoke returns, with
                ' the DataSet at element 0.
                RaiseEvent fensavo_get_historical_process_valuesCompleted(Me, New fensavo_get_historical_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_operation_numbers_by_work_orde"& _ 
            "r_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_operation_numbers_by_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String) As System.Data.DataSet
            ' The work-order number goes third in the array, after the two company values,
            ' matching this method's parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_operation_numbers_by_work_order_no", New Object() {company_id, company_key, strWork_order_no})
            ' The cast passes both an empty DataSet and Nothing through unchanged, so callers
            ' should check for both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_operation_numbers_by_work_order_no(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. The callback runs on a worker thread rather than on the caller's
            ' thread, so UI code in it must be marshalled back.
            Return Me.BeginInvoke("fensavo_get_operation_numbers_by_work_order_no", New Object() {company_id, company_key, strWork_order_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_operation_numbers_by_work_order_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the call has not finished yet, this blocks until it does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to DataSet, as the blocking form does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_numbers_by_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_operation_numbers_by_work_order_noAsync(company_id, company_key, strWork_order_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_numbers_by_work_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal userState As Object)
            ' The delegate is created on the first event-based call only.
            If (Me.fensavo_get_operation_numbers_by_work_order_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_operation_numbers_by_work_order_noOperationCompleted = AddressOf Me.Onfensavo_get_operation_numbers_by_work_order_noOperationCompleted
            End If
            ' Each call sends its own copy of the three arguments; the completion arrives later
            ' through the handler below.
            Me.InvokeAsync("fensavo_get_operation_numbers_by_work_order_no", New Object() {company_id, company_key, strWork_order_no}, Me.fensavo_get_operation_numbers_by_work_order_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the work-order lookup's completion to subscribers of its Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_operation_numbers_by_work_order_noOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the lookup result is discarded.
            If (Not (Me.fensavo_get_operation_numbers_by_work_order_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on as they are, so subscribers must check them
                ' before using the result.
                RaiseEvent fensavo_get_operation_numbers_by_work_order_noCompleted(Me, New fensavo_get_operation_numbers_by_work_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_operation_numbers_by_part_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_operation_numbers_by_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' The part number is the only lookup key besides the two company values. The array
            ' order must follow the parameter list, with part_no last.
            Dim results() As Object = Me.Invoke("fensavo_get_operation_numbers_by_part_no", New Object() {company_id, company_key, part_no})
            ' Returns the first result element as a DataSet, or Nothing if the response carried
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_operation_numbers_by_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the part-number lookup, taking the same three arguments in the same
            ' order.
            Return Me.BeginInvoke("fensavo_get_operation_numbers_by_part_no", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_operation_numbers_by_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions from the remote part-number lookup are thrown here when the call is
            ' ended.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking lookup.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_numbers_by_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_operation_numbers_by_part_noAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_operation_numbers_by_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' Reuses the stored delegate once it exists.
            If (Me.fensavo_get_operation_numbers_by_part_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_operation_numbers_by_part_noOperationCompleted = AddressOf Me.Onfensavo_get_operation_numbers_by_part_noOperationCompleted
            End If
            ' Starts the lookup without blocking; the result arrives through the handler below.
            Me.InvokeAsync("fensavo_get_operation_numbers_by_part_no", New Object() {company_id, company_key, part_no}, Me.fensavo_get_operation_numbers_by_part_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the part-number lookup's completion as a typed event.
        ''' </summary>
        Private Sub Onfensavo_get_operation_numbers_by_part_noOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is ignored.
            If (Not (Me.fensavo_get_operation_numbers_by_part_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back unchanged, so a caller can match this event to the call
                ' that started it.
                RaiseEvent fensavo_get_operation_numbers_by_part_noCompleted(Me, New fensavo_get_operation_numbers_by_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_no_from_work_order_no_and_o"& _ 
            "peration_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_no_from_work_order_no_and_operation_no(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal strOperation_number As String) As System.Data.DataSet
            ' Sends four elements: the two company values, then strWork_order_no and
            ' strOperation_number. Both keys are Strings, so the compiler cannot catch them being
            ' passed in swapped order.
            Dim results() As Object = Me.Invoke("fensavo_get_card_no_from_work_order_no_and_operation_no", New Object() {company_id, company_key, strWork_order_no, strOperation_number})
            ' Element 0 is the only result value and is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_card_no_from_work_order_no_and_operation_no(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal strOperation_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps the same four-element order as the blocking call, because both map
            ' to one parameter list.
            Return Me.BeginInvoke("fensavo_get_card_no_from_work_order_no_and_operation_no", New Object() {company_id, company_key, strWork_order_no, strOperation_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_card_no_from_work_order_no_and_operation_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the card lookup finishes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_no_from_work_order_no_and_operation_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal strOperation_number As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_card_no_from_work_order_no_and_operation_noAsync(company_id, company_key, strWork_order_no, strOperation_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_card_no_from_work_order_no_and_operation_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWork_order_no As String, ByVal strOperation_number As String, ByVal userState As Object)
            ' The delegate is created on the first use of this event-based call.
            If (Me.fensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted = AddressOf Me.Onfensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted
            End If
            ' The four arguments are fixed in a new array when the call starts.
            Me.InvokeAsync("fensavo_get_card_no_from_work_order_no_and_operation_no", New Object() {company_id, company_key, strWork_order_no, strOperation_number}, Me.fensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the card lookup.
        ''' </summary>
        Private Sub Onfensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the operation-specific event args before
                ' raising.
                RaiseEvent fensavo_get_card_no_from_work_order_no_and_operation_noCompleted(Me, New fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_process_values_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_process_values_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String) As System.Data.DataSet
            ' The dates here are plain strings, unlike in fensavo_get_historical_process_values.
            ' Their format is left entirely to the caller, and nothing checks it before sending.
            ' strProcess_values also travels as a single string, not as a list of names.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_process_values_3_0", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date})
            ' As with the other calls, element 0 is cast to DataSet, and a result of any other
            ' type raises InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_process_values_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same six String elements as the blocking call; the date strings are sent
            ' exactly as given.
            Return Me.BeginInvoke("fensavo_get_historical_process_values_3_0", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_process_values_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault reported for the request, including one about a date string, is thrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking version.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_values_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_historical_process_values_3_0Async(company_id, company_key, machine_id, strProcess_values, from_date, to_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_values_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
            ' The delegate is created lazily and then reused.
            If (Me.fensavo_get_historical_process_values_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_process_values_3_0OperationCompleted = AddressOf Me.Onfensavo_get_historical_process_values_3_0OperationCompleted
            End If
            ' All six arguments travel as Strings, in parameter order.
            Me.InvokeAsync("fensavo_get_historical_process_values_3_0", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date}, Me.fensavo_get_historical_process_values_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the string-dated historical query.
        ''' </summary>
        Private Sub Onfensavo_get_historical_process_values_3_0OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result is discarded.
            If (Not (Me.fensavo_get_historical_process_values_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on to subscribers unchanged.
                RaiseEvent fensavo_get_historical_process_values_3_0Completed(Me, New fensavo_get_historical_process_values_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_process_values_3_0_T", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_process_values_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal p_order As String) As System.Data.DataSet
            ' This request matches fensavo_get_historical_process_values_3_0 with p_order added as
            ' a seventh element. p_order must stay last in the array to match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_process_values_3_0_T", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, p_order})
            ' p_order is neither checked nor defaulted here. If Nothing is passed, the serializer
            ' leaves its element out of the request, as it does for the other String arguments.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_process_values_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must keep the same seven-element order as the blocking call, because both
            ' map to the same parameter list.
            Return Me.BeginInvoke("fensavo_get_historical_process_values_3_0_T", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_process_values_3_0_T(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call and rethrows any error it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_values_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal p_order As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_historical_process_values_3_0_TAsync(company_id, company_key, machine_id, strProcess_values, from_date, to_date, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_process_values_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strProcess_values As String, ByVal from_date As String, ByVal to_date As String, ByVal p_order As String, ByVal userState As Object)
            ' The delegate is created on the first use of this event-based call.
            If (Me.fensavo_get_historical_process_values_3_0_TOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_process_values_3_0_TOperationCompleted = AddressOf Me.Onfensavo_get_historical_process_values_3_0_TOperationCompleted
            End If
            ' p_order stays the seventh element here too, after to_date.
            Me.InvokeAsync("fensavo_get_historical_process_values_3_0_T", New Object() {company_id, company_key, machine_id, strProcess_values, from_date, to_date, p_order}, Me.fensavo_get_historical_process_values_3_0_TOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes completion of the ordered historical query as its own event.
        ''' </summary>
        Private Sub Onfensavo_get_historical_process_values_3_0_TOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no handlers.
            If (Not (Me.fensavo_get_historical_process_values_3_0_TCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fresh event-args object is built for each completion.
                RaiseEvent fensavo_get_historical_process_values_3_0_TCompleted(Me, New fensavo_get_historical_process_values_3_0_TCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_info_by_verification_co"& _ 
            "de", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_info_by_verification_code(ByVal company_id As String, ByVal company_key As String, ByVal verification_code As String) As System.Data.DataSet
            ' The verification code is passed through unchanged as the third element; no trimming
            ' or case change happens on this side.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_info_by_verification_code", New Object() {company_id, company_key, verification_code})
            ' Returns the first result element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_employee_info_by_verification_code(ByVal company_id As String, ByVal company_key As String, ByVal verification_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form with the same three-element array.
            Return Me.BeginInvoke("fensavo_get_employee_info_by_verification_code", New Object() {company_id, company_key, verification_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_employee_info_by_verification_code(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the lookup and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking version.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_info_by_verification_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal verification_code As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_employee_info_by_verification_codeAsync(company_id, company_key, verification_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_employee_info_by_verification_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal verification_code As String, ByVal userState As Object)
            ' The stored delegate is reused once it has been created.
            If (Me.fensavo_get_employee_info_by_verification_codeOperationCompleted Is Nothing) Then
                Me.fensavo_get_employee_info_by_verification_codeOperationCompleted = AddressOf Me.Onfensavo_get_employee_info_by_verification_codeOperationCompleted
            End If
            ' Starts the lookup; the result is reported through the handler below.
            Me.InvokeAsync("fensavo_get_employee_info_by_verification_code", New Object() {company_id, company_key, verification_code}, Me.fensavo_get_employee_info_by_verification_codeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the verification-code lookup.
        ''' </summary>
        Private Sub Onfensavo_get_employee_info_by_verification_codeOperationCompleted(ByVal arg As Object)
            ' Without a handler the result is lost.
            If (Not (Me.fensavo_get_employee_info_by_verification_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the subscriber as they are, so the subscriber must
                ' check them.
                RaiseEvent fensavo_get_employee_info_by_verification_codeCompleted(Me, New fensavo_get_employee_info_by_verification_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_saved_grid_choices", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_saved_grid_choices(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String) As System.Data.DataSet
            ' The arguments are sent in the same order, with the same names, as the first four
            ' arguments of fensavo_save_grid_choices.
            Dim results() As Object = Me.Invoke("fensavo_get_saved_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name})
            ' Cast to DataSet as in the other lookups; callers should allow for Nothing as well as
            ' for an empty table.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_saved_grid_choices(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four arguments in the same order.
            Return Me.BeginInvoke("fensavo_get_saved_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_saved_grid_choices(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions from the remote call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_saved_grid_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_saved_grid_choicesAsync(company_id, company_key, strUsername, strRoutine_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_saved_grid_choicesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards.
            If (Me.fensavo_get_saved_grid_choicesOperationCompleted Is Nothing) Then
                Me.fensavo_get_saved_grid_choicesOperationCompleted = AddressOf Me.Onfensavo_get_saved_grid_choicesOperationCompleted
            End If
            ' Starts the grid-choice lookup without blocking.
            Me.InvokeAsync("fensavo_get_saved_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name}, Me.fensavo_get_saved_grid_choicesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the grid-choice lookup.
        ''' </summary>
        Private Sub Onfensavo_get_saved_grid_choicesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completion is dropped.
            If (Not (Me.fensavo_get_saved_grid_choicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data on as typed event args.
                RaiseEvent fensavo_get_saved_grid_choicesCompleted(Me, New fensavo_get_saved_grid_choicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_grid_choices", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_grid_choices(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal strData_string As String) As String
            ' Sends five elements, with strData_string last. Its content is passed as-is, so its
            ' format is set by the code that builds it, not here.
            Dim results() As Object = Me.Invoke("fensavo_save_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name, strData_string})
            ' Unlike the other calls, element 0 is cast to String; it is Nothing if the response
            ' carried no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_grid_choices(ByVal company_id As String, ByVal company_key As String, ByVal strUsername As String, ByVal strRoutine_name As String, ByVal strData_string As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the save without blocking. The save is not confirmed until the paired End
            ' call returns without throwing.
            Return Me.BeginInvoke("fensavo_save_grid_choices", New Object() {company_id, company_key, strUsername, strRoutine_name, strData_string}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_grid_choices(ByVal asyncResult As System.IAsyncResult) As String
            ' Exceptions from the save surface here, so a caller that never calls this method
            ' never learns whether the save failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the String answer from element 0, as the blocking save does.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
