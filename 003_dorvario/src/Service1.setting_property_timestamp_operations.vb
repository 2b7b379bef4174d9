' Client-side proxy methods that call SOAP operations on a remote web service. One operation is a
' read that returns a DataSet. The rest are updates that send a DataSet and a timestamp string,
' some also an employee string, and return a Boolean. Each operation can be reached as a blocking
' call through Invoke, as a Begin/End pair using the IAsyncResult pattern, or as an event-based
' Async overload pair that caches a completion delegate and raises a Completed event. Every path
' packs the arguments into an object array in the operation's parameter order and reads the result
' from element 0 of the returned array. The Begin, End and Async members find the wire operation
' only by the name string they pass, so that string must stay equal to the name of a method
' carrying the SOAP method attribute in this class.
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
        Public Function Beginfensavo_erp_get_compression_times(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the read and returns at once without waiting for the server. company_id and
            ' company_key are sent in that order as the request's parameters. callback and
            ' asyncState are kept by BeginInvoke and never sent: callback runs when the call ends,
            ' and asyncState comes back as IAsyncResult.AsyncState. The returned IAsyncResult must
            ' later be handed to the matching End method to get the DataSet or the error.
            Return Me.BeginInvoke("fensavo_erp_get_compression_times", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_erp_get_compression_times(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke blocks until the call has finished if it has not already. It rethrows any
            ' SOAP fault or transport error from the call, so failures of a Begin call surface
            ' here rather than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 holds the operation's return value. CType gives Nothing if the response
            ' carried no DataSet, and throws InvalidCastException if element 0 holds some other
            ' type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_erp_get_compression_timesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as userState, so the Completed handler gets Nothing back and cannot
            ' use it to tell this call apart from other calls started through this overload.
            Me.fensavo_erp_get_compression_timesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_erp_get_compression_timesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created lazily on the first event-based call of this
            ' operation. It is then kept in the field, so later calls on the same proxy instance
            ' reuse one delegate instead of building a new one each time.
            If (Me.fensavo_erp_get_compression_timesOperationCompleted Is Nothing) Then
                Me.fensavo_erp_get_compression_timesOperationCompleted = AddressOf Me.Onfensavo_erp_get_compression_timesOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the library calls the cached
            ' delegate with an InvokeCompletedEventArgs holding the results, the error, the
            ' cancellation flag and the userState given here. That userState is how a handler
            ' matches a response to its request.
            Me.InvokeAsync("fensavo_erp_get_compression_times", New Object() {company_id, company_key}, Me.fensavo_erp_get_compression_timesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge between InvokeAsync and subscribers: it receives the untyped completion and
        ''' re-raises it as the operation's own Completed event with typed args.
        ''' </summary>
        Private Sub Onfensavo_erp_get_compression_timesOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is attached. In that case
            ' the outcome, including any error, is dropped silently and nothing is thrown.
            If (Not (Me.fensavo_erp_get_compression_timesCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes an InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight into the typed args. A
                ' failed call therefore still raises the event, with Error set, rather than
                ' throwing on the completing thread.
                RaiseEvent fensavo_erp_get_compression_timesCompleted(Me, New fensavo_erp_get_compression_timesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_part_setting_part_property_with_tim"& _ 
            "estamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_part_setting_part_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String) As Boolean
            ' Blocks the calling thread until the response arrives. Invoke finds the attributed
            ' method by this name and serializes the four values as child elements of one wrapped,
            ' literal request element, in the order given in the array. Reordering the array or
            ' the parameters changes what the server receives. The method does no check of data or
            ' timestamp, so the format of timestamp is left entirely to the server.
            Dim results() As Object = Me.Invoke("fensavo_update_part_setting_part_property_with_timestamp", New Object() {company_id, company_key, data, timestamp})
            ' The server's Boolean reply is element 0. A results array of {True} gives True, while
            ' {Nothing} converts to False through CType. A missing value therefore reads the same
            ' as a refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_part_setting_part_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same four values, in the same order, as the blocking part-setting update.
            ' The trailing callback and asyncState belong to the IAsyncResult pattern and are not
            ' part of the request.
            Return Me.BeginInvoke("fensavo_update_part_setting_part_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_part_setting_part_property_with_timestamp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Takes the IAsyncResult from the matching Begin method. An exception raised during
            ' the call is rethrown here, not inside Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same conversion as the blocking method, so both paths give the same Boolean
            ' for the same reply, including False for a Nothing element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String)
            ' Convenience overload that forwards with a Nothing userState. It suits callers that
            ' start only one update at a time or do not need to match replies.
            Me.fensavo_update_part_setting_part_property_with_timestampAsync(company_id, company_key, data, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal userState As Object)
            ' Only the first event-based call of this update assigns the delegate field. Every
            ' later call finds it set and skips the assignment.
            If (Me.fensavo_update_part_setting_part_property_with_timestampOperationCompleted Is Nothing) Then
                Me.fensavo_update_part_setting_part_property_with_timestampOperationCompleted = AddressOf Me.Onfensavo_update_part_setting_part_property_with_timestampOperationCompleted
            End If
            ' The argument array must keep company_id, company_key, data, timestamp in this order,
            ' the same order as the blocking and Begin paths. Otherwise the three ways of calling
            ' the same operation would send different requests.
            Me.InvokeAsync("fensavo_update_part_setting_part_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, Me.fensavo_update_part_setting_part_property_with_timestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished InvokeAsync call of this update, and turns the library's generic
        ''' completion into the typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_update_part_setting_part_property_with_timestampOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the result and any error of the call are discarded
            ' here.
            If (Not (Me.fensavo_update_part_setting_part_property_with_timestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler reads the Boolean, or the error, from the typed args. Cancelled and
                ' UserState come across unchanged from the library's args.
                RaiseEvent fensavo_update_part_setting_part_property_with_timestampCompleted(Me, New fensavo_update_part_setting_part_property_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_part_setting_part_property_with_tim"& _ 
            "estamp_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_part_setting_part_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String) As Boolean
            ' Sends employee as a fifth parameter after timestamp. Apart from that extra value,
            ' the request carries what the four-parameter part-setting update carries, but under a
            ' separate operation name and the SOAPAction from the attribute above. The server
            ' handles it as a different operation.
            Dim results() As Object = Me.Invoke("fensavo_update_part_setting_part_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee})
            ' As with the other updates, a Nothing element 0 becomes False, and a non-Boolean
            ' value makes CType throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_part_setting_part_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five request values come first in the array, with employee last. callback and
            ' asyncState stay on the client side.
            Return Me.BeginInvoke("fensavo_update_part_setting_part_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_part_setting_part_property_with_timestamp_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Pairs only with the Begin method of this employee variant. The result object tracks
            ' the specific call started there.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String)
            ' Forwards with a Nothing userState, keeping employee in fifth place so the longer
            ' overload receives the arguments unchanged.
            Me.fensavo_update_part_setting_part_property_with_timestamp_16_1_121Async(company_id, company_key, data, timestamp, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_part_setting_part_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal userState As Object)
            ' The employee variant has its own cached delegate field. Its completions are
            ' therefore routed to its own handler and never mixed with the four-parameter update's
            ' event.
            If (Me.fensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted
            End If
            ' Starts the five-parameter call without blocking. userState is returned in the
            ' Completed args, and the other five values go on the wire.
            Me.InvokeAsync("fensavo_update_part_setting_part_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, Me.fensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library callback for the employee variant into its typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted(ByVal arg As Object)
            ' Skipped when nobody has subscribed, so an unobserved failure of this call goes
            ' unreported.
            If (Not (Me.fensavo_update_part_setting_part_property_with_timestamp_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw results array, so a handler reads the Boolean
                ' from them. Error is set instead when the call failed.
                RaiseEvent fensavo_update_part_setting_part_property_with_timestamp_16_1_121Completed(Me, New fensavo_update_part_setting_part_property_with_timestamp_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_setting_tool_property_with_ti"& _ 
            "mestamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_setting_tool_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String) As Boolean
            ' The tool-setting update keeps the same contract as the part-setting one: four values
            ' go out and one Boolean comes back. The wire operation is chosen by the name string
            ' Invoke receives. data travels as a serialized DataSet in the wrapped request
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_setting_tool_property_with_timestamp", New Object() {company_id, company_key, data, timestamp})
            ' Element 0 is the server's Boolean. For example, a reply of False and a reply with no
            ' value both give False here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_setting_tool_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the tool-setting update. The IAsyncResult it returns is what
            ' the End method needs to collect the Boolean.
            Return Me.BeginInvoke("fensavo_update_tool_setting_tool_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_setting_tool_property_with_timestamp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the tool-setting call if it is still running, and rethrows its fault or
            ' transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_setting_tool_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String)
            ' The short form of the event-based tool-setting call. Because userState is Nothing,
            ' every completion from this overload looks alike to a handler.
            Me.fensavo_update_tool_setting_tool_property_with_timestampAsync(company_id, company_key, data, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_setting_tool_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal userState As Object)
            ' Lazy one-time setup of the tool-setting completion delegate, kept for the life of
            ' the proxy instance.
            If (Me.fensavo_update_tool_setting_tool_property_with_timestampOperationCompleted Is Nothing) Then
                Me.fensavo_update_tool_setting_tool_property_with_timestampOperationCompleted = AddressOf Me.Onfensavo_update_tool_setting_tool_property_with_timestampOperationCompleted
            End If
            ' Queues the tool-setting update and returns at once. The outcome arrives later
            ' through the Completed event, not through a return value.
            Me.InvokeAsync("fensavo_update_tool_setting_tool_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, Me.fensavo_update_tool_setting_tool_property_with_timestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Re-raises tool-setting completions as the typed Completed event when a subscriber
        ''' exists.
        ''' </summary>
        Private Sub Onfensavo_update_tool_setting_tool_property_with_timestampOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_tool_setting_tool_property_with_timestampCompletedEvent) Is Nothing) Then
                ' The library supplies an InvokeCompletedEventArgs as the callback argument, which
                ' makes this cast hold.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome, error and cancellation flag pass through unchanged, so a handler
                ' has to check Error before reading the result.
                RaiseEvent fensavo_update_tool_setting_tool_property_with_timestampCompleted(Me, New fensavo_update_tool_setting_tool_property_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_setting_tool_property_with_ti"& _ 
            "mestamp_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String) As Boolean
            ' Tool-setting update that also sends employee, as the fifth parameter. Like the
            ' part-setting employee variant, it is a separate server operation with its own
            ' SOAPAction.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_tool_setting_tool_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array order must match the blocking method's parameter order: company_id,
            ' company_key, data, timestamp, employee.
            Return Me.BeginInvoke("fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_tool_setting_tool_property_with_timestamp_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Collects the Boolean of the employee tool-setting call. Any failure of that call is
            ' raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String)
            ' Forwards all five request values plus a Nothing userState to the full overload.
            Me.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121Async(company_id, company_key, data, timestamp, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal userState As Object)
            ' Separate cached delegate for this operation, assigned on first use and kept
            ' afterwards.
            If (Me.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted
            End If
            ' Non-blocking start. userState is not serialized and only returns in the Completed
            ' args.
            Me.InvokeAsync("fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, Me.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes completions of the employee tool-setting call to its own typed event.
        ''' </summary>
        Private Sub Onfensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted(ByVal arg As Object)
            ' When no handler is attached, both results and errors of the call are dropped.
            If (Not (Me.fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results array, together with the error,
                ' cancellation flag and userState.
                RaiseEvent fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121Completed(Me, New fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_setting_part_type_propert"& _ 
            "y_with_timestamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_setting_part_type_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String) As Boolean
            ' Part-type update on machine settings, with the same four-value request and Boolean
            ' reply as the other timestamped updates. Only the operation name and SOAPAction
            ' differ.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_setting_part_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp})
            ' Nothing in element 0 converts to False, which matches the other Boolean operations.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_setting_part_type_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the part-type machine-setting call and hands back the IAsyncResult for the
            ' matching End method.
            Return Me.BeginInvoke("fensavo_update_machine_setting_part_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_setting_part_type_property_with_timestamp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks until the part-type call finishes, then returns its results array or rethrows
            ' its error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String)
            ' Uses Nothing as userState, so a handler cannot match replies from calls started
            ' through this overload.
            Me.fensavo_update_machine_setting_part_type_property_with_timestampAsync(company_id, company_key, data, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal userState As Object)
            ' One delegate per proxy instance for this operation, created on the first event-based
            ' call.
            If (Me.fensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted = AddressOf Me.Onfensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted
            End If
            ' The four request values go out in the same order as in the blocking call. userState
            ' stays on the client.
            Me.InvokeAsync("fensavo_update_machine_setting_part_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, Me.fensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed event bridge for part-type machine-setting completions.
        ''' </summary>
        Private Sub Onfensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted(ByVal arg As Object)
            ' This bridge does nothing when the event has no subscribers.
            If (Not (Me.fensavo_update_machine_setting_part_type_property_with_timestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so a failed call still reaches the
                ' handler.
                RaiseEvent fensavo_update_machine_setting_part_type_property_with_timestampCompleted(Me, New fensavo_update_machine_setting_part_type_property_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_setting_part_type_propert"& _ 
            "y_with_timestamp_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String) As Boolean
            ' Five-parameter part-type machine-setting update. employee follows timestamp in the
            ' request, and the server sees it as its own operation.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee})
            ' The reply converts to Boolean as in the other updates. A missing value gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the five-parameter part-type call without blocking. callback runs when the
            ' call completes.
            Return Me.BeginInvoke("fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' End half of the part-type employee call. Errors from the call are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String)
            ' Forwards to the full overload with a Nothing userState and the five request values
            ' in order.
            Me.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121Async(company_id, company_key, data, timestamp, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal userState As Object)
            ' Assigned once, on the first call, and reused for every later call of this operation
            ' on this instance.
            If (Me.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted
            End If
            ' Queues the call. The Boolean comes back later through the typed Completed event.
            Me.InvokeAsync("fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, Me.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library's completion into this operation's typed event.
        ''' </summary>
        Private Sub Onfensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values pass through to the typed args unchanged.
                RaiseEvent fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121Completed(Me, New fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_machine_setting_machine_pr"& _ 
            "operty_with_timestamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_machine_setting_machine_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String) As Boolean
            ' Machine-property update on machine settings, with four values sent and a Boolean
            ' returned, like the other timestamped updates. Renaming this method without renaming
            ' the strings in its companions would break their lookup by name.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_machine_setting_machine_property_with_timestamp", New Object() {company_id, company_key, data, timestamp})
            ' A reply with no value in element 0 becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_machine_setting_machine_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin half of the machine-property update. Its IAsyncResult must go to the
            ' matching End method.
            Return Me.BeginInvoke("fensavo_update_machine_machine_setting_machine_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_machine_setting_machine_property_with_timestamp(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion if needed and rethrows any error of the machine-property call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String)
            ' Short overload of the event-based machine-property call, with Nothing as userState.
            Me.fensavo_update_machine_machine_setting_machine_property_with_timestampAsync(company_id, company_key, data, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_with_timestampAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal userState As Object)
            ' Lazily creates the machine-property completion delegate and keeps it for reuse.
            If (Me.fensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted = AddressOf Me.Onfensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted
            End If
            ' Non-blocking start. The result arrives only through the Completed event.
            Me.InvokeAsync("fensavo_update_machine_machine_setting_machine_property_with_timestamp", New Object() {company_id, company_key, data, timestamp}, Me.fensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed machine-property Completed event from the library callback.
        ''' </summary>
        Private Sub Onfensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted(ByVal arg As Object)
            ' When there are no subscribers, the call's result and any error are dropped.
            If (Not (Me.fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive results, error, cancellation flag and userState exactly
                ' as the library reported them.
                RaiseEvent fensavo_update_machine_machine_setting_machine_property_with_timestampCompleted(Me, New fensavo_update_machine_machine_setting_machine_property_with_timestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_machine_setting_machine_pr"& _ 
            "operty_with_timestamp_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String) As Boolean
            ' Five-parameter machine-property update, with employee sent after timestamp, under
            ' its own operation name and SOAPAction.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee})
            ' Element 0 converts to Boolean. Nothing gives False, and a non-Boolean value throws
            ' InvalidCastException.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the employee machine-property call. Only the first five array values reach
            ' the server.
            Return Me.BeginInvoke("fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Completes the employee machine-property call and surfaces its error, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String)
            ' Forwards with a Nothing userState and keeps the five values in request order.
            Me.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121Async(company_id, company_key, data, timestamp, employee, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String, ByVal employee As String, ByVal userState As Object)
            ' Separate delegate field for this operation, set once on the first event-based call.
            If (Me.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted
            End If
            ' Starts the call and returns at once. userState returns later in the Completed args.
            Me.InvokeAsync("fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121", New Object() {company_id, company_key, data, timestamp, employee}, Me.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion bridge for the employee machine-property call.
        ''' </summary>
        Private Sub Onfensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted(ByVal arg As Object)
            ' This completion is ignored unless a handler has subscribed.
            If (Not (Me.fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results and error reach the handler through the typed args, not as a return
                ' value or an exception.
                RaiseEvent fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121Completed(Me, New fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_tool_machine_setting_tool_type_pr"& _ 
            "operty_with_timestamp", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_tool_machine_setting_tool_type_property_with_timestamp(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal timestamp As String) As Boolean
            ' Blocking call for the tool-type update on machine settings. Like the other updates,
            ' it sends company_id, company_key, data and timestamp in that order.
            Dim results() As Object = Me.Invoke("fensavo_update_tool_machine_setting_tool_type_property_with_timestamp", New Object() {company_id, company_key, data, timestamp})
            ' Returns element 0 as a Boolean, so a Nothing reply reads as False, the same as for
            ' the other updates.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
