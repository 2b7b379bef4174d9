' Exposes a set of remote SOAP operations as client methods on a SoapHttpClientProtocol subclass:
' collector machine settings, a pallet flag history view, a prepare-status check, pallet reporting
' counts, agv monitor reportings and a two-order planning bundle. Each operation has a blocking
' method that calls Invoke and casts the first result, a Begin/End pair built on BeginInvoke and
' EndInvoke, and event-based Async overloads that call InvokeAsync and later raise a Completed
' event through a private relay method. All three shapes find the SOAP metadata through the
' blocking method's name string, so that method, its attribute and the strings must stay in step.
' Each operation's completion delegate is created on its first Async call and kept in a field for
' later calls.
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
        ''' The attribute fixes the SOAP action, the request and response namespaces, literal use
        ''' and wrapped style. The request body is therefore one element named after the operation,
        ''' with one child element per parameter in parameter order. The server matches on these
        ''' values, so editing them breaks the call even though the code still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_upload_collector_machine_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_upload_collector_machine_settings(ByVal company_id As String, ByVal company_key As String, ByVal collector_machines As System.Data.DataSet) As System.Data.DataSet
            ' Invoke looks up this method by the exact string and maps the array onto its
            ' parameters by position, so the array must keep signature order: company_id at index
            ' 0, company_key at 1, the DataSet at 2. The call blocks until the reply arrives and
            ' throws on a SOAP fault or transport error instead of returning.
            Dim results() As Object = Me.Invoke("fensavo_upload_collector_machine_settings", New Object() {company_id, company_key, collector_machines})
            ' results(0) holds the deserialized return value. Casting to DataSet leaves a missing
            ' value as Nothing, so callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking and returns at once. The callback runs when the
        ''' reply is in, on a thread the framework chooses rather than the caller's, and asyncState
        ''' comes back on the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_upload_collector_machine_settings(ByVal company_id As String, ByVal company_key As String, ByVal collector_machines As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_upload_collector_machine_settings", New Object() {company_id, company_key, collector_machines}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the call is still running and rethrows any fault from the request.
        ''' Errors from the Begin call therefore surface here, not in the callback, and each Begin
        ''' call needs a matching End call.
        ''' </summary>
        Public Function Endfensavo_upload_collector_machine_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Use the other overload when several calls may run at once
        ''' and must be told apart in the Completed handler, or cancelled one at a time with
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_upload_collector_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal collector_machines As System.Data.DataSet)
            Me.fensavo_upload_collector_machine_settingsAsync(company_id, company_key, collector_machines, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_upload_collector_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal collector_machines As System.Data.DataSet, ByVal userState As Object)
            ' The relay delegate is built on the first Async call and reused afterwards. Without
            ' this check the InvokeAsync call below would receive Nothing as its completion
            ' callback.
            If (Me.fensavo_upload_collector_machine_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_upload_collector_machine_settingsOperationCompleted = AddressOf Me.Onfensavo_upload_collector_machine_settingsOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context and returns at once. When
            ' it is called from a UI thread, the relay and the Completed event later run back on
            ' that thread.
            Me.InvokeAsync("fensavo_upload_collector_machine_settings", New Object() {company_id, company_key, collector_machines}, Me.fensavo_upload_collector_machine_settingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relay handed to InvokeAsync. It receives the framework's InvokeCompletedEventArgs typed
        ''' as Object and repackages it into this operation's own event args.
        ''' </summary>
        Private Sub Onfensavo_upload_collector_machine_settingsOperationCompleted(ByVal arg As Object)
            ' The hidden event field VB creates for the Completed event is Nothing while no
            ' handler is attached. With no subscribers the result is dropped and no args object is
            ' built.
            If (Not (Me.fensavo_upload_collector_machine_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed call
                ' arrives here with Error set rather than throwing, so handlers must check Error
                ' and Cancelled before they touch the result.
                RaiseEvent fensavo_upload_collector_machine_settingsCompleted(Me, New fensavo_upload_collector_machine_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding pattern as the upload operation, but only the two company values are sent,
        ''' so the wrapped request has two child elements and no payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_collector_get_machine_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_collector_get_machine_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A two-element array: company_id at index 0 and company_key at 1. Any exception from
            ' Invoke passes straight to the caller, because nothing here catches it.
            Dim results() As Object = Me.Invoke("fensavo_collector_get_machine_settings", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the settings read. Its argument array must match the blocking
        ''' method's array exactly, because BeginInvoke serializes against that method's signature.
        ''' </summary>
        Public Function Beginfensavo_collector_get_machine_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_collector_get_machine_settings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet the server sent, or rethrows the stored fault. Calling this twice
        ''' with the same IAsyncResult is not part of the pattern.
        ''' </summary>
        Public Function Endfensavo_collector_get_machine_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_collector_get_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_collector_get_machine_settingsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged on the Completed event args, which is how
        ''' a handler matches a reply to its request.
        ''' </summary>
        Public Overloads Sub fensavo_collector_get_machine_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_collector_get_machine_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_collector_get_machine_settingsOperationCompleted = AddressOf Me.Onfensavo_collector_get_machine_settingsOperationCompleted
            End If
            ' Reuses the delegate cached by the check above, so only the first call on an instance
            ' pays for creating it.
            Me.InvokeAsync("fensavo_collector_get_machine_settings", New Object() {company_id, company_key}, Me.fensavo_collector_get_machine_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_collector_get_machine_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_collector_get_machine_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result stays boxed inside invokeArgs.Results; the typed event args are what
                ' later expose it as a DataSet.
                RaiseEvent fensavo_collector_get_machine_settingsCompleted(Me, New fensavo_collector_get_machine_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' record_no is an Integer, so it is serialized as a numeric element. The XML serializer
        ''' cannot send Nothing for it, because a value-type parameter always carries a value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_nice_label_pallet_flag_history_view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_nice_label_pallet_flag_history_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is boxed into the array. For example, a record_no of 42 gives the array
            ' {company_id, company_key, 42}, and the server receives 42 as the third wrapped
            ' element.
            Dim results() As Object = Me.Invoke("fensavo_get_nice_label_pallet_flag_history_view", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same three values as the blocking call, followed by the callback and asyncState, which
        ''' stay on the client and are never sent to the server.
        ''' </summary>
        Public Function Beginfensavo_get_nice_label_pallet_flag_history_view(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_nice_label_pallet_flag_history_view", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the view query finishes if it has not already, then returns the DataSet
        ''' from results(0).
        ''' </summary>
        Public Function Endfensavo_get_nice_label_pallet_flag_history_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that supplies Nothing as userState and forwards record_no unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_get_nice_label_pallet_flag_history_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_nice_label_pallet_flag_history_viewAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_nice_label_pallet_flag_history_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_nice_label_pallet_flag_history_viewOperationCompleted Is Nothing) Then
                Me.fensavo_get_nice_label_pallet_flag_history_viewOperationCompleted = AddressOf Me.Onfensavo_get_nice_label_pallet_flag_history_viewOperationCompleted
            End If
            ' The operation name string passed here must match the blocking method name character
            ' for character, or the framework cannot find the SOAP metadata.
            Me.InvokeAsync("fensavo_get_nice_label_pallet_flag_history_view", New Object() {company_id, company_key, record_no}, Me.fensavo_get_nice_label_pallet_flag_history_viewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_nice_label_pallet_flag_history_viewOperationCompleted(ByVal arg As Object)
            ' Same no-subscriber guard as the other relays; attaching a handler after the call has
            ' completed does not replay the result.
            If (Not (Me.fensavo_get_nice_label_pallet_flag_history_viewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_nice_label_pallet_flag_history_viewCompleted(Me, New fensavo_get_nice_label_pallet_flag_history_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only reply is a single Boolean, so the response body carries one value element and
        ''' nothing else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_prepare_status_beyond_planned", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_prepare_status_beyond_planned(ByVal company_id As String, ByVal company_key As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_check_prepare_status_beyond_planned", New Object() {company_id, company_key})
            ' CType unboxes the reply to Boolean under Option Strict Off. Under VB conversion
            ' rules a Nothing would convert to False, so this line never returns Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Only the two company values are sent, followed by the client-side callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_check_prepare_status_beyond_planned(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_prepare_status_beyond_planned", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke yields the same one-element result array as Invoke, so results(0) is again the
        ''' Boolean flag.
        ''' </summary>
        Public Function Endfensavo_check_prepare_status_beyond_planned(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so Completed handlers cannot use state to tell two
        ''' overlapping checks apart.
        ''' </summary>
        Public Overloads Sub fensavo_check_prepare_status_beyond_plannedAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_check_prepare_status_beyond_plannedAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_prepare_status_beyond_plannedAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_check_prepare_status_beyond_plannedOperationCompleted Is Nothing) Then
                Me.fensavo_check_prepare_status_beyond_plannedOperationCompleted = AddressOf Me.Onfensavo_check_prepare_status_beyond_plannedOperationCompleted
            End If
            ' Starts the check and returns at once. The Boolean only becomes available through the
            ' Completed event args.
            Me.InvokeAsync("fensavo_check_prepare_status_beyond_planned", New Object() {company_id, company_key}, Me.fensavo_check_prepare_status_beyond_plannedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_prepare_status_beyond_plannedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_prepare_status_beyond_plannedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error or Cancelled may be set here, in which case the Boolean in Results carries
                ' no meaning.
                RaiseEvent fensavo_check_prepare_status_beyond_plannedCompleted(Me, New fensavo_check_prepare_status_beyond_plannedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters, all strings. A numeric pallet number must be turned into text by the
        ''' caller, and no check is made on its format here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_number_of_reportings_on_pallet", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_number_of_reportings_on_pallet(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_no As String) As System.Data.DataSet
            ' machine_id goes at index 2 and pallet_no at index 3. Swapping them still compiles
            ' because both are strings, but each value would then be sent in the other's element.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_reportings_on_pallet", New Object() {company_id, company_key, machine_id, pallet_no})
            ' The count comes back inside a DataSet, not as a scalar, so callers read it from the
            ' returned tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_number_of_reportings_on_pallet(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four strings keep the same order as in the blocking call, followed by the
            ' client-side callback and asyncState.
            Return Me.BeginInvoke("fensavo_get_number_of_reportings_on_pallet", New Object() {company_id, company_key, machine_id, pallet_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_number_of_reportings_on_pallet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the Begin call, since the callback itself only signals that
            ' the reply arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all four strings and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_number_of_reportings_on_palletAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_no As String)
            Me.fensavo_get_number_of_reportings_on_palletAsync(company_id, company_key, machine_id, pallet_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_number_of_reportings_on_palletAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal pallet_no As String, ByVal userState As Object)
            If (Me.fensavo_get_number_of_reportings_on_palletOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_reportings_on_palletOperationCompleted = AddressOf Me.Onfensavo_get_number_of_reportings_on_palletOperationCompleted
            End If
            ' The array has the same four elements, in the same order, as the blocking and Begin
            ' forms.
            Me.InvokeAsync("fensavo_get_number_of_reportings_on_pallet", New Object() {company_id, company_key, machine_id, pallet_no}, Me.fensavo_get_number_of_reportings_on_palletOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_number_of_reportings_on_palletOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_number_of_reportings_on_palletCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework results into this operation's own args type so handlers
                ' receive it through the typed Completed event.
                RaiseEvent fensavo_get_number_of_reportings_on_palletCompleted(Me, New fensavo_get_number_of_reportings_on_palletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eleven parameters. trans_time is sent as a plain string, so its format is whatever the
        ''' caller supplies; quantities are Doubles, durations are whole seconds, and the reply is
        ''' one Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_monitor_agv_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_monitor_agv_reporting(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean) As Integer
            ' The array has 11 elements, at indices 0 to 10, in signature order. For example,
            ' run_time_seconds 90, stop_time_seconds 30, good_qty 12.5 and scrap_qty 0 travel as
            ' 90, 30, 12.5 and 0 in their own elements.
            Dim results() As Object = Me.Invoke("fensavo_create_monitor_agv_reporting", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining})
            ' CType converts the boxed reply to Integer; under VB conversion rules a Nothing would
            ' become 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The eleven data values are followed by the callback and asyncState, and the array order
        ''' must match the blocking call's.
        ''' </summary>
        Public Function Beginfensavo_create_monitor_agv_reporting(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_monitor_agv_reporting", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from the completed request, or rethrows its fault.
        ''' </summary>
        Public Function Endfensavo_create_monitor_agv_reporting(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven values unchanged and appends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_monitor_agv_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean)
            Me.fensavo_create_monitor_agv_reportingAsync(company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same eleven values plus userState. setup_time and cancel_remaining are
        ''' adjacent Booleans, so passing them in the wrong order compiles but changes their meaning
        ''' on the server.
        ''' </summary>
        Public Overloads Sub fensavo_create_monitor_agv_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal userState As Object)
            If (Me.fensavo_create_monitor_agv_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_create_monitor_agv_reportingOperationCompleted = AddressOf Me.Onfensavo_create_monitor_agv_reportingOperationCompleted
            End If
            ' The eleven-element array here must match the ones in the blocking and Begin forms
            ' element for element.
            Me.InvokeAsync("fensavo_create_monitor_agv_reporting", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining}, Me.fensavo_create_monitor_agv_reportingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_monitor_agv_reportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_monitor_agv_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply stays boxed in Results until the typed args expose it.
                RaiseEvent fensavo_create_monitor_agv_reportingCompleted(Me, New fensavo_create_monitor_agv_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the previous reporting operation with machine_id added as a twelfth parameter;
        ''' the SOAP action and element name carry the _24_6_0 suffix exactly as written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_monitor_agv_reporting_24_6_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_monitor_agv_reporting_24_6_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal machine_id As String) As Integer
            ' The array grows to 12 elements, with machine_id last at index 11. The first eleven
            ' keep the same positions as in the operation without machine_id.
            Dim results() As Object = Me.Invoke("fensavo_create_monitor_agv_reporting_24_6_0", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining, machine_id})
            ' Integer reply, unboxed the same way as in the eleven-parameter form.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Twelve data values, then the callback and asyncState; machine_id must stay last among
        ''' the data values.
        ''' </summary>
        Public Function Beginfensavo_create_monitor_agv_reporting_24_6_0(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_monitor_agv_reporting_24_6_0", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke must receive the IAsyncResult from the matching Begin call of this same
        ''' operation, because the results are read through that call's metadata.
        ''' </summary>
        Public Function Endfensavo_create_monitor_agv_reporting_24_6_0(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_create_monitor_agv_reporting_24_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal machine_id As String)
            Me.fensavo_create_monitor_agv_reporting_24_6_0Async(company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_monitor_agv_reporting_24_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal trans_time As String, ByVal run_time_seconds As Integer, ByVal stop_time_seconds As Integer, ByVal good_qty As Double, ByVal scrap_qty As Double, ByVal scrap_reason As String, ByVal setup_time As Boolean, ByVal cancel_remaining As Boolean, ByVal machine_id As String, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the eleven-parameter form,
            ' so the two Completed events never mix.
            If (Me.fensavo_create_monitor_agv_reporting_24_6_0OperationCompleted Is Nothing) Then
                Me.fensavo_create_monitor_agv_reporting_24_6_0OperationCompleted = AddressOf Me.Onfensavo_create_monitor_agv_reporting_24_6_0OperationCompleted
            End If
            ' The operation name string includes the suffix; dropping it would target the
            ' eleven-parameter operation's metadata instead.
            Me.InvokeAsync("fensavo_create_monitor_agv_reporting_24_6_0", New Object() {company_id, company_key, card_no, trans_time, run_time_seconds, stop_time_seconds, good_qty, scrap_qty, scrap_reason, setup_time, cancel_remaining, machine_id}, Me.fensavo_create_monitor_agv_reporting_24_6_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_monitor_agv_reporting_24_6_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_monitor_agv_reporting_24_6_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises this operation's own Completed event, separate from the eleven-parameter
                ' form's event.
                RaiseEvent fensavo_create_monitor_agv_reporting_24_6_0Completed(Me, New fensavo_create_monitor_agv_reporting_24_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A read of the agv monitor reportings that takes only the two company values and returns
        ''' a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_agv_monitor_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_agv_monitor_reportings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array; the reply holds whatever rows the server returns in a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_agv_monitor_reportings", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the company values are the only data sent.
        ''' </summary>
        Public Function Beginfensavo_get_agv_monitor_reportings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_agv_monitor_reportings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed, then returns the DataSet or rethrows the fault.
        ''' </summary>
        Public Function Endfensavo_get_agv_monitor_reportings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_agv_monitor_reportingsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_agv_monitor_reportingsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_agv_monitor_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_agv_monitor_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_agv_monitor_reportingsOperationCompleted = AddressOf Me.Onfensavo_get_agv_monitor_reportingsOperationCompleted
            End If
            ' Returns at once; the DataSet is delivered through the Completed event on the
            ' captured context.
            Me.InvokeAsync("fensavo_get_agv_monitor_reportings", New Object() {company_id, company_key}, Me.fensavo_get_agv_monitor_reportingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_agv_monitor_reportingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_agv_monitor_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through, as the other relays do.
                RaiseEvent fensavo_get_agv_monitor_reportingsCompleted(Me, New fensavo_get_agv_monitor_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' id is an Integer that picks the reporting to retry; the outcome comes back as a DataSet
        ''' rather than a flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_retry_agv_monitor_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_retry_agv_monitor_reporting(ByVal company_id As String, ByVal company_key As String, ByVal id As Integer) As System.Data.DataSet
            ' A three-element array: the two company values and then id at index 2. For example,
            ' an id of 7 is sent as 7 in the third wrapped element.
            Dim results() As Object = Me.Invoke("fensavo_retry_agv_monitor_reporting", New Object() {company_id, company_key, id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same three values as the blocking call, followed by the client-side callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_retry_agv_monitor_reporting(ByVal company_id As String, ByVal company_key As String, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_retry_agv_monitor_reporting", New Object() {company_id, company_key, id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the retry, or rethrows the fault it raised.
        ''' </summary>
        Public Function Endfensavo_retry_agv_monitor_reporting(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards id unchanged and passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_retry_agv_monitor_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal id As Integer)
            Me.fensavo_retry_agv_monitor_reportingAsync(company_id, company_key, id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_retry_agv_monitor_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal id As Integer, ByVal userState As Object)
            If (Me.fensavo_retry_agv_monitor_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_retry_agv_monitor_reportingOperationCompleted = AddressOf Me.Onfensavo_retry_agv_monitor_reportingOperationCompleted
            End If
            ' Reuses the delegate cached by the check above and starts the retry without waiting.
            Me.InvokeAsync("fensavo_retry_agv_monitor_reporting", New Object() {company_id, company_key, id}, Me.fensavo_retry_agv_monitor_reportingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_retry_agv_monitor_reportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_retry_agv_monitor_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that starts another retry should do so only after checking Error,
                ' because a failed call still raises this event.
                RaiseEvent fensavo_retry_agv_monitor_reportingCompleted(Me, New fensavo_retry_agv_monitor_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two source lines with &amp; _, but it joins into one
        ''' action whose last segment equals the method name in the Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_detail_planning_bundle_with_two_or"& _ 
            "ders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning_bundle_with_two_orders(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String) As Boolean
            ' Six elements in signature order: the two company values, record_no1, record_no2, the
            ' flag and the date text. custom_delivery_date is sent even when
            ' use_custom_delivery_date is False.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning_bundle_with_two_orders", New Object() {company_id, company_key, record_no1, record_no2, use_custom_delivery_date, custom_delivery_date})
            ' Boolean reply, unboxed with CType; under VB conversion rules a Nothing would become
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same six values, followed by the client-side callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_create_detail_planning_bundle_with_two_orders(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_detail_planning_bundle_with_two_orders", New Object() {company_id, company_key, record_no1, record_no2, use_custom_delivery_date, custom_delivery_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the completed request, or rethrows its fault.
        ''' </summary>
        Public Function Endfensavo_create_detail_planning_bundle_with_two_orders(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_detail_planning_bundle_with_two_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String)
            ' Forwards the six values and appends Nothing as userState for the overload that
            ' starts the call.
            Me.fensavo_create_detail_planning_bundle_with_two_ordersAsync(company_id, company_key, record_no1, record_no2, use_custom_delivery_date, custom_delivery_date, Nothing)
        End Sub
        
    End Class
    
End Namespace
