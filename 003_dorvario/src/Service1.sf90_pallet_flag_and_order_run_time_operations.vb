' Client-side proxy calls to a remote SOAP web service, each offered in three calling styles that
' all run through the base SoapHttpClientProtocol: a blocking method built on Invoke, a Begin/End
' pair built on BeginInvoke and EndInvoke, and an event-based Async overload pair built on
' InvokeAsync. In every style the arguments are packed into an Object array in the same order as
' the method's parameters, and the first element of the reply array is converted to the declared
' result type. The event-based style keeps one completion delegate per operation on the instance,
' created on first use, which sends the finished call to a private handler that raises that
' operation's Completed event. Option Strict Off lets the CType conversions from Object compile as
' runtime conversions.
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
        ''' The string passed to Invoke below must match this method's .NET name. The base class
        ''' finds the method by that name and reads this attribute to build the SOAP action and a
        ''' wrapped, literal request whose child elements follow the parameter order. Renaming the
        ''' method without changing the string therefore fails only at run time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_company_with_report_runner", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_with_report_runner(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' error, so no partial result reaches the caller. The return value comes first in
            ' results.
            Dim results() As Object = Me.Invoke("fensavo_get_company_with_report_runner", New Object() {company_id, company_key})
            ' CType on a reference type only casts, so whatever object the deserializer produced,
            ' including Nothing, is returned unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult token. callback
        ''' runs when the reply is ready, and asyncState comes back through IAsyncResult.AsyncState,
        ''' which lets callers tell apart several outstanding calls.
        ''' </summary>
        Public Function Beginfensavo_get_company_with_report_runner(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_with_report_runner", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the token from Beginfensavo_get_company_with_report_runner. EndInvoke waits if
        ''' the call is still running and rethrows any error from it, so the cast below runs only
        ''' after a successful reply.
        ''' </summary>
        Public Function Endfensavo_get_company_with_report_runner(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' callback and asyncState never enter the SOAP message; only the reply values come
            ' back here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload for callers that need no correlation object. It passes Nothing as userState to
        ''' the full overload, so all setup stays in one place.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_with_report_runnerAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_with_report_runnerAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_with_report_runnerAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance, on the first asynchronous
            ' call, and reused afterwards, so repeated calls do not allocate or bind another
            ' handler.
            If (Me.fensavo_get_company_with_report_runnerOperationCompleted Is Nothing) Then
                Me.fensavo_get_company_with_report_runnerOperationCompleted = AddressOf Me.Onfensavo_get_company_with_report_runnerOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured at this call, so a UI caller receives it on its own
            ' thread. userState identifies the call for CancelAsync.
            Me.InvokeAsync("fensavo_get_company_with_report_runner", New Object() {company_id, company_key}, Me.fensavo_get_company_with_report_runnerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion data into this operation's typed event args,
        ''' so subscribers read the DataSet through a typed object.
        ''' </summary>
        Private Sub Onfensavo_get_company_with_report_runnerOperationCompleted(ByVal arg As Object)
            ' With no subscriber to the Completed event, the finished call, including any Error it
            ' carries, has no further effect.
            If (Not (Me.fensavo_get_company_with_report_runnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. The arg cast
                ' holds because InvokeAsync supplies InvokeCompletedEventArgs.
                RaiseEvent fensavo_get_company_with_report_runnerCompleted(Me, New fensavo_get_company_with_report_runnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument form of the pallet-flag call. strCommand is sent as an opaque string
        ''' after company_id and company_key, and the service's integer reply is returned as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sf90_create_pallet_flag_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sf90_create_pallet_flag_record(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String) As Integer
            ' The array order company_id, company_key, strCommand must match the parameter order,
            ' because values are bound into the wrapped request by position.
            Dim results() As Object = Me.Invoke("sf90_create_pallet_flag_record", New Object() {company_id, company_key, strCommand})
            ' With Option Strict Off this CType converts the boxed reply to Integer. A Nothing
            ' would become 0, so an empty reply cannot be told from a real zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The same three values go into the array as in the blocking call. callback and asyncState
        ''' are used only by the base class.
        ''' </summary>
        Public Function Beginsf90_create_pallet_flag_record(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sf90_create_pallet_flag_record", New Object() {company_id, company_key, strCommand}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the token from Beginsf90_create_pallet_flag_record. Errors from the call are
        ''' rethrown by EndInvoke before the Integer conversion runs.
        ''' </summary>
        Public Function Endsf90_create_pallet_flag_record(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub sf90_create_pallet_flag_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String)
            Me.sf90_create_pallet_flag_recordAsync(company_id, company_key, strCommand, Nothing)
        End Sub
        
        Public Overloads Sub sf90_create_pallet_flag_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal userState As Object)
            ' Built lazily, like the other completion delegates, and kept for the life of the
            ' instance.
            If (Me.sf90_create_pallet_flag_recordOperationCompleted Is Nothing) Then
                Me.sf90_create_pallet_flag_recordOperationCompleted = AddressOf Me.Onsf90_create_pallet_flag_recordOperationCompleted
            End If
            ' The shared delegate sends the reply to
            ' Onsf90_create_pallet_flag_recordOperationCompleted and from there to its own
            ' Completed event.
            Me.InvokeAsync("sf90_create_pallet_flag_record", New Object() {company_id, company_key, strCommand}, Me.sf90_create_pallet_flag_recordOperationCompleted, userState)
        End Sub
        
        Private Sub Onsf90_create_pallet_flag_recordOperationCompleted(ByVal arg As Object)
            If (Not (Me.sf90_create_pallet_flag_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer reply stays inside Results until a subscriber reads it through the
                ' typed args.
                RaiseEvent sf90_create_pallet_flag_recordCompleted(Me, New sf90_create_pallet_flag_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds bolDbg to the three-argument call. It is a separate SOAP action rather than an
        ''' overload, so it has its own Begin, End and Async members and its own completion event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sf90_create_pallet_flag_record_16_1_59", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sf90_create_pallet_flag_record_16_1_59(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean) As Integer
            ' bolDbg is boxed as the fourth element. Its position, not its name, places it in the
            ' request, so it must stay after strCommand.
            Dim results() As Object = Me.Invoke("sf90_create_pallet_flag_record_16_1_59", New Object() {company_id, company_key, strCommand, bolDbg})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Same four values, in the same order, as the blocking form; the service cannot tell a
        ''' Begin call from a blocking one.
        ''' </summary>
        Public Function Beginsf90_create_pallet_flag_record_16_1_59(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sf90_create_pallet_flag_record_16_1_59", New Object() {company_id, company_key, strCommand, bolDbg}, callback, asyncState)
        End Function
        
        Public Function Endsf90_create_pallet_flag_record_16_1_59(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the reply exactly as the blocking form does, so an empty reply also becomes
            ' 0 here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub sf90_create_pallet_flag_record_16_1_59Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean)
            Me.sf90_create_pallet_flag_record_16_1_59Async(company_id, company_key, strCommand, bolDbg, Nothing)
        End Sub
        
        Public Overloads Sub sf90_create_pallet_flag_record_16_1_59Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal userState As Object)
            ' This operation has its own completion delegate, separate from the three-argument
            ' call's.
            If (Me.sf90_create_pallet_flag_record_16_1_59OperationCompleted Is Nothing) Then
                Me.sf90_create_pallet_flag_record_16_1_59OperationCompleted = AddressOf Me.Onsf90_create_pallet_flag_record_16_1_59OperationCompleted
            End If
            ' Because the delegate and event are separate, completions of this call never reach
            ' subscribers of the three-argument pallet-flag call, and the reverse holds too.
            Me.InvokeAsync("sf90_create_pallet_flag_record_16_1_59", New Object() {company_id, company_key, strCommand, bolDbg}, Me.sf90_create_pallet_flag_record_16_1_59OperationCompleted, userState)
        End Sub
        
        Private Sub Onsf90_create_pallet_flag_record_16_1_59OperationCompleted(ByVal arg As Object)
            ' As elsewhere, with no subscriber the reply is dropped here.
            If (Not (Me.sf90_create_pallet_flag_record_16_1_59CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sf90_create_pallet_flag_record_16_1_59Completed(Me, New sf90_create_pallet_flag_record_16_1_59CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes sconnection and iRecord_no instead of company_id and company_key,
        ''' and it is a Sub: the service returns no value, so there is nothing to convert.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/Update_internal_pallet_qty_SF90", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Update_internal_pallet_qty_SF90(ByVal sconnection As String, ByVal iRecord_no As Integer)
            ' The array Invoke returns is discarded. The call still blocks and still throws on a
            ' fault, so a normal return is the only sign of success.
            Me.Invoke("Update_internal_pallet_qty_SF90", New Object() {sconnection, iRecord_no})
        End Sub
        
        ''' <summary>
        ''' The Begin form still returns a token, which must be passed to
        ''' EndUpdate_internal_pallet_qty_SF90 to learn whether the call failed.
        ''' </summary>
        Public Function BeginUpdate_internal_pallet_qty_SF90(ByVal sconnection As String, ByVal iRecord_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Update_internal_pallet_qty_SF90", New Object() {sconnection, iRecord_no}, callback, asyncState)
        End Function
        
        Public Sub EndUpdate_internal_pallet_qty_SF90(ByVal asyncResult As System.IAsyncResult)
            ' Called only to wait for the call and rethrow its error, since there is no reply
            ' value.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub Update_internal_pallet_qty_SF90Async(ByVal sconnection As String, ByVal iRecord_no As Integer)
            Me.Update_internal_pallet_qty_SF90Async(sconnection, iRecord_no, Nothing)
        End Sub
        
        Public Overloads Sub Update_internal_pallet_qty_SF90Async(ByVal sconnection As String, ByVal iRecord_no As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused.
            If (Me.Update_internal_pallet_qty_SF90OperationCompleted Is Nothing) Then
                Me.Update_internal_pallet_qty_SF90OperationCompleted = AddressOf Me.OnUpdate_internal_pallet_qty_SF90OperationCompleted
            End If
            Me.InvokeAsync("Update_internal_pallet_qty_SF90", New Object() {sconnection, iRecord_no}, Me.Update_internal_pallet_qty_SF90OperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_internal_pallet_qty_SF90OperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_internal_pallet_qty_SF90CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the general AsyncCompletedEventArgs instead of a typed class because there
                ' is no result to expose. Subscribers learn the outcome only from Error and
                ' Cancelled.
                RaiseEvent Update_internal_pallet_qty_SF90Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds record_link as a fifth value after the four of the bolDbg variant. It is again its
        ''' own SOAP action with its own members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sf90_create_pallet_flag_record_16_1_124", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sf90_create_pallet_flag_record_16_1_124(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer) As Integer
            ' The order company_id, company_key, strCommand, bolDbg, record_link is repeated in
            ' the Begin and Async forms below and must stay identical in all three.
            Dim results() As Object = Me.Invoke("sf90_create_pallet_flag_record_16_1_124", New Object() {company_id, company_key, strCommand, bolDbg, record_link})
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginsf90_create_pallet_flag_record_16_1_124(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sf90_create_pallet_flag_record_16_1_124", New Object() {company_id, company_key, strCommand, bolDbg, record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Integer reply converted as in the other pallet-flag forms.
        ''' </summary>
        Public Function Endsf90_create_pallet_flag_record_16_1_124(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub sf90_create_pallet_flag_record_16_1_124Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer)
            Me.sf90_create_pallet_flag_record_16_1_124Async(company_id, company_key, strCommand, bolDbg, record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload that the four-value overload above forwards to with userState set to
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub sf90_create_pallet_flag_record_16_1_124Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer, ByVal userState As Object)
            If (Me.sf90_create_pallet_flag_record_16_1_124OperationCompleted Is Nothing) Then
                Me.sf90_create_pallet_flag_record_16_1_124OperationCompleted = AddressOf Me.Onsf90_create_pallet_flag_record_16_1_124OperationCompleted
            End If
            ' Completion goes through this operation's own delegate to
            ' sf90_create_pallet_flag_record_16_1_124Completed only.
            Me.InvokeAsync("sf90_create_pallet_flag_record_16_1_124", New Object() {company_id, company_key, strCommand, bolDbg, record_link}, Me.sf90_create_pallet_flag_record_16_1_124OperationCompleted, userState)
        End Sub
        
        Private Sub Onsf90_create_pallet_flag_record_16_1_124OperationCompleted(ByVal arg As Object)
            If (Not (Me.sf90_create_pallet_flag_record_16_1_124CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the integer reply in Results, alongside Error and
                ' Cancelled.
                RaiseEvent sf90_create_pallet_flag_record_16_1_124Completed(Me, New sf90_create_pallet_flag_record_16_1_124CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes company_id without company_key, plus three integers, and returns the service's
        ''' Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/update_next_package_by_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update_next_package_by_card_no(ByVal company_id As String, ByVal iNext_card_no As Integer, ByVal iRecord_no As Integer, ByVal next_card_no_ordinal As Integer) As Boolean
            ' The three Integers share one type, so swapping two at a call site compiles and sends
            ' without error while targeting different values; keep the order iNext_card_no,
            ' iRecord_no, next_card_no_ordinal.
            Dim results() As Object = Me.Invoke("update_next_package_by_card_no", New Object() {company_id, iNext_card_no, iRecord_no, next_card_no_ordinal})
            ' With Option Strict Off a Nothing reply would convert to False, the same as a real
            ' negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The same four values, in the same order, as the blocking form.
        ''' </summary>
        Public Function Beginupdate_next_package_by_card_no(ByVal company_id As String, ByVal iNext_card_no As Integer, ByVal iRecord_no As Integer, ByVal next_card_no_ordinal As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("update_next_package_by_card_no", New Object() {company_id, iNext_card_no, iRecord_no, next_card_no_ordinal}, callback, asyncState)
        End Function
        
        Public Function Endupdate_next_package_by_card_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault is rethrown by EndInvoke, so reaching this conversion means the call
            ' succeeded.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub update_next_package_by_card_noAsync(ByVal company_id As String, ByVal iNext_card_no As Integer, ByVal iRecord_no As Integer, ByVal next_card_no_ordinal As Integer)
            Me.update_next_package_by_card_noAsync(company_id, iNext_card_no, iRecord_no, next_card_no_ordinal, Nothing)
        End Sub
        
        Public Overloads Sub update_next_package_by_card_noAsync(ByVal company_id As String, ByVal iNext_card_no As Integer, ByVal iRecord_no As Integer, ByVal next_card_no_ordinal As Integer, ByVal userState As Object)
            ' This operation's delegate is created once and then reused by later calls.
            If (Me.update_next_package_by_card_noOperationCompleted Is Nothing) Then
                Me.update_next_package_by_card_noOperationCompleted = AddressOf Me.Onupdate_next_package_by_card_noOperationCompleted
            End If
            ' userState is returned in the completion args, so a caller can match each Completed
            ' event to its request.
            Me.InvokeAsync("update_next_package_by_card_no", New Object() {company_id, iNext_card_no, iRecord_no, next_card_no_ordinal}, Me.update_next_package_by_card_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onupdate_next_package_by_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.update_next_package_by_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply stays in Results, which subscribers read through the typed
                ' args.
                RaiseEvent update_next_package_by_card_noCompleted(Me, New update_next_package_by_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five parameters and types as the _16_1_124 form but a distinct SOAP action, so the
        ''' caller picks which one runs and both stay callable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/sf90_create_pallet_flag_record_21_5_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sf90_create_pallet_flag_record_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer) As Integer
            ' Same five-value order as the _16_1_124 form.
            Dim results() As Object = Me.Invoke("sf90_create_pallet_flag_record_21_5_0", New Object() {company_id, company_key, strCommand, bolDbg, record_link})
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginsf90_create_pallet_flag_record_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("sf90_create_pallet_flag_record_21_5_0", New Object() {company_id, company_key, strCommand, bolDbg, record_link}, callback, asyncState)
        End Function
        
        Public Function Endsf90_create_pallet_flag_record_21_5_0(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Integer conversion as in the other pallet-flag forms, so an empty reply gives 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub sf90_create_pallet_flag_record_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer)
            Me.sf90_create_pallet_flag_record_21_5_0Async(company_id, company_key, strCommand, bolDbg, record_link, Nothing)
        End Sub
        
        Public Overloads Sub sf90_create_pallet_flag_record_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strCommand As String, ByVal bolDbg As Boolean, ByVal record_link As Integer, ByVal userState As Object)
            ' This operation's own delegate, so its completions stay apart from those of the
            ' similar _16_1_124 call.
            If (Me.sf90_create_pallet_flag_record_21_5_0OperationCompleted Is Nothing) Then
                Me.sf90_create_pallet_flag_record_21_5_0OperationCompleted = AddressOf Me.Onsf90_create_pallet_flag_record_21_5_0OperationCompleted
            End If
            ' Completion goes only to sf90_create_pallet_flag_record_21_5_0Completed.
            Me.InvokeAsync("sf90_create_pallet_flag_record_21_5_0", New Object() {company_id, company_key, strCommand, bolDbg, record_link}, Me.sf90_create_pallet_flag_record_21_5_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onsf90_create_pallet_flag_record_21_5_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.sf90_create_pallet_flag_record_21_5_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer reply travels in Results alongside Error and Cancelled.
                RaiseEvent sf90_create_pallet_flag_record_21_5_0Completed(Me, New sf90_create_pallet_flag_record_21_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends record_no as an Integer in third place and part_no as a String in fourth, after
        ''' company_id and company_key, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/update_SF90_customer_pallet_height_at_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update_SF90_customer_pallet_height_at_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String) As Boolean
            ' Because record_no and part_no have different types, the array order here must follow
            ' the parameter list for the request to be built as declared.
            Dim results() As Object = Me.Invoke("update_SF90_customer_pallet_height_at_record_no", New Object() {company_id, company_key, record_no, part_no})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginupdate_SF90_customer_pallet_height_at_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("update_SF90_customer_pallet_height_at_record_no", New Object() {company_id, company_key, record_no, part_no}, callback, asyncState)
        End Function
        
        Public Function Endupdate_SF90_customer_pallet_height_at_record_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing reply would become False, just as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub update_SF90_customer_pallet_height_at_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String)
            Me.update_SF90_customer_pallet_height_at_record_noAsync(company_id, company_key, record_no, part_no, Nothing)
        End Sub
        
        Public Overloads Sub update_SF90_customer_pallet_height_at_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal part_no As String, ByVal userState As Object)
            ' Lazily created delegate, shared by every later asynchronous call of this operation
            ' on the instance.
            If (Me.update_SF90_customer_pallet_height_at_record_noOperationCompleted Is Nothing) Then
                Me.update_SF90_customer_pallet_height_at_record_noOperationCompleted = AddressOf Me.Onupdate_SF90_customer_pallet_height_at_record_noOperationCompleted
            End If
            ' The four values keep the same order as in the blocking and Begin forms.
            Me.InvokeAsync("update_SF90_customer_pallet_height_at_record_no", New Object() {company_id, company_key, record_no, part_no}, Me.update_SF90_customer_pallet_height_at_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onupdate_SF90_customer_pallet_height_at_record_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.update_SF90_customer_pallet_height_at_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply reaches subscribers through Results in the typed args.
                RaiseEvent update_SF90_customer_pallet_height_at_record_noCompleted(Me, New update_SF90_customer_pallet_height_at_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends machine_id before part_no. Both are Strings, so swapping them at a call site
        ''' compiles and sends the two values exchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_order_running", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_order_running(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String) As Boolean
            ' The array keeps machine_id ahead of part_no, matching the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_is_order_running", New Object() {company_id, company_key, machine_id, part_no})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_is_order_running(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_is_order_running", New Object() {company_id, company_key, machine_id, part_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_is_order_running(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrown errors surface from EndInvoke, before this Boolean conversion.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_is_order_runningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String)
            Me.fensavo_is_order_runningAsync(company_id, company_key, machine_id, part_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_is_order_runningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal userState As Object)
            ' Delegate created on first use and reused afterwards.
            If (Me.fensavo_is_order_runningOperationCompleted Is Nothing) Then
                Me.fensavo_is_order_runningOperationCompleted = AddressOf Me.Onfensavo_is_order_runningOperationCompleted
            End If
            ' The same four values as the blocking call, plus userState, which is used only for
            ' correlation and cancellation.
            Me.InvokeAsync("fensavo_is_order_running", New Object() {company_id, company_key, machine_id, part_no}, Me.fensavo_is_order_runningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_is_order_runningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_is_order_runningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean through the typed args and should check Error
                ' first.
                RaiseEvent fensavo_is_order_runningCompleted(Me, New fensavo_is_order_runningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds op_number to the machine_id and part_no pair and returns a Double. Here machine_id
        ''' comes before part_no, the reverse of fensavo_get_order_good_qty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_run_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_run_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer) As Double
            ' Five values in parameter order; op_number is boxed as an Integer.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_run_time", New Object() {company_id, company_key, machine_id, part_no, op_number})
            ' With Option Strict Off a Nothing reply would convert to 0.0.
            Return CType(results(0),Double)
        End Function
        
        Public Function Beginfensavo_get_machine_run_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_run_time", New Object() {company_id, company_key, machine_id, part_no, op_number}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_run_time(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Double conversion as the blocking form, reached only after EndInvoke succeeds.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub fensavo_get_machine_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_get_machine_run_timeAsync(company_id, company_key, machine_id, part_no, op_number, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_run_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            ' This operation's own delegate, built once.
            If (Me.fensavo_get_machine_run_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_run_timeOperationCompleted = AddressOf Me.Onfensavo_get_machine_run_timeOperationCompleted
            End If
            ' Completion goes to fensavo_get_machine_run_timeCompleted only.
            Me.InvokeAsync("fensavo_get_machine_run_time", New Object() {company_id, company_key, machine_id, part_no, op_number}, Me.fensavo_get_machine_run_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_run_timeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_run_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Double reply is carried in Results.
                RaiseEvent fensavo_get_machine_run_timeCompleted(Me, New fensavo_get_machine_run_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter types as fensavo_get_machine_run_time but with part_no before machine_id.
        ''' Both are Strings, so copying a call between the two without swapping these arguments
        ''' compiles yet sends each value in the other's place.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_good_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer) As Double
            ' The array follows this method's own order, part_no then machine_id, which matches
            ' the wrapped request the attribute describes.
            Dim results() As Object = Me.Invoke("fensavo_get_order_good_qty", New Object() {company_id, company_key, part_no, machine_id, op_number})
            ' A Nothing reply would convert to 0.0, so an empty reply looks like a zero quantity.
            Return CType(results(0),Double)
        End Function
        
        Public Function Beginfensavo_get_order_good_qty(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the part_no-before-machine_id order of the blocking call.
            Return Me.BeginInvoke("fensavo_get_order_good_qty", New Object() {company_id, company_key, part_no, machine_id, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once for each Beginfensavo_get_order_good_qty. Errors from the call are raised
        ''' here.
        ''' </summary>
        Public Function Endfensavo_get_order_good_qty(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) holds the Double reply once EndInvoke returns, and the conversion matches
            ' the blocking method's.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the overload that takes userState, which starts
        ''' the call.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_good_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal machine_id As String, ByVal op_number As Integer)
            Me.fensavo_get_order_good_qtyAsync(company_id, company_key, part_no, machine_id, op_number, Nothing)
        End Sub
        
    End Class
    
End Namespace
