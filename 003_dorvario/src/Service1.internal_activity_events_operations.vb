' Wraps a set of SOAP operations on a remote web service as methods of the Service1 client proxy,
' each returning a DataSet or a Boolean. An operation is offered in up to four shapes that share
' one path: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke,
' and an event-based Async method through InvokeAsync. In the Async shape, the result goes to a
' private On...OperationCompleted handler, which re-raises it as a typed Completed event. Each
' shape passes its arguments as an object array in the same order as its parameters, and reads the
' result from slot 0 of the returned array, cast to the declared type. The only state kept across
' calls is one completion delegate field per operation, filled on first use.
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
        ''' Finishes a call to fensavo_get_process_values_address started through BeginInvoke. If
        ''' the response has not arrived yet, EndInvoke blocks the caller until it does, then hands
        ''' back the deserialized values.
        ''' </summary>
        Public Function Endfensavo_get_process_values_address(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The IAsyncResult must be the one that BeginInvoke returned on this same proxy
            ' instance. Slot 0 of the array it returns holds the operation's return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType lets a Nothing in slot 0 through as Nothing, but any value that is not a
            ' DataSet throws InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Overlapping calls made through it cannot be
        ''' told apart in the Completed handler by UserState.
        ''' </summary>
        Public Overloads Sub fensavo_get_process_values_addressAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards to the full overload, so both overloads share one completion path.
            Me.fensavo_get_process_values_addressAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to the base class, which tracks the pending call by it and returns
        ''' it as UserState in the Completed event. A userState object still tied to an unfinished
        ''' call is rejected by the base class, so give each overlapping call its own object.
        ''' </summary>
        Public Overloads Sub fensavo_get_process_values_addressAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call for this operation
            ' and reused by every later one. All calls to fensavo_get_process_values_addressAsync
            ' finish through Onfensavo_get_process_values_addressOperationCompleted.
            If (Me.fensavo_get_process_values_addressOperationCompleted Is Nothing) Then
                ' Binding the handler once avoids allocating a new delegate on every call, and the
                ' field stays set for the life of the proxy.
                Me.fensavo_get_process_values_addressOperationCompleted = AddressOf Me.Onfensavo_get_process_values_addressOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion delegate is later run through the
            ' synchronization context captured here, so in a UI application the Completed event
            ' arrives on the thread that made this call.
            Me.InvokeAsync("fensavo_get_process_values_address", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_values_addressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished, failed or cancelled call of this operation. It converts the
        ''' untyped argument from the base class into the operation's own Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_process_values_addressOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the outcome is dropped here, errors included. A
            ' caller that starts the Async method without subscribing never learns whether the
            ' call succeeded.
            If (Not (Me.fensavo_get_process_values_addressCompletedEvent) Is Nothing) Then
                ' InvokeAsync always supplies an InvokeCompletedEventArgs to its callback, so this
                ' cast matches the argument the base class passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. When Error is
                ' set or Cancelled is true, Results holds no usable return value.
                RaiseEvent fensavo_get_process_values_addressCompleted(Me, New fensavo_get_process_values_addressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style sends the parameters as child elements of one wrapper
        ''' element named after the operation, in parameter order, within the request namespace. The
        ''' process_address array goes out as a sequence of elements, one per entry.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_opc_process_values_15_2_89", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_opc_process_values_15_2_89(ByVal company_id As String, ByVal company_key As String, ByVal process_address() As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply is parsed. A SOAP fault from the
            ' service is thrown here as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_opc_process_values_15_2_89", New Object() {company_id, company_key, process_address})
            ' The operation has no out parameters, so slot 0 is the only value in the results
            ' array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is queued. The callback runs on whatever thread completes
        ''' the request, not on the caller's thread as the Async event does, so UI work inside it
        ''' must be marshalled by the caller.
        ''' </summary>
        Public Function Beginfensavo_get_opc_process_values_15_2_89(ByVal company_id As String, ByVal company_key As String, ByVal process_address() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back on IAsyncResult.AsyncState. The argument array is identical in
            ' order to the one in the blocking method.
            Return Me.BeginInvoke("fensavo_get_opc_process_values_15_2_89", New Object() {company_id, company_key, process_address}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call once with the IAsyncResult from Beginfensavo_get_opc_process_values_15_2_89. Errors
        ''' from the call surface here.
        ''' </summary>
        Public Function Endfensavo_get_opc_process_values_15_2_89(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks if the call is still running, and must be given the IAsyncResult
            ' for this operation from this instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast follows the same rule as the blocking method: Nothing passes through, while
            ' a value of another type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload has no userState; overlapping calls through it share a Nothing UserState
        ''' in their Completed events.
        ''' </summary>
        Public Overloads Sub fensavo_get_opc_process_values_15_2_89Async(ByVal company_id As String, ByVal company_key As String, ByVal process_address() As String)
            ' Forwards with Nothing so that only one overload holds the delegate setup.
            Me.fensavo_get_opc_process_values_15_2_89Async(company_id, company_key, process_address, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string array is placed in the object array by reference. Changing its entries after
        ''' this call, before the request is serialized, may alter what is sent.
        ''' </summary>
        Public Overloads Sub fensavo_get_opc_process_values_15_2_89Async(ByVal company_id As String, ByVal company_key As String, ByVal process_address() As String, ByVal userState As Object)
            ' The same lazy, one-time delegate binding as the other Async methods, held in this
            ' operation's own field.
            If (Me.fensavo_get_opc_process_values_15_2_89OperationCompleted Is Nothing) Then
                Me.fensavo_get_opc_process_values_15_2_89OperationCompleted = AddressOf Me.Onfensavo_get_opc_process_values_15_2_89OperationCompleted
            End If
            ' The operation name must match the blocking method and its
            ' SoapDocumentMethodAttribute. InvokeAsync uses that method's description to serialize
            ' the array.
            Me.InvokeAsync("fensavo_get_opc_process_values_15_2_89", New Object() {company_id, company_key, process_address}, Me.fensavo_get_opc_process_values_15_2_89OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised once for each Async call of fensavo_get_opc_process_values_15_2_89, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_opc_process_values_15_2_89OperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, so an unsubscribed event costs nothing and
            ' silently discards the result.
            If (Not (Me.fensavo_get_opc_process_values_15_2_89CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args take the raw Results array together with the error, cancel
                ' flag and user state.
                RaiseEvent fensavo_get_opc_process_values_15_2_89Completed(Me, New fensavo_get_opc_process_values_15_2_89CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' record_no is an Integer, so it is sent as an int element. A record number outside the
        ''' Int32 range cannot be expressed through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_info_from_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_info_from_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Integer record_no is boxed into the object array. The serializer writes it
            ' culture-invariantly, so the caller's locale does not change the digits sent.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_info_from_record_no", New Object() {company_id, company_key, record_no})
            ' Invoke has already thrown on a fault, so reaching this line means the reply parsed.
            ' Slot 0 may still be Nothing if the reply carried no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin shape of the record-number lookup. The IAsyncResult it returns is the only way
        ''' to collect the result through EndInvoke.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_info_from_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_info_from_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors from Beginfensavo_get_work_order_info_from_record_no surface here. A Nothing
        ''' result passes through as Nothing.
        ''' </summary>
        Public Function Endfensavo_get_work_order_info_from_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call started by the Begin method finishes, then returns the values
            ' it produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that leaves userState as Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_info_from_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_work_order_info_from_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call lands in Onfensavo_get_work_order_info_from_record_noOperationCompleted, which
        ''' raises the typed Completed event only when it has subscribers.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_info_from_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_work_order_info_from_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_info_from_record_noOperationCompleted = AddressOf Me.Onfensavo_get_work_order_info_from_record_noOperationCompleted
            End If
            ' The argument order here must follow the blocking method's parameter order, because
            ' the base class maps array positions onto its parameters.
            Me.InvokeAsync("fensavo_get_work_order_info_from_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_work_order_info_from_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class completion into the typed event for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_work_order_info_from_record_noOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, this call's result and any error are dropped.
            If (Not (Me.fensavo_get_work_order_info_from_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancel flag and error come straight from the base class; nothing is filtered
                ' here.
                RaiseEvent fensavo_get_work_order_info_from_record_noCompleted(Me, New fensavo_get_work_order_info_from_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string inputs are sent as elements in the order company_id, company_key,
        ''' machine_id, part_no, op_no. Swapping two strings at the call site compiles fine but
        ''' sends each value under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_search_parts_by_part_no_op_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_search_parts_by_part_no_op_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String) As System.Data.DataSet
            ' Blocks until the reply arrives. Faults and transport errors are thrown from here as
            ' exceptions rather than returned.
            Dim results() As Object = Me.Invoke("fensavo_search_parts_by_part_no_op_no", New Object() {company_id, company_key, machine_id, part_no, op_no})
            ' Returns the DataSet from slot 0, or Nothing when the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same five-string order as the blocking method, with callback and asyncState appended.
        ''' </summary>
        Public Function Beginfensavo_search_parts_by_part_no_op_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_search_parts_by_part_no_op_no", New Object() {company_id, company_key, machine_id, part_no, op_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_search_parts_by_part_no_op_no. Call it once per IAsyncResult,
        ''' and any error from the call is thrown from here.
        ''' </summary>
        Public Function Endfensavo_search_parts_by_part_no_op_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_search_parts_by_part_no_op_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String)
            Me.fensavo_search_parts_by_part_no_op_noAsync(company_id, company_key, machine_id, part_no, op_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState must be a distinct object for each overlapping call if the caller needs to
        ''' match results back.
        ''' </summary>
        Public Overloads Sub fensavo_search_parts_by_part_no_op_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal userState As Object)
            If (Me.fensavo_search_parts_by_part_no_op_noOperationCompleted Is Nothing) Then
                Me.fensavo_search_parts_by_part_no_op_noOperationCompleted = AddressOf Me.Onfensavo_search_parts_by_part_no_op_noOperationCompleted
            End If
            ' The array here repeats the blocking method's order. The base class serializes it
            ' against that method's SOAP description.
            Me.InvokeAsync("fensavo_search_parts_by_part_no_op_no", New Object() {company_id, company_key, machine_id, part_no, op_no}, Me.fensavo_search_parts_by_part_no_op_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each Async search, on the context captured when it started.
        ''' </summary>
        Private Sub Onfensavo_search_parts_by_part_no_op_noOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the result is dropped silently.
            If (Not (Me.fensavo_search_parts_by_part_no_op_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_search_parts_by_part_no_op_noCompleted(Me, New fensavo_search_parts_by_part_no_op_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends 22 values in one wrapped request and returns the service's Boolean answer. The
        ''' Double parameters are written by the XML serializer in culture-invariant form, so a
        ''' comma decimal separator in the caller's culture does not leak into the request.
        ''' cavity_reduction and record_no are Integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_work_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_work_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user As String, ByVal part_no As String, ByVal op_no As String, ByVal cavities As Double, ByVal plan_cycle_time As Double, ByVal work_order_qty As Double, ByVal cavity_reduction As Integer, ByVal planned_setup_time As Double, ByVal capacity_factor As Double, ByVal part_info1 As String, ByVal part_info2 As String, ByVal part_info3 As String, ByVal part_info4 As String, ByVal part_info5 As String, ByVal part_info6 As String, ByVal part_info7 As String, ByVal part_info8 As String, ByVal part_info9 As String, ByVal part_info10 As String) As Boolean
            ' The 22 positions must follow the parameter list exactly; the serializer maps values
            ' by position, not by name.
            Dim results() As Object = Me.Invoke("fensavo_update_work_order", New Object() {company_id, company_key, record_no, user, part_no, op_no, cavities, plan_cycle_time, work_order_qty, cavity_reduction, planned_setup_time, capacity_factor, part_info1, part_info2, part_info3, part_info4, part_info5, part_info6, part_info7, part_info8, part_info9, part_info10})
            ' CType turns a Nothing in slot 0 into False. A False result therefore cannot, on its
            ' own, be told apart from a reply that carried no value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The same 22 parameters in the same order, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_work_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user As String, ByVal part_no As String, ByVal op_no As String, ByVal cavities As Double, ByVal plan_cycle_time As Double, ByVal work_order_qty As Double, ByVal cavity_reduction As Integer, ByVal planned_setup_time As Double, ByVal capacity_factor As Double, ByVal part_info1 As String, ByVal part_info2 As String, ByVal part_info3 As String, ByVal part_info4 As String, ByVal part_info5 As String, ByVal part_info6 As String, ByVal part_info7 As String, ByVal part_info8 As String, ByVal part_info9 As String, ByVal part_info10 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order of this array must equal the one in the blocking method, for the same
            ' reason as the Async path.
            Return Me.BeginInvoke("fensavo_update_work_order", New Object() {company_id, company_key, record_no, user, part_no, op_no, cavities, plan_cycle_time, work_order_qty, cavity_reduction, planned_setup_time, capacity_factor, part_info1, part_info2, part_info3, part_info4, part_info5, part_info6, part_info7, part_info8, part_info9, part_info10}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean outcome of the update once the call completes. Errors from the
        ''' request are thrown here instead of being turned into False.
        ''' </summary>
        Public Function Endfensavo_update_work_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking method, a Nothing in slot 0 becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 22 values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user As String, ByVal part_no As String, ByVal op_no As String, ByVal cavities As Double, ByVal plan_cycle_time As Double, ByVal work_order_qty As Double, ByVal cavity_reduction As Integer, ByVal planned_setup_time As Double, ByVal capacity_factor As Double, ByVal part_info1 As String, ByVal part_info2 As String, ByVal part_info3 As String, ByVal part_info4 As String, ByVal part_info5 As String, ByVal part_info6 As String, ByVal part_info7 As String, ByVal part_info8 As String, ByVal part_info9 As String, ByVal part_info10 As String)
            ' The argument order in this call must match the full overload; a shift of one
            ' position would compile wherever the types line up.
            Me.fensavo_update_work_orderAsync(company_id, company_key, record_no, user, part_no, op_no, cavities, plan_cycle_time, work_order_qty, cavity_reduction, planned_setup_time, capacity_factor, part_info1, part_info2, part_info3, part_info4, part_info5, part_info6, part_info7, part_info8, part_info9, part_info10, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form of the work order update. The outcome arrives only through the
        ''' fensavo_update_work_orderCompleted event.
        ''' </summary>
        Public Overloads Sub fensavo_update_work_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal user As String, ByVal part_no As String, ByVal op_no As String, ByVal cavities As Double, ByVal plan_cycle_time As Double, ByVal work_order_qty As Double, ByVal cavity_reduction As Integer, ByVal planned_setup_time As Double, ByVal capacity_factor As Double, ByVal part_info1 As String, ByVal part_info2 As String, ByVal part_info3 As String, ByVal part_info4 As String, ByVal part_info5 As String, ByVal part_info6 As String, ByVal part_info7 As String, ByVal part_info8 As String, ByVal part_info9 As String, ByVal part_info10 As String, ByVal userState As Object)
            If (Me.fensavo_update_work_orderOperationCompleted Is Nothing) Then
                Me.fensavo_update_work_orderOperationCompleted = AddressOf Me.Onfensavo_update_work_orderOperationCompleted
            End If
            ' This array must stay identical in order to the one in fensavo_update_work_order, or
            ' the asynchronous path will send fields under different elements than the synchronous
            ' one.
            Me.InvokeAsync("fensavo_update_work_order", New Object() {company_id, company_key, record_no, user, part_no, op_no, cavities, plan_cycle_time, work_order_qty, cavity_reduction, planned_setup_time, capacity_factor, part_info1, part_info2, part_info3, part_info4, part_info5, part_info6, part_info7, part_info8, part_info9, part_info10}, Me.fensavo_update_work_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_update_work_orderCompleted for each Async update, carrying the Boolean
        ''' result inside Results.
        ''' </summary>
        Private Sub Onfensavo_update_work_orderOperationCompleted(ByVal arg As Object)
            ' Without a handler, the caller gets no notice of whether the update succeeded.
            If (Not (Me.fensavo_update_work_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_work_orderCompleted(Me, New fensavo_update_work_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends record_no and p_order together with old and new start and end values as strings,
        ''' then returns a Boolean. The service receives both the old and the new pair of values in
        ''' one request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_work_order_dates", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_work_order_dates(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal username As String, ByVal machine_id As String, ByVal old_start_time As String, ByVal old_end_time As String, ByVal new_start_time As String, ByVal new_end_time As String) As Boolean
            ' Ten values in parameter order; old_start_time and old_end_time precede
            ' new_start_time and new_end_time.
            Dim results() As Object = Me.Invoke("fensavo_update_work_order_dates", New Object() {company_id, company_key, record_no, p_order, username, machine_id, old_start_time, old_end_time, new_start_time, new_end_time})
            ' A Nothing in slot 0 becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the date update; asyncState returns on the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_update_work_order_dates(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal username As String, ByVal machine_id As String, ByVal old_start_time As String, ByVal old_end_time As String, ByVal new_start_time As String, ByVal new_end_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_work_order_dates", New Object() {company_id, company_key, record_no, p_order, username, machine_id, old_start_time, old_end_time, new_start_time, new_end_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the Boolean answer from the date update, blocking if it is still in flight.
        ''' </summary>
        Public Function Endfensavo_update_work_order_dates(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_work_order_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal username As String, ByVal machine_id As String, ByVal old_start_time As String, ByVal old_end_time As String, ByVal new_start_time As String, ByVal new_end_time As String)
            Me.fensavo_update_work_order_datesAsync(company_id, company_key, record_no, p_order, username, machine_id, old_start_time, old_end_time, new_start_time, new_end_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form of the date update; the outcome arrives in
        ''' fensavo_update_work_order_datesCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_update_work_order_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal username As String, ByVal machine_id As String, ByVal old_start_time As String, ByVal old_end_time As String, ByVal new_start_time As String, ByVal new_end_time As String, ByVal userState As Object)
            If (Me.fensavo_update_work_order_datesOperationCompleted Is Nothing) Then
                Me.fensavo_update_work_order_datesOperationCompleted = AddressOf Me.Onfensavo_update_work_order_datesOperationCompleted
            End If
            ' The same ten-value order as the blocking method.
            Me.InvokeAsync("fensavo_update_work_order_dates", New Object() {company_id, company_key, record_no, p_order, username, machine_id, old_start_time, old_end_time, new_start_time, new_end_time}, Me.fensavo_update_work_order_datesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns each finished date update into the typed event, if any handler is subscribed.
        ''' </summary>
        Private Sub Onfensavo_update_work_order_datesOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event drops the result here.
            If (Not (Me.fensavo_update_work_order_datesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_work_order_datesCompleted(Me, New fensavo_update_work_order_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and company_key, so the request has no filter beyond those two
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_events", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_events(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element argument array, sent as two child elements of the wrapper.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_events", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; only the two credential values are sent.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_events(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_events", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call completes, then casts slot 0 to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_events(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_internal_activity_eventsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form; each call ends in
        ''' Onfensavo_get_internal_activity_eventsOperationCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_eventsOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_eventsOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_eventsOperationCompleted
            End If
            ' Returns at once; completion is posted to the captured synchronization context.
            Me.InvokeAsync("fensavo_get_internal_activity_events", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_eventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event for each Async call of this operation.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_eventsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result is discarded.
            If (Not (Me.fensavo_get_internal_activity_eventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_eventsCompleted(Me, New fensavo_get_internal_activity_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same two-parameter shape as fensavo_get_internal_activity_events but targets a
        ''' different operation name and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_new_events", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_new_events(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the caller until the DataSet arrives, or throws on a fault.
            Dim results() As Object = Me.Invoke("fensavo_get_new_events", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; the IAsyncResult it returns must reach Endfensavo_get_new_events on this
        ''' instance.
        ''' </summary>
        Public Function Beginfensavo_get_new_events(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_new_events", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any error from the call started by Beginfensavo_get_new_events is thrown from this
        ''' method.
        ''' </summary>
        Public Function Endfensavo_get_new_events(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_new_eventsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_new_eventsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form; completion goes to Onfensavo_get_new_eventsOperationCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_new_eventsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_new_eventsOperationCompleted Is Nothing) Then
                Me.fensavo_get_new_eventsOperationCompleted = AddressOf Me.Onfensavo_get_new_eventsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_new_events", New Object() {company_id, company_key}, Me.fensavo_get_new_eventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed Completed event from the base class arguments.
        ''' </summary>
        Private Sub Onfensavo_get_new_eventsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the result is lost, when no handler is attached.
            If (Not (Me.fensavo_get_new_eventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_new_eventsCompleted(Me, New fensavo_get_new_eventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends seven strings, with search_company as a separate element from company_id. Each
        ''' value goes to the element of the parameter in the same position, so order at the call
        ''' site decides meaning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_events_active", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_events_active(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String) As System.Data.DataSet
            ' The seven positions follow the parameter list exactly.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_events_active", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same seven strings, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_events_active(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_events_active", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the matching Begin call and returns its DataSet, or Nothing.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_events_active(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_events_activeAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String)
            Me.fensavo_get_internal_activity_events_activeAsync(company_id, company_key, search_company, machine_id, part_no, tool_id, event_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form of the active event query.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_events_activeAsync(ByVal company_id As String, ByVal company_key As String, ByVal search_company As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal event_type As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_events_activeOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_events_activeOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_events_activeOperationCompleted
            End If
            ' The argument order matches the blocking method.
            Me.InvokeAsync("fensavo_get_internal_activity_events_active", New Object() {company_id, company_key, search_company, machine_id, part_no, tool_id, event_type}, Me.fensavo_get_internal_activity_events_activeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event once per Async call.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_events_activeOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the result and any error are dropped.
            If (Not (Me.fensavo_get_internal_activity_events_activeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_events_activeCompleted(Me, New fensavo_get_internal_activity_events_activeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by an Integer record_no, so values outside the Int32 range cannot be sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Three-element array with the boxed Integer in the last position.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_record_no", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form; record_no is sent as an int element in the same position.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until done, then returns slot 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_internal_activity_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full Async form; completion goes through
        ''' Onfensavo_get_internal_activity_record_noOperationCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_record_noOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_record_noOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_internal_activity_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_internal_activity_record_noCompleted for each finished Async call.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_record_noOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event drops the result here.
            If (Not (Me.fensavo_get_internal_activity_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_internal_activity_record_noCompleted(Me, New fensavo_get_internal_activity_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' trans_time is a string, like the times in fensavo_update_work_order_dates, so its format
        ''' is set entirely by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_occurred_event", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_occurred_event(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal trans_time As String, ByVal event_type As String, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String) As Boolean
            ' Sends eight values in parameter order and returns the service's Boolean. Faults are
            ' thrown; a Nothing in slot 0 converts to False.
            Dim results() As Object = Me.Invoke("fensavo_update_occurred_event", New Object() {company_id, company_key, record_no, trans_time, event_type, event_message, event_status, event_result_message})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same operation name and parameter order as fensavo_update_occurred_event, followed by
        ''' callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_occurred_event(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal trans_time As String, ByVal event_type As String, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately. The IAsyncResult carries asyncState back and is what EndInvoke
            ' on this instance needs to read the Boolean result or rethrow the call's error.
            Return Me.BeginInvoke("fensavo_update_occurred_event", New Object() {company_id, company_key, record_no, trans_time, event_type, event_message, event_status, event_result_message}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
