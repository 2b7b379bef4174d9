' Client-side calls to a remote SOAP web service, each operation offered in three calling styles
' and returning a DataSet, a Boolean or a String array. A blocking function passes its arguments
' to Invoke and casts the first element of the reply. A Begin/End pair does the same through
' BeginInvoke and EndInvoke. Two Async overloads start InvokeAsync, and a private handler later
' turns the finished call into a Completed event. In every style the operation name string and the
' argument order match the attributed blocking function, which the base class uses to build the
' request. Each operation keeps its completion delegate in a field that is filled on first use,
' and its Completed event and EventArgs type belong to the wider partial class.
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
        ''' Runs when an asynchronous dataset-exclusion call finishes. The base class posts it
        ''' through the SendOrPostCallback that was given to InvokeAsync, so it runs on the
        ''' synchronization context captured when the call started, usually the UI thread in a forms
        ''' client.
        ''' </summary>
        Private Sub Onexclude_from_datasetOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate before doing any work. When nobody has
            ' subscribed, no EventArgs object is built and the reply is simply dropped. RaiseEvent
            ' alone would also do nothing, but only after the arguments had been built.
            If (Not (Me.exclude_from_datasetCompletedEvent) Is Nothing) Then
                ' The base class hands back an InvokeCompletedEventArgs. Its Results array holds
                ' the return value at index 0. A SOAP fault or transport failure arrives in Error
                ' instead of being thrown on this thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A subscriber
                ' can therefore match this reply to its request through the userState it supplied,
                ' and must check Error before it uses the result.
                RaiseEvent exclude_from_datasetCompleted(Me, New exclude_from_datasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The call is document/literal and wrapped. The request body is one element named after
        ''' the operation, with one child per parameter named after this function's parameters.
        ''' Renaming a parameter here therefore changes the XML the server receives. The action text
        ''' is split over two lines and joined with &amp;, which gives one SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cancelled_card_no_by_machine_and_d"& _ 
            "ate", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_cancelled_card_no_by_machine_and_date(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal strDate As String) As System.Data.DataSet
            ' Invoke finds this operation by its name string among the class's attributed methods.
            ' It serializes the array in declared parameter order, blocks until the reply arrives
            ' and throws on a SOAP fault. Both the name and the order must stay in step with this
            ' signature.
            Dim results() As Object = Me.Invoke("fensavo_get_cancelled_card_no_by_machine_and_date", New Object() {company_id, company_key, strMachine, strDate})
            ' The return value is element 0 of the deserialized result array. If that element is
            ' Nothing, CType yields Nothing, so test the result before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult that the matching
        ''' End function needs. The callback is not marshalled back to the caller's synchronization
        ''' context.
        ''' </summary>
        Public Function Beginfensavo_get_cancelled_card_no_by_machine_and_date(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal strDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same name string and argument order as the blocking call. BeginInvoke reads
            ' the serialization metadata from that attributed function, not from this one.
            Return Me.BeginInvoke("fensavo_get_cancelled_card_no_by_machine_and_date", New Object() {company_id, company_key, strMachine, strDate}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the Begin function has finished. A fault or
        ''' transport error recorded during the call is thrown here rather than in the callback, so
        ''' End must be called even when the result is not needed.
        ''' </summary>
        Public Function Endfensavo_get_cancelled_card_no_by_machine_and_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking function, so both styles give the caller
            ' identical results for the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. With no state, handlers cannot tell apart overlapping
        ''' requests of this operation, and CancelAsync cannot single one out.
        ''' </summary>
        Public Overloads Sub fensavo_get_cancelled_card_no_by_machine_and_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal strDate As String)
            Me.fensavo_get_cancelled_card_no_by_machine_and_dateAsync(company_id, company_key, strMachine, strDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState comes back in the Completed event. The base class tracks pending calls by
        ''' this value so that CancelAsync can find them, so a state object must not be reused while
        ''' a call that holds it is still pending.
        ''' </summary>
        Public Overloads Sub fensavo_get_cancelled_card_no_by_machine_and_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal strDate As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in a
            ' field. Every later call of this operation reuses that one SendOrPostCallback instead
            ' of allocating a new one.
            If (Me.fensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted = AddressOf Me.Onfensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, sends the request and
            ' returns at once. When the call ends, the stored delegate is posted back to that
            ' context with an InvokeCompletedEventArgs.
            Me.InvokeAsync("fensavo_get_cancelled_card_no_by_machine_and_date", New Object() {company_id, company_key, strMachine, strDate}, Me.fensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion callback for the cancelled-card lookup by machine
        ''' and date into its typed Completed event. It keeps Error and Cancelled so that
        ''' subscribers can tell a failed or cancelled call from an empty DataSet.
        ''' </summary>
        Private Sub Onfensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_cancelled_card_no_by_machine_and_dateCompletedEvent) Is Nothing) Then
                ' The arg parameter is typed Object because SendOrPostCallback carries an untyped
                ' state. The explicit CType restores the InvokeCompletedEventArgs that the base
                ' class posted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_cancelled_card_no_by_machine_and_dateCompleted(Me, New fensavo_get_cancelled_card_no_by_machine_and_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The planned-orders DataSet is sent inside the request as XML with its schema. The server
        ''' therefore works on a serialized copy, the caller's DataSet is not changed by the call,
        ''' and the answer comes back as a separate DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cancelled_card_no_using_planned_or"& _ 
            "der_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_cancelled_card_no_using_planned_order_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal dsPlanned_orders As System.Data.DataSet) As System.Data.DataSet
            ' The DataSet sits in position four, after the machine string, to match the declared
            ' parameters. Moving it in the array would send it under another parameter's element
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_get_cancelled_card_no_using_planned_order_ds", New Object() {company_id, company_key, strMachine, dsPlanned_orders})
            ' The reply is deserialized into a new DataSet object. Nothing is shared with
            ' dsPlanned_orders, even if the server returns the same rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The caller's DataSet goes into the argument array of the pending request. Changing it
        ''' before the End function returns may affect what gets serialized, depending on when the
        ''' request is written.
        ''' </summary>
        Public Function Beginfensavo_get_cancelled_card_no_using_planned_order_ds(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_cancelled_card_no_using_planned_order_ds", New Object() {company_id, company_key, strMachine, dsPlanned_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the planned-order Begin function. The cast assumes a
        ''' DataSet reply from this operation.
        ''' </summary>
        Public Function Endfensavo_get_cancelled_card_no_using_planned_order_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls of this operation cannot be told apart
        ''' in the Completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_cancelled_card_no_using_planned_order_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal dsPlanned_orders As System.Data.DataSet)
            Me.fensavo_get_cancelled_card_no_using_planned_order_dsAsync(company_id, company_key, strMachine, dsPlanned_orders, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_cancelled_card_no_using_planned_order_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine As String, ByVal dsPlanned_orders As System.Data.DataSet, ByVal userState As Object)
            ' Lazily creates the delegate once, as the other operations do. Every later call
            ' shares the same callback field.
            If (Me.fensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted Is Nothing) Then
                Me.fensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted = AddressOf Me.Onfensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted
            End If
            ' Sends the same four arguments in the same order as the blocking call, followed by
            ' the callback and userState that the base class keeps until completion.
            Me.InvokeAsync("fensavo_get_cancelled_card_no_using_planned_order_ds", New Object() {company_id, company_key, strMachine, dsPlanned_orders}, Me.fensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted(ByVal arg As Object)
            ' Skips building the EventArgs when the planned-order Completed event has no
            ' subscriber. The reply, including any error, is then discarded without notice.
            If (Not (Me.fensavo_get_cancelled_card_no_using_planned_order_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion values. The wrapped Results array still holds the
                ' DataSet at index 0 for the typed EventArgs to expose.
                RaiseEvent fensavo_get_cancelled_card_no_using_planned_order_dsCompleted(Me, New fensavo_get_cancelled_card_no_using_planned_order_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Boolean from a request that carries only the company pair and a card
        ''' number string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_card_cancelled", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_card_cancelled(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_is_card_cancelled", New Object() {company_id, company_key, strCard_no})
            ' Unboxes the Boolean at index 0. Under CType a Nothing element would become False, so
            ' a missing value and a negative answer look the same to this caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the card check. The IAsyncResult must go to the matching End
        ''' function, which is where any fault is raised.
        ''' </summary>
        Public Function Beginfensavo_is_card_cancelled(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_is_card_cancelled", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_is_card_cancelled(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unboxing as the blocking form. A fault is thrown by EndInvoke before this cast
            ' is reached.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_is_card_cancelledAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_is_card_cancelledAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Puts the card number in the third position, after the two company values, exactly as the
        ''' blocking function declares it.
        ''' </summary>
        Public Overloads Sub fensavo_is_card_cancelledAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_is_card_cancelledOperationCompleted Is Nothing) Then
                Me.fensavo_is_card_cancelledOperationCompleted = AddressOf Me.Onfensavo_is_card_cancelledOperationCompleted
            End If
            Me.InvokeAsync("fensavo_is_card_cancelled", New Object() {company_id, company_key, strCard_no}, Me.fensavo_is_card_cancelledOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_card_cancelledOperationCompleted(ByVal arg As Object)
            ' With no subscriber, no EventArgs is built for the card check, and the Boolean answer
            ' is lost.
            If (Not (Me.fensavo_is_card_cancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_is_card_cancelledCompleted(Me, New fensavo_is_card_cancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries only the company id and key, with no filter arguments, so each call
        ''' sends the same request body for a given pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parts_from_erp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parts_from_erp(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_parts_from_erp", New Object() {company_id, company_key})
            ' Returns whatever DataSet the server puts at index 0. Its tables and columns are
            ' decided by the service, not by this client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form takes only the company pair plus the callback and state. The callback may
        ''' run on a different thread from the caller.
        ''' </summary>
        Public Function Beginfensavo_get_parts_from_erp(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_parts_from_erp", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_parts_from_erp(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_parts_from_erpAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_parts_from_erpAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for the ERP parts call is filled on the first asynchronous request.
        ''' The two company values follow the declared order.
        ''' </summary>
        Public Overloads Sub fensavo_get_parts_from_erpAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_parts_from_erpOperationCompleted Is Nothing) Then
                Me.fensavo_get_parts_from_erpOperationCompleted = AddressOf Me.Onfensavo_get_parts_from_erpOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_parts_from_erp", New Object() {company_id, company_key}, Me.fensavo_get_parts_from_erpOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_parts_from_erpOperationCompleted(ByVal arg As Object)
            ' Raises the ERP parts Completed event only when a handler is attached. Results,
            ' Error, Cancelled and UserState travel on unchanged.
            If (Not (Me.fensavo_get_parts_from_erpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_parts_from_erpCompleted(Me, New fensavo_get_parts_from_erpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six strings: the company pair, a time range, a part type id and a department. The
        ''' times are strings, so their format is whatever the server parses, and nothing here
        ''' checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_during_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_during_date(ByVal company_id As String, ByVal company_key As String, ByVal time_from As String, ByVal time_to As String, ByVal part_type_id As String, ByVal department As String) As System.Data.DataSet
            ' The array order (company id, key, from time, to time, part type, department) must
            ' match the declared parameters. Swapping the two times would still send a valid
            ' request, but with the bounds reversed.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_during_date", New Object() {company_id, company_key, time_from, time_to, part_type_id, department})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_work_order_during_date(ByVal company_id As String, ByVal company_key As String, ByVal time_from As String, ByVal time_to As String, ByVal part_type_id As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six values in the same order as the blocking call, so that BeginInvoke
            ' serializes them under the right element names.
            Return Me.BeginInvoke("fensavo_get_work_order_during_date", New Object() {company_id, company_key, time_from, time_to, part_type_id, department}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_work_order_during_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A server fault recorded during the work-order call is thrown by EndInvoke, before
            ' this cast runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_work_order_during_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal time_from As String, ByVal time_to As String, ByVal part_type_id As String, ByVal department As String)
            Me.fensavo_get_work_order_during_dateAsync(company_id, company_key, time_from, time_to, part_type_id, department, Nothing)
        End Sub
        
        ''' <summary>
        ''' The work-order arguments are carried unchanged to InvokeAsync. The delegate field is
        ''' created the first time this overload runs.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_during_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal time_from As String, ByVal time_to As String, ByVal part_type_id As String, ByVal department As String, ByVal userState As Object)
            If (Me.fensavo_get_work_order_during_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_during_dateOperationCompleted = AddressOf Me.Onfensavo_get_work_order_during_dateOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_work_order_during_date", New Object() {company_id, company_key, time_from, time_to, part_type_id, department}, Me.fensavo_get_work_order_during_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_during_dateOperationCompleted(ByVal arg As Object)
            ' Only builds and raises the work-order EventArgs when a subscriber exists.
            If (Not (Me.fensavo_get_work_order_during_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_work_order_during_dateCompleted(Me, New fensavo_get_work_order_during_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The record number is sent as a string, so any numeric formatting is up to the caller.
        ''' The reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_specific_opc_action", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_specific_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal strRecord_no As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_specific_opc_action", New Object() {company_id, company_key, strRecord_no})
            ' Index 0 of the deserialized reply is cast to DataSet. It is Nothing when the element
            ' came back empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_specific_opc_action(ByVal company_id As String, ByVal company_key As String, ByVal strRecord_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the action-record lookup with the same three arguments. EndInvoke later
            ' returns them as the reply array.
            Return Me.BeginInvoke("fensavo_get_specific_opc_action", New Object() {company_id, company_key, strRecord_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_specific_opc_action(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_specific_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal strRecord_no As String)
            Me.fensavo_get_specific_opc_actionAsync(company_id, company_key, strRecord_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy creation of the completion delegate means the first asynchronous call of this
        ''' operation also sets up the handler used by every later one.
        ''' </summary>
        Public Overloads Sub fensavo_get_specific_opc_actionAsync(ByVal company_id As String, ByVal company_key As String, ByVal strRecord_no As String, ByVal userState As Object)
            If (Me.fensavo_get_specific_opc_actionOperationCompleted Is Nothing) Then
                Me.fensavo_get_specific_opc_actionOperationCompleted = AddressOf Me.Onfensavo_get_specific_opc_actionOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_specific_opc_action", New Object() {company_id, company_key, strRecord_no}, Me.fensavo_get_specific_opc_actionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_specific_opc_actionOperationCompleted(ByVal arg As Object)
            ' Drops the action-record result when no handler is attached, which keeps the callback
            ' cheap for callers that only fire and forget.
            If (Not (Me.fensavo_get_specific_opc_actionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_specific_opc_actionCompleted(Me, New fensavo_get_specific_opc_actionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The second line of the action adds an empty string, so the SOAPAction is exactly the
        ''' text of the first line. The reply to the criteria-based withdrawal check is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_material_withdrawal_by_criteria"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_material_withdrawal_by_criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String) As Boolean
            ' The criteria name and its value are sent as two separate strings in positions three
            ' and four. The server decides how to read them.
            Dim results() As Object = Me.Invoke("fensavo_check_material_withdrawal_by_criteria", New Object() {company_id, company_key, strCriteria, strCriteria_value})
            ' Unboxes the Boolean at index 0. Under CType a Nothing element would become False,
            ' the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_material_withdrawal_by_criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_material_withdrawal_by_criteria", New Object() {company_id, company_key, strCriteria, strCriteria_value}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_material_withdrawal_by_criteria(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault from the withdrawal check is thrown by EndInvoke here, not reported as
            ' False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_material_withdrawal_by_criteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String)
            Me.fensavo_check_material_withdrawal_by_criteriaAsync(company_id, company_key, strCriteria, strCriteria_value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Forwards both criteria strings and the userState. The completion delegate is reused
        ''' after the first call.
        ''' </summary>
        Public Overloads Sub fensavo_check_material_withdrawal_by_criteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteria_value As String, ByVal userState As Object)
            If (Me.fensavo_check_material_withdrawal_by_criteriaOperationCompleted Is Nothing) Then
                Me.fensavo_check_material_withdrawal_by_criteriaOperationCompleted = AddressOf Me.Onfensavo_check_material_withdrawal_by_criteriaOperationCompleted
            End If
            Me.InvokeAsync("fensavo_check_material_withdrawal_by_criteria", New Object() {company_id, company_key, strCriteria, strCriteria_value}, Me.fensavo_check_material_withdrawal_by_criteriaOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_material_withdrawal_by_criteriaOperationCompleted(ByVal arg As Object)
            ' Raises the withdrawal-check Completed event only when subscribed. Error must be
            ' checked there before the Boolean result is read.
            If (Not (Me.fensavo_check_material_withdrawal_by_criteriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_material_withdrawal_by_criteriaCompleted(Me, New fensavo_check_material_withdrawal_by_criteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a sequence of strings deserialized into a String array. Only the company
        ''' pair is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_machine_erp_resources", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_all_machine_erp_resources(ByVal company_id As String, ByVal company_key As String) As String()
            Dim results() As Object = Me.Invoke("fensavo_get_all_machine_erp_resources", New Object() {company_id, company_key})
            ' CType passes Nothing through unchanged, so check the returned array for Nothing
            ' before looping over it.
            Return CType(results(0),String())
        End Function
        
        Public Function Beginfensavo_get_all_machine_erp_resources(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_all_machine_erp_resources", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_all_machine_erp_resources(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast as the blocking form. An empty array and Nothing may both need handling by
            ' the caller.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub fensavo_get_all_machine_erp_resourcesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_all_machine_erp_resourcesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the shared lazy delegate pattern. The request body holds only the company id and
        ''' key.
        ''' </summary>
        Public Overloads Sub fensavo_get_all_machine_erp_resourcesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_all_machine_erp_resourcesOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_machine_erp_resourcesOperationCompleted = AddressOf Me.Onfensavo_get_all_machine_erp_resourcesOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_all_machine_erp_resources", New Object() {company_id, company_key}, Me.fensavo_get_all_machine_erp_resourcesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_all_machine_erp_resourcesOperationCompleted(ByVal arg As Object)
            ' Forwards the machine-resource reply through the typed event only when a handler is
            ' attached.
            If (Not (Me.fensavo_get_all_machine_erp_resourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_all_machine_erp_resourcesCompleted(Me, New fensavo_get_all_machine_erp_resourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes 23 arguments: the company pair, a start and stop date, eight from/to range pairs,
        ''' and an Integer array named rows placed between the activity-type pair and the activity
        ''' pair. Each range bound is a string, so ordering and format are defined by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_follow_up_summa"& _ 
            "ry_16_1_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_follow_up_summary_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String) As System.Data.DataSet
            ' Invoke maps array positions to declared parameters, so the array must list all 23
            ' values in signature order. If from_zone and to_zone were swapped, the request would
            ' still serialize, but each bound would be sent under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_follow_up_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo})
            ' Returns the summary DataSet from index 0. Its contents depend on every range passed.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_follow_up_summary_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Repeats the 23 values in the same order as the blocking call, then adds callback and
            ' asyncState. Any change to the signature must be copied into this array too.
            Return Me.BeginInvoke("fensavo_get_internal_activity_follow_up_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_follow_up_summary_16_1_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults from the summary request are thrown by EndInvoke before the DataSet cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_follow_up_summary_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String)
            ' Forwards all 23 arguments and supplies Nothing as userState, so overlapping summary
            ' requests cannot be told apart in the handler.
            Me.fensavo_get_internal_activity_follow_up_summary_16_1_23Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The rows array is put into the object array as it is, not copied. Changing it before the
        ''' request is serialized may change what gets sent.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_follow_up_summary_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted
            End If
            ' The object array must list the values in the same order as the blocking signature.
            ' The delegate field is filled on the first call above.
            Me.InvokeAsync("fensavo_get_internal_activity_follow_up_summary_16_1_23", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, Me.fensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted(ByVal arg As Object)
            ' Builds the summary EventArgs only when the Completed event has subscribers.
            ' Otherwise the result is dropped.
            If (Not (Me.fensavo_get_internal_activity_follow_up_summary_16_1_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged, so handlers see the
                ' same outcome that a blocking call would have returned or thrown.
                RaiseEvent fensavo_get_internal_activity_follow_up_summary_16_1_23Completed(Me, New fensavo_get_internal_activity_follow_up_summary_16_1_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
