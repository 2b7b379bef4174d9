' Calls remote SOAP operations keyed by company id and key, with part number, machine id,
' operation number or activity id. The results are numbers, a flag, a date and its text form,
' activity records and DataSets. Each operation comes in up to four forms that all end in the base
' protocol class. The blocking method calls Invoke and casts element 0 of the result array, and
' the Begin/End pair wraps BeginInvoke and EndInvoke. The Async overloads call InvokeAsync, whose
' completion goes through a lazily created callback field to a private handler that raises a
' Completed event. Every form of one operation must build the same argument array in the same
' order, matching the names and order the server declares. Option Strict Off permits implicit
' narrowing and late binding here, but every result conversion is written as an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the good-quantity call without blocking. userState comes back unchanged in the
        ''' completed args so a handler can match a result to its call, and the base class also uses
        ''' it to identify the pending call.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal userState As Object)
            ' The callback delegate is built on the first Async call only and then reused, so one
            ' delegate instance serves every pending call of this operation on this proxy.
            If (Me.fensavo_get_order_good_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_good_qtyOperationCompleted = AddressOf Me.Onfensavo_get_order_good_qtyOperationCompleted
            End If
            ' Arguments are positional in the order part_no before machine_id. InvokeAsync returns
            ' at once and later posts the callback through the synchronization context captured
            ' here, so a handler started from a UI thread runs back on that thread.
            Me.InvokeAsync("fensavo_get_order_good_qty", New Object() {company_id, company_key, part_no, machine_id, op_number}, Me.fensavo_get_order_good_qtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the untyped InvokeCompletedEventArgs that the base class passes to the callback
        ''' and turns it into this operation's typed completed args.
        ''' </summary>
        Private Sub Onfensavo_get_order_good_qtyOperationCompleted(ByVal arg As Object)
            ' VB keeps the event's delegate in the hidden CompletedEvent field, which is Nothing
            ' when no handler is attached. In that case the result, including any error, is
            ' dropped, so subscribe before starting the call.
            If (Not (Me.fensavo_get_order_good_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they came. After a
                ' fault or a cancel, Error or Cancelled is set and handlers should check those
                ' before reading a result.
                RaiseEvent fensavo_get_order_good_qtyCompleted(Me, New fensavo_get_order_good_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal, wrapped binding, the request is one element named after the operation, and
        ''' its children take the parameter names. Renaming a parameter or changing the SOAPAction
        ''' or namespaces changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_calendar_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_calendar_time(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer) As Double
            ' Invoke blocks until the response arrives. A server fault or transport failure
            ' surfaces as an exception thrown from here rather than as a returned value.
            Dim results() As Object = Me.Invoke("fensavo_get_order_calendar_time", New Object() {company_id, company_key, part_no, machine_id, op_number})
            ' The single return value is element 0. If it were Nothing, VB's CType would yield 0,
            ' which a caller could not tell apart from a real zero.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Returns an IAsyncResult at once. The caller must later hand it to
        ''' Endfensavo_get_order_calendar_time, and callback, if given, may run on a thread other
        ''' than the caller's.
        ''' </summary>
        Public Function Beginfensavo_get_order_calendar_time(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same five-element array as the blocking form, so both forms reach the
            ' server with identical element order.
            Return Me.BeginInvoke("fensavo_get_order_calendar_time", New Object() {company_id, company_key, part_no, machine_id, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the Begin call finishes and rethrows any fault it met. The asyncResult must
        ''' come from the matching Begin method because element 0 is read as a Double.
        ''' </summary>
        Public Function Endfensavo_get_order_calendar_time(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Overlapping calls started through this overload cannot be
        ''' told apart in the completed handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_calendar_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer)
            Me.fensavo_get_order_calendar_timeAsync(company_id, company_key, part_no, machine_id, op_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState per call lets several calendar-time requests be outstanding at once
        ''' and lets the handler route each Double back to its caller.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_calendar_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal userState As Object)
            ' Lazy setup keeps the delegate allocation off the construction path. The null check
            ' means the handler binding is fixed after first use.
            If (Me.fensavo_get_order_calendar_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_calendar_timeOperationCompleted = AddressOf Me.Onfensavo_get_order_calendar_timeOperationCompleted
            End If
            ' Same argument order as the blocking and Begin forms: company_id, company_key,
            ' part_no, machine_id, op_number.
            Me.InvokeAsync("fensavo_get_order_calendar_time", New Object() {company_id, company_key, part_no, machine_id, op_number}, Me.fensavo_get_order_calendar_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync completes. arg is always the InvokeCompletedEventArgs that the
        ''' base class creates for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_order_calendar_timeOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is listening, so a call made with no
            ' subscriber has no visible outcome.
            If (Not (Me.fensavo_get_order_calendar_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw result array. Handlers read the Double from them
                ' only after confirming Error is Nothing and Cancelled is False.
                RaiseEvent fensavo_get_order_calendar_timeCompleted(Me, New fensavo_get_order_calendar_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation declares machine_id before part_no, the reverse of the calendar-time and
        ''' good-quantity operations. Each array below follows that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_machine_cycles", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_machine_cycles(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As Double
            ' Values are matched to parameters by position. Swapping machine_id and part_no in
            ' this array would still compile, but each string would travel in the other's element.
            Dim results() As Object = Me.Invoke("fensavo_get_order_machine_cycles", New Object() {company_id, company_key, machine_id, part_no, op_number})
            ' Element 0 carries the returned Double. An error response never reaches this line
            ' because Invoke throws first.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Begin form for machine cycles with the same machine-before-part order. The returned
        ''' IAsyncResult is the only handle for collecting the result.
        ''' </summary>
        Public Function Beginfensavo_get_order_machine_cycles(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_machine_cycles", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from the machine-cycles Begin method. A fault raised
        ''' during the call is rethrown here, not in Begin.
        ''' </summary>
        Public Function Endfensavo_get_order_machine_cycles(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast mirrors the blocking form, so both paths give the caller the same numeric
            ' result.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no state object. It delegates to the full overload so the
        ''' callback setup lives in one place.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_machine_cyclesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_get_order_machine_cyclesAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here arrives in the completed args' UserState for this operation's
        ''' handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_machine_cyclesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            If (Me.fensavo_get_order_machine_cyclesOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_machine_cyclesOperationCompleted = AddressOf Me.Onfensavo_get_order_machine_cyclesOperationCompleted
            End If
            ' The array order must stay identical to the blocking form's, including machine_id
            ' before part_no, or async callers would send different requests.
            Me.InvokeAsync("fensavo_get_order_machine_cycles", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_get_order_machine_cyclesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_machine_cyclesOperationCompleted(ByVal arg As Object)
            ' The event field check guards the cast and RaiseEvent, so an unsubscribed proxy
            ' ignores the result.
            If (Not (Me.fensavo_get_order_machine_cyclesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class's results, error, cancel flag and state unchanged into
                ' the machine-cycles args.
                RaiseEvent fensavo_get_order_machine_cyclesCompleted(Me, New fensavo_get_order_machine_cyclesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company id, key and machine id, with no part or operation number, and returns
        ''' a Boolean for that machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_now_calendar_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_now_calendar_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Three-element array in declared order. A server fault arrives as an exception from
            ' Invoke.
            Dim results() As Object = Me.Invoke("fensavo_is_now_calendar_time", New Object() {company_id, company_key, machine_id})
            ' If element 0 were Nothing, CType would yield False, which reads the same as a
            ' genuine negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the Boolean query. Pair it with its own End method, which performs the
        ''' Boolean cast.
        ''' </summary>
        Public Function Beginfensavo_is_now_calendar_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_is_now_calendar_time", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks on the pending request and returns element 0 as a Boolean, rethrowing any error
        ''' captured while the call was in flight.
        ''' </summary>
        Public Function Endfensavo_is_now_calendar_time(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the Boolean query without a state object, delegating to the four-argument
        ''' overload.
        ''' </summary>
        Public Overloads Sub fensavo_is_now_calendar_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_is_now_calendar_timeAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' A per-call userState is the only way a handler can link a Boolean result to the
        ''' machine_id it was asked about.
        ''' </summary>
        Public Overloads Sub fensavo_is_now_calendar_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_is_now_calendar_timeOperationCompleted Is Nothing) Then
                Me.fensavo_is_now_calendar_timeOperationCompleted = AddressOf Me.Onfensavo_is_now_calendar_timeOperationCompleted
            End If
            ' Same three-element array as the blocking and Begin forms, so every path sends the
            ' same request body.
            Me.InvokeAsync("fensavo_is_now_calendar_time", New Object() {company_id, company_key, machine_id}, Me.fensavo_is_now_calendar_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_now_calendar_timeOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the Boolean result and any error are discarded silently.
            If (Not (Me.fensavo_is_now_calendar_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must test Error and Cancelled before reading the Boolean from the typed
                ' args.
                RaiseEvent fensavo_is_now_calendar_timeCompleted(Me, New fensavo_is_now_calendar_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only company id and key and returns a Date built from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/adjusted_now_dt", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function adjusted_now_dt(ByVal company_id As String, ByVal company_key As String) As Date
            ' Two-element array; no machine or part context is sent.
            Dim results() As Object = Me.Invoke("adjusted_now_dt", New Object() {company_id, company_key})
            ' The XML serializer builds the Date from the response text. Date holds no UTC offset,
            ' so any offset in that text is absorbed during deserialization and cannot be
            ' recovered from this value.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Begin form of the Date query, paired with Endadjusted_now_dt for the cast.
        ''' </summary>
        Public Function Beginadjusted_now_dt(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("adjusted_now_dt", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the pending call and returns element 0 as a Date.
        ''' </summary>
        Public Function Endadjusted_now_dt(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Starts the Date query without a state object; overlapping calls share no way to be told
        ''' apart.
        ''' </summary>
        Public Overloads Sub adjusted_now_dtAsync(ByVal company_id As String, ByVal company_key As String)
            Me.adjusted_now_dtAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is set once and reused, so all pending Date queries complete through
        ''' the same private handler.
        ''' </summary>
        Public Overloads Sub adjusted_now_dtAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.adjusted_now_dtOperationCompleted Is Nothing) Then
                Me.adjusted_now_dtOperationCompleted = AddressOf Me.Onadjusted_now_dtOperationCompleted
            End If
            ' Argument array matches the blocking form: company_id then company_key.
            Me.InvokeAsync("adjusted_now_dt", New Object() {company_id, company_key}, Me.adjusted_now_dtOperationCompleted, userState)
        End Sub
        
        Private Sub Onadjusted_now_dtOperationCompleted(ByVal arg As Object)
            ' The Date result reaches callers only through the event, so an unsubscribed proxy
            ' loses it.
            If (Not (Me.adjusted_now_dtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the raw results and error; read the Date only when Error is
                ' Nothing.
                RaiseEvent adjusted_now_dtCompleted(Me, New adjusted_now_dtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as the Date query but returns the value as text. Callers get the server's
        ''' own formatting and must parse it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/adjusted_now_str", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function adjusted_now_str(ByVal company_id As String, ByVal company_key As String) As String
            ' Two-element array identical to the Date query's; only the operation name differs.
            Dim results() As Object = Me.Invoke("adjusted_now_str", New Object() {company_id, company_key})
            ' A String result is returned as received. A nil or absent element would arrive as
            ' Nothing, so check before parsing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the text query; collect the result through Endadjusted_now_str.
        ''' </summary>
        Public Function Beginadjusted_now_str(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("adjusted_now_str", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 as a String and rethrows any fault from the pending call.
        ''' </summary>
        Public Function Endadjusted_now_str(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' No-state overload that forwards to the three-argument form with Nothing.
        ''' </summary>
        Public Overloads Sub adjusted_now_strAsync(ByVal company_id As String, ByVal company_key As String)
            Me.adjusted_now_strAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels to the completed handler unchanged and identifies this call to the
        ''' base class.
        ''' </summary>
        Public Overloads Sub adjusted_now_strAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.adjusted_now_strOperationCompleted Is Nothing) Then
                Me.adjusted_now_strOperationCompleted = AddressOf Me.Onadjusted_now_strOperationCompleted
            End If
            ' Same two-element array as the blocking and Begin forms.
            Me.InvokeAsync("adjusted_now_str", New Object() {company_id, company_key}, Me.adjusted_now_strOperationCompleted, userState)
        End Sub
        
        Private Sub Onadjusted_now_strOperationCompleted(ByVal arg As Object)
            ' No subscriber means the text result is dropped without notice.
            If (Not (Me.adjusted_now_strCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's results in this operation's typed args, including the
                ' error and cancel flag.
                RaiseEvent adjusted_now_strCompleted(Me, New adjusted_now_strCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends machine, part and activity id and returns an Integer. As everywhere else here, the
        ''' array order follows the declared parameter order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_internal_activity_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer) As Integer
            ' Five-element array with machine_id before part_no, then the Integer activity_id.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_value", New Object() {company_id, company_key, machine_id, part_no, activity_id})
            ' If element 0 were Nothing, CType would give 0, indistinguishable from a returned
            ' zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Begin form; the IAsyncResult must go to the matching End method to read the Integer.
        ''' </summary>
        Public Function Beginfensavo_create_internal_activity_value(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_internal_activity_value", New Object() {company_id, company_key, machine_id, part_no, activity_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the call and casts element 0 to Integer.
        ''' </summary>
        Public Function Endfensavo_create_internal_activity_value(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer)
            Me.fensavo_create_internal_activity_valueAsync(company_id, company_key, machine_id, part_no, activity_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState per call lets several create requests be outstanding and each
        ''' Integer be matched to its inputs.
        ''' </summary>
        Public Overloads Sub fensavo_create_internal_activity_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal userState As Object)
            If (Me.fensavo_create_internal_activity_valueOperationCompleted Is Nothing) Then
                Me.fensavo_create_internal_activity_valueOperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_valueOperationCompleted
            End If
            ' Array order must match the blocking form: company_id, company_key, machine_id,
            ' part_no, activity_id.
            Me.InvokeAsync("fensavo_create_internal_activity_value", New Object() {company_id, company_key, machine_id, part_no, activity_id}, Me.fensavo_create_internal_activity_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_internal_activity_valueOperationCompleted(ByVal arg As Object)
            ' Unsubscribed proxies discard the Integer and any error.
            If (Not (Me.fensavo_create_internal_activity_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args receive the raw results, error, cancel flag and state exactly as the
                ' base class reported them.
                RaiseEvent fensavo_create_internal_activity_valueCompleted(Me, New fensavo_create_internal_activity_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ten parameters, with record_no first ahead of company_id, unlike every other operation
        ''' here. The three Date parameters are formatted by the XML serializer, and a Boolean comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_values(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal real_start_time As Date) As Boolean
            ' The positional order is record_no, company_id, company_key, machine_id, part_no,
            ' activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled,
            ' real_start_time. Misplacing one of the three Dates would compile and send it under
            ' the wrong element.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_values", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time})
            ' A Nothing element 0 would cast to False, the same as a negative reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form carrying the same ten values, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_values(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal real_start_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_values", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the pending update, rethrows its error and returns the Boolean.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_values(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all ten values plus Nothing to the state-taking overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_valuesAsync(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal real_start_time As Date)
            Me.fensavo_update_internal_activity_valuesAsync(record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this update in the completed handler and to the base class.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_valuesAsync(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As Date, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As Date, ByVal real_start_time As Date, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_valuesOperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_valuesOperationCompleted
            End If
            ' Same ten-element order as the blocking form; keep the three overloads in step when
            ' changing parameters.
            Me.InvokeAsync("fensavo_update_internal_activity_values", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time}, Me.fensavo_update_internal_activity_valuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_internal_activity_valuesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the Boolean reply and any fault are discarded.
            If (Not (Me.fensavo_update_internal_activity_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results, error, cancel flag and state into the typed args.
                RaiseEvent fensavo_update_internal_activity_valuesCompleted(Me, New fensavo_update_internal_activity_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same ten positions as the Date-typed update, but last_scheduled, next_run_scheduled and
        ''' real_start_time are Strings sent exactly as the caller formatted them. The server must
        ''' be able to parse that text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_internal_activity_values_21_8_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_internal_activity_values_21_8_0(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As String, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As String, ByVal real_start_time As String) As Boolean
            ' Array order is identical to the Date-typed update; only the operation name and the
            ' three field types differ.
            Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_values_21_8_0", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time})
            ' Boolean reply, cast the same way as the Date-typed update's.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the string-typed update, with the same ten values in the same order.
        ''' </summary>
        Public Function Beginfensavo_update_internal_activity_values_21_8_0(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As String, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As String, ByVal real_start_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_internal_activity_values_21_8_0", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the pending string-typed update and returns its Boolean.
        ''' </summary>
        Public Function Endfensavo_update_internal_activity_values_21_8_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_values_21_8_0Async(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As String, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As String, ByVal real_start_time As String)
            Me.fensavo_update_internal_activity_values_21_8_0Async(record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState lets a handler tell which update finished when several are outstanding.
        ''' </summary>
        Public Overloads Sub fensavo_update_internal_activity_values_21_8_0Async(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal last_scheduled As String, ByVal amount_last_scheduled As Double, ByVal next_run_scheduled As String, ByVal real_start_time As String, ByVal userState As Object)
            If (Me.fensavo_update_internal_activity_values_21_8_0OperationCompleted Is Nothing) Then
                Me.fensavo_update_internal_activity_values_21_8_0OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_values_21_8_0OperationCompleted
            End If
            ' Keep this array aligned with the blocking and Begin forms of the string-typed
            ' update.
            Me.InvokeAsync("fensavo_update_internal_activity_values_21_8_0", New Object() {record_no, company_id, company_key, machine_id, part_no, activity_id, last_scheduled, amount_last_scheduled, next_run_scheduled, real_start_time}, Me.fensavo_update_internal_activity_values_21_8_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_internal_activity_values_21_8_0OperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is subscribed.
            If (Not (Me.fensavo_update_internal_activity_values_21_8_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args wrap the base class's raw results unchanged.
                RaiseEvent fensavo_update_internal_activity_values_21_8_0Completed(Me, New fensavo_update_internal_activity_values_21_8_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five inputs as the create operation. The reply is a DataSet rebuilt by the
        ''' serializer from the schema and rows in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer) As System.Data.DataSet
            ' Five-element array in declared order, with machine_id before part_no.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id})
            ' Element 0 is cast to DataSet. A Nothing value passes through as Nothing, so check it
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the DataSet query; read the result through the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_internal_activity_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call and returns element 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer)
            Me.fensavo_get_internal_activity_valuesAsync(company_id, company_key, machine_id, part_no, activity_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState per call lets the handler match each DataSet to the machine, part
        ''' and activity it asked about.
        ''' </summary>
        Public Overloads Sub fensavo_get_internal_activity_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_internal_activity_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_valuesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_valuesOperationCompleted
            End If
            ' Same argument order as the blocking form.
            Me.InvokeAsync("fensavo_get_internal_activity_values", New Object() {company_id, company_key, machine_id, part_no, activity_id}, Me.fensavo_get_internal_activity_valuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_valuesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the DataSet and any error are discarded.
            If (Not (Me.fensavo_get_internal_activity_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading the DataSet from the
                ' typed args.
                RaiseEvent fensavo_get_internal_activity_valuesCompleted(Me, New fensavo_get_internal_activity_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes part number and operation number with no machine_id, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_running_part_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_running_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer) As System.Data.DataSet
            ' Four-element array: company_id, company_key, part_no, op_number.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_running_part_no", New Object() {company_id, company_key, part_no, op_number})
            ' Element 0 is cast to DataSet. Nothing passes through as Nothing rather than raising
            ' an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same four values, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_machines_running_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machines_running_part_no", New Object() {company_id, company_key, part_no, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the pending query, rethrows its error and returns the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_machines_running_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_running_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_get_machines_running_part_noAsync(company_id, company_key, part_no, op_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, the completion delegate is created on first use and reused
        ''' for every later call.
        ''' </summary>
        Public Overloads Sub fensavo_get_machines_running_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            If (Me.fensavo_get_machines_running_part_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_running_part_noOperationCompleted = AddressOf Me.Onfensavo_get_machines_running_part_noOperationCompleted
            End If
            ' Same four-element order as the blocking and Begin forms. The result is delivered
            ' through the delegate stored in the field set just above.
            Me.InvokeAsync("fensavo_get_machines_running_part_no", New Object() {company_id, company_key, part_no, op_number}, Me.fensavo_get_machines_running_part_noOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
