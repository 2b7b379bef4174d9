' Client-side operations that send SOAP requests for transaction history (per week, per hour,
' per-hour detail), the latest data and the machine status of one machine, each identified by
' company_id, company_key and machine_id. Most operations come in four forms, and all of them go
' through the SoapHttpClientProtocol base class: a blocking call through Invoke, a Begin/End pair
' over BeginInvoke and EndInvoke, and event-based Async overloads over InvokeAsync whose
' completion handler raises a Completed event. The Begin and Async forms pass the blocking
' method's name as a string, so the base class reuses that method's SOAP attribute and parameter
' list to build the message. Every form returns an object array whose first element is cast to a
' DataSet or a String.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The call uses document/literal wrapped style. The five arguments become child elements
        ''' of a request element named after the method, in the request namespace, and the first
        ''' string is sent as the SOAPAction header. The service dispatches on these values, so
        ''' renaming the method or editing this attribute changes which operation is reached, even
        ''' though the Visual Basic call sites still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_per_week_3_0", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_week_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Invoke looks up this method by the name string and serializes the array positionally
            ' against its parameters. It blocks until the reply arrives and returns the return
            ' value followed by any out values. A SOAP fault surfaces as a SoapException. The
            ' array order must match the parameter list: swapping start_date and stop_date in the
            ' array would still compile but send each value under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_week_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' results(0) is the return value, and with no out parameters it is the only element.
            ' If it is Nothing, CType yields Nothing, so callers must allow for a null DataSet.
            ' Any object that is not a DataSet throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_transaction_history_per_week_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once while the request runs in the background. The IAsyncResult from
            ' this call must later be handed to Endfensavo_get_transaction_history_per_week_3_0 to
            ' obtain the dataset or the fault.
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_week_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the same DataSet as the blocking form, but split in two. It can be called from
        ''' the callback given to Begin, or from any thread that holds the IAsyncResult.
        ''' </summary>
        Public Function Endfensavo_get_transaction_history_per_week_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet. It rethrows any fault or
            ' transport error from the call, so exceptions appear here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers of the Completed event cannot tell this call
        ''' apart from another one started the same way.
        ''' </summary>
        Public Overloads Sub fensavo_get_transaction_history_per_week_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_transaction_history_per_week_3_0Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event args. That is how a caller with
        ''' several requests in flight matches each result to the request that produced it.
        ''' </summary>
        Public Overloads Sub fensavo_get_transaction_history_per_week_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field. Every later
            ' Async call for this operation reuses the same delegate instead of allocating a new
            ' one.
            If (Me.fensavo_get_transaction_history_per_week_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_week_3_0OperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_week_3_0OperationCompleted
            End If
            ' InvokeAsync returns at once and captures the current synchronization context. When
            ' the reply arrives, it runs the cached delegate through that context, so an Async
            ' call started on a UI thread gets its Completed event on that thread.
            Me.InvokeAsync("fensavo_get_transaction_history_per_week_3_0", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_transaction_history_per_week_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs as the InvokeAsync completion callback after success, failure or cancellation
        ''' alike.
        ''' </summary>
        Private Sub Onfensavo_get_transaction_history_per_week_3_0OperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field, which Visual Basic creates for every event. With no
            ' handler attached, nothing is raised and the outcome, including any error, is
            ' discarded without notice.
            If (Not (Me.fensavo_get_transaction_history_per_week_3_0CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so the cast holds.
                ' When Error is set, the Results array carries no usable DataSet.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the base arguments into the operation-specific event args, keeping
                ' the result array, error, cancellation flag and userState as they are. The proxy
                ' itself is passed as sender.
                RaiseEvent fensavo_get_transaction_history_per_week_3_0Completed(Me, New fensavo_get_transaction_history_per_week_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same arguments and returns the same type as
        ''' fensavo_get_transaction_history_per_week_3_0, but it is a separate operation with its
        ''' own SOAPAction. Choosing one over the other changes which service operation handles the
        ''' request, not how the arguments are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_per_week_3_0_2", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_week_3_0_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' The string must equal this method's name exactly, because Invoke finds the SOAP
            ' metadata by that name. A mismatch would throw instead of sending the request.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_week_3_0_2", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' The DataSet is rebuilt on the client from the schema and rows carried in the
            ' response, so its tables and columns are whatever that response describes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the _3_0_2 request without blocking. Collect the result with the matching
        ''' Endfensavo_get_transaction_history_per_week_3_0_2.
        ''' </summary>
        Public Function Beginfensavo_get_transaction_history_per_week_3_0_2(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_week_3_0_2", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_transaction_history_per_week_3_0_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Called from inside the Begin callback, the request has already finished, so this
            ' returns without waiting.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_transaction_history_per_week_3_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' Forwards with a Nothing userState, so event handlers then see UserState as Nothing.
            Me.fensavo_get_transaction_history_per_week_3_0_2Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_transaction_history_per_week_3_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Each operation keeps its own cached completion delegate. Replies to _3_0 and _3_0_2
            ' therefore raise only their own Completed events and never each other's.
            If (Me.fensavo_get_transaction_history_per_week_3_0_2OperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_week_3_0_2OperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_week_3_0_2OperationCompleted
            End If
            ' The name string here selects the _3_0_2 operation and metadata, exactly as in the
            ' blocking form.
            Me.InvokeAsync("fensavo_get_transaction_history_per_week_3_0_2", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_transaction_history_per_week_3_0_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_per_week_3_0_2OperationCompleted(ByVal arg As Object)
            ' With no subscriber to fensavo_get_transaction_history_per_week_3_0_2Completed, the
            ' reply is dropped.
            If (Not (Me.fensavo_get_transaction_history_per_week_3_0_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_transaction_history_per_week_3_0_2Completed(Me, New fensavo_get_transaction_history_per_week_3_0_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the weekly operations, this sends a single the_date and a manual_machine flag.
        ''' The Boolean goes out as an XML boolean, and the Date as an XML dateTime that includes
        ''' its time of day, not just the calendar date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_per_hour", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean) As System.Data.DataSet
            ' the_date is boxed as a Date and manual_machine as a Boolean. Their positions, fourth
            ' and fifth, must match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_hour", New Object() {company_id, company_key, machine_id, the_date, manual_machine})
            ' As with the weekly forms, a Nothing result passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_transaction_history_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument array as the blocking form. Only the callback and asyncState
            ' are added for the base class.
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_hour", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_transaction_history_per_hour(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Faults from the hourly request are thrown here, not at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_transaction_history_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean)
            Me.fensavo_get_transaction_history_per_hourAsync(company_id, company_key, machine_id, the_date, manual_machine, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the event args, so concurrent hourly requests for
        ''' different dates can be matched to their replies.
        ''' </summary>
        Public Overloads Sub fensavo_get_transaction_history_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean, ByVal userState As Object)
            ' The delegate is created once and reused, as in the other Async overloads.
            If (Me.fensavo_get_transaction_history_per_hourOperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_hourOperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_hourOperationCompleted
            End If
            ' The completion is posted to the context captured at this call.
            Me.InvokeAsync("fensavo_get_transaction_history_per_hour", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, Me.fensavo_get_transaction_history_per_hourOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_per_hourOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error are discarded.
            If (Not (Me.fensavo_get_transaction_history_per_hourCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific args wrap the base Results, Error, Cancelled and
                ' UserState unchanged.
                RaiseEvent fensavo_get_transaction_history_per_hourCompleted(Me, New fensavo_get_transaction_history_per_hourCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same parameters and return type as fensavo_get_transaction_history_per_hour
        ''' but is a distinct operation on the service, so callers choose between them by name only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_per_hour_3_0_H", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_hour_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean) As System.Data.DataSet
            ' The argument array is identical to fensavo_get_transaction_history_per_hour's. Only
            ' the name string differs, and that alone selects the other SOAP operation and its
            ' attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_hour_3_0_H", New Object() {company_id, company_key, machine_id, the_date, manual_machine})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_transaction_history_per_hour_3_0_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here belongs to the _3_0_H request and goes to
            ' Endfensavo_get_transaction_history_per_hour_3_0_H.
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_hour_3_0_H", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_transaction_history_per_hour_3_0_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the _3_0_H reply is available and rethrows its fault, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_transaction_history_per_hour_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean)
            Me.fensavo_get_transaction_history_per_hour_3_0_HAsync(company_id, company_key, machine_id, the_date, manual_machine, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_transaction_history_per_hour_3_0_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal manual_machine As Boolean, ByVal userState As Object)
            ' This cached delegate is separate from the one used by
            ' fensavo_get_transaction_history_per_hourAsync.
            If (Me.fensavo_get_transaction_history_per_hour_3_0_HOperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_hour_3_0_HOperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_hour_3_0_HOperationCompleted
            End If
            ' Sent through InvokeAsync under the _3_0_H name, so the _3_0_H attribute and
            ' parameters apply.
            Me.InvokeAsync("fensavo_get_transaction_history_per_hour_3_0_H", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, Me.fensavo_get_transaction_history_per_hour_3_0_HOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_per_hour_3_0_HOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is subscribed to the _3_0_H Completed event.
            If (Not (Me.fensavo_get_transaction_history_per_hour_3_0_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and the args keep the base Results array as received.
                RaiseEvent fensavo_get_transaction_history_per_hour_3_0_HCompleted(Me, New fensavo_get_transaction_history_per_hour_3_0_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the_date is a String, not a Date, so no date serialization takes place. The text
        ''' goes out exactly as the caller formats it, and only the service decides whether it is a
        ''' valid date. Moving a caller from the Date-based hourly operations to this one therefore
        ''' requires choosing an explicit format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_per_hour_15_2_26", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_hour_15_2_26(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As String, ByVal manual_machine As Boolean) As System.Data.DataSet
            ' The String the_date takes the fourth slot, where the other hourly operations put a
            ' Date.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_hour_15_2_26", New Object() {company_id, company_key, machine_id, the_date, manual_machine})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_transaction_history_per_hour_15_2_26(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As String, ByVal manual_machine As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The caller's String is sent as is on the asynchronous path too.
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_hour_15_2_26", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_transaction_history_per_hour_15_2_26(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A fault from the service, for example over a date string it rejects, is rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_transaction_history_per_hour_15_2_26Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As String, ByVal manual_machine As Boolean)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_transaction_history_per_hour_15_2_26Async(company_id, company_key, machine_id, the_date, manual_machine, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_transaction_history_per_hour_15_2_26Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As String, ByVal manual_machine As Boolean, ByVal userState As Object)
            ' The delegate is created lazily, and only once per proxy instance.
            If (Me.fensavo_get_transaction_history_per_hour_15_2_26OperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_hour_15_2_26OperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_hour_15_2_26OperationCompleted
            End If
            ' The captured context decides which thread the 15_2_26 Completed event runs on.
            Me.InvokeAsync("fensavo_get_transaction_history_per_hour_15_2_26", New Object() {company_id, company_key, machine_id, the_date, manual_machine}, Me.fensavo_get_transaction_history_per_hour_15_2_26OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_per_hour_15_2_26OperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the reply is dropped.
            If (Not (Me.fensavo_get_transaction_history_per_hour_15_2_26CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_transaction_history_per_hour_15_2_26Completed(Me, New fensavo_get_transaction_history_per_hour_15_2_26CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an hour argument to a single the_date, and hour is sent as a String element. A
        ''' format such as "7" or "07" is the caller's choice and is not checked on the client side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_transaction_history_detail", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_detail(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal hour As String) As System.Data.DataSet
            ' The array order is company_id, company_key, machine_id, the_date, hour, matching the
            ' parameters one for one.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_detail", New Object() {company_id, company_key, machine_id, the_date, hour})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_transaction_history_detail(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal hour As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the detail request. The IAsyncResult returned must later go to
            ' Endfensavo_get_transaction_history_detail.
            Return Me.BeginInvoke("fensavo_get_transaction_history_detail", New Object() {company_id, company_key, machine_id, the_date, hour}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_transaction_history_detail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits for the detail reply and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_transaction_history_detailAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal hour As String)
            ' userState is Nothing here, so concurrent detail calls cannot be told apart in the
            ' event.
            Me.fensavo_get_transaction_history_detailAsync(company_id, company_key, machine_id, the_date, hour, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_transaction_history_detailAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal the_date As Date, ByVal hour As String, ByVal userState As Object)
            ' The completion delegate is cached on first use.
            If (Me.fensavo_get_transaction_history_detailOperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_detailOperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_detailOperationCompleted
            End If
            ' The completion runs on the context captured at this call.
            Me.InvokeAsync("fensavo_get_transaction_history_detail", New Object() {company_id, company_key, machine_id, the_date, hour}, Me.fensavo_get_transaction_history_detailOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_detailOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and a silently discarded result.
            If (Not (Me.fensavo_get_transaction_history_detailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base Results array is passed through to the detail event args unchanged.
                RaiseEvent fensavo_get_transaction_history_detailCompleted(Me, New fensavo_get_transaction_history_detailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the machine's identity, with no date or range, and returns a String. Any
        ''' structure inside that string must be parsed by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_last_data", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_last_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Only three values are sent, so the array has three elements in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_last_data", New Object() {company_id, company_key, machine_id})
            ' Cast directly to String, so a Nothing return stays Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_last_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back unchanged as AsyncState of the returned IAsyncResult and is
            ' handed to callback. This callback runs on a worker thread and is not marshalled to
            ' the caller's context, unlike the event raised by fensavo_get_last_dataAsync.
            Return Me.BeginInvoke("fensavo_get_last_data", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_last_data(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows here any fault raised by the last-data request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_last_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_last_dataAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_last_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' This is the one delegate reused for all last-data Async calls on this proxy.
            If (Me.fensavo_get_last_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_last_dataOperationCompleted = AddressOf Me.Onfensavo_get_last_dataOperationCompleted
            End If
            ' Unlike Beginfensavo_get_last_data, the completion is posted to the captured context.
            Me.InvokeAsync("fensavo_get_last_data", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_last_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_last_dataOperationCompleted(ByVal arg As Object)
            ' With no handler, the String result is dropped.
            If (Not (Me.fensavo_get_last_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the Results array, whose first element is the String.
                RaiseEvent fensavo_get_last_dataCompleted(Me, New fensavo_get_last_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fensavo_get_machine_status returns a String, while the _ds, _2_5 and _2_6_A operations
        ''' return a DataSet for the same three inputs. Switching between them changes the result
        ''' type every caller must handle.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_machine_status", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' The same three-element array as fensavo_get_last_data, but sent under a different
            ' operation name.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status", New Object() {company_id, company_key, machine_id})
            ' Nothing passes through unchanged, and a non-String response would throw
            ' InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_machine_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking. The String result is collected through
            ' Endfensavo_get_machine_status.
            Return Me.BeginInvoke("fensavo_get_machine_status", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows faults from the status request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_machine_statusAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Cached once per proxy instance, like the other completion delegates.
            If (Me.fensavo_get_machine_statusOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_statusOperationCompleted = AddressOf Me.Onfensavo_get_machine_statusOperationCompleted
            End If
            ' The reply is marshalled to the context captured here.
            Me.InvokeAsync("fensavo_get_machine_status", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_statusOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event discards the status.
            If (Not (Me.fensavo_get_machine_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_statusCompleted(Me, New fensavo_get_machine_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _ds, _2_5 and _2_6_A operations differ on the client only in their name strings and
        ''' SOAPActions. Any difference in the tables they return comes from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_machine_status_ds", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same three inputs as the String operation, but here results(0) is cast to a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_ds", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_ds(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Collect the result with Endfensavo_get_machine_status_ds.
            Return Me.BeginInvoke("fensavo_get_machine_status_ds", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any fault from the _ds request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_status_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_machine_status_dsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Lazily cached completion delegate for _ds.
            If (Me.fensavo_get_machine_status_dsOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_dsOperationCompleted = AddressOf Me.Onfensavo_get_machine_status_dsOperationCompleted
            End If
            ' The completion is posted to the context captured at this call.
            Me.InvokeAsync("fensavo_get_machine_status_ds", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_dsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_dsOperationCompleted(ByVal arg As Object)
            ' With no handler, the DataSet is dropped.
            If (Not (Me.fensavo_get_machine_status_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_status_dsCompleted(Me, New fensavo_get_machine_status_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_machine_status_2_5", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The operation name string must match this method's name for Invoke to find its
            ' metadata.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_2_5", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_2_5(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the _2_5 request. Only Endfensavo_get_machine_status_2_5 should consume this
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_machine_status_2_5", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_status_2_5(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if needed and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_status_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_machine_status_2_5Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_status_2_5Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Each status operation keeps its own cached delegate.
            If (Me.fensavo_get_machine_status_2_5OperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_status_2_5OperationCompleted = AddressOf Me.Onfensavo_get_machine_status_2_5OperationCompleted
            End If
            ' The completion is marshalled to the context captured here.
            Me.InvokeAsync("fensavo_get_machine_status_2_5", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_status_2_5OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_status_2_5OperationCompleted(ByVal arg As Object)
            ' Raises nothing without subscribers.
            If (Not (Me.fensavo_get_machine_status_2_5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_status_2_5Completed(Me, New fensavo_get_machine_status_2_5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A third DataSet status operation with the same three inputs, selected by its own
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.service.example/ws/Service1/fensavo_get_machine_status_2_6_A", RequestNamespace:="http://www.service.example/ws/Service1", ResponseNamespace:="http://www.service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_status_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Blocks until the 2_6_A reply arrives, and throws on a SOAP fault.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_status_2_6_A", New Object() {company_id, company_key, machine_id})
            ' A Nothing result passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_status_2_6_A(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the 2_6_A request without blocking. The IAsyncResult returned is the handle
            ' needed to collect its DataSet through EndInvoke.
            Return Me.BeginInvoke("fensavo_get_machine_status_2_6_A", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
