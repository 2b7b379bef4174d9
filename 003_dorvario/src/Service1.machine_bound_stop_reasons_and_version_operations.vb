' Partial SOAP client proxy that sends stop-reason, stop-note, colour and version-management
' requests to a web service and turns each reply into a String, Boolean or DataSet. Most
' operations come in three calling styles: a blocking method built on Invoke, a Begin/End pair
' built on BeginInvoke and EndInvoke, and ...Async overloads built on InvokeAsync. Every style
' packs the arguments into an Object array in declaration order and reads the return value from
' element 0 of the result array. The event-based style shares per-operation state across calls: a
' callback delegate cached in a field on first use, and the backing field of a public Completed
' event that the private callback raises with typed event args.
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
        ''' Starts the request without blocking and returns at once. InvokeAsync captures the
        ''' caller's synchronization context, so in a forms or WPF app the Completed event later
        ''' runs on the thread that made this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_stop_reason_list_selected_itemsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call and then cached. Later
            ' calls, including overlapping ones, reuse the same delegate, so the userState value
            ' is the only thing that tells their completions apart.
            If (Me.fensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted = AddressOf Me.Onfensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted
            End If
            ' The positional array must follow the parameter order of the method that carries the
            ' SOAP attribute for this operation name. Here company_id, company_key and machine_id
            ' become the first, second and third wrapped elements.
            Me.InvokeAsync("fensavo_get_machine_stop_reason_list_selected_items", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, succeeds, fails or is cancelled.
        ''' For calls started through InvokeAsync, arg is an InvokeCompletedEventArgs, so the cast
        ''' below holds.
        ''' </summary>
        Private Sub Onfensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted(ByVal arg As Object)
            ' This tests the hidden backing field that VB generates for the event. With no
            ' subscriber attached, the result is dropped and no event-args object is built.
            If (Not (Me.fensavo_get_machine_stop_reason_list_selected_itemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, so a subscriber
                ' must check Error and Cancelled before it trusts Results.
                RaiseEvent fensavo_get_machine_stop_reason_list_selected_itemsCompleted(Me, New fensavo_get_machine_stop_reason_list_selected_itemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking save of a machine's stop reasons. The attribute selects literal, wrapped
        ''' encoding: the request element is named after the operation and each child element after
        ''' a parameter. Renaming a parameter such as arlStop_reasons therefore changes the XML the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_machine_stop_reasons", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_machine_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal arlStop_reasons() As Object) As String
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault or transport
            ' failure comes back as an exception here, not as a return value.
            Dim results() As Object = Me.Invoke("fensavo_save_machine_stop_reasons", New Object() {company_id, company_key, machine_id, arlStop_reasons})
            ' Element 0 of the result array is the operation's return value. CType on a Nothing
            ' element yields Nothing for a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pattern. It takes the same arguments as the blocking
        ''' call, plus a callback and a state object that are handed straight to BeginInvoke and
        ''' returned through the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_save_machine_stop_reasons(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal arlStop_reasons() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_machine_stop_reasons", New Object() {company_id, company_key, machine_id, arlStop_reasons}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke waits if
        ''' the request is still running and rethrows any failure at this point.
        ''' </summary>
        Public Function Endfensavo_save_machine_stop_reasons(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of calls made through
        ''' it cannot be told apart from one another by their state.
        ''' </summary>
        Public Overloads Sub fensavo_save_machine_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal arlStop_reasons() As Object)
            Me.fensavo_save_machine_stop_reasonsAsync(company_id, company_key, machine_id, arlStop_reasons, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save. The result reaches subscribers of the Completed event, not the caller.
        ''' </summary>
        Public Overloads Sub fensavo_save_machine_stop_reasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal arlStop_reasons() As Object, ByVal userState As Object)
            ' Caches the callback once, the same way as the selected-items operation above.
            If (Me.fensavo_save_machine_stop_reasonsOperationCompleted Is Nothing) Then
                Me.fensavo_save_machine_stop_reasonsOperationCompleted = AddressOf Me.Onfensavo_save_machine_stop_reasonsOperationCompleted
            End If
            ' The stop-reason array travels as a single fourth element; it is not spread out.
            ' Three reasons still give a four-element argument array, and the serializer writes
            ' each item according to its runtime type.
            Me.InvokeAsync("fensavo_save_machine_stop_reasons", New Object() {company_id, company_key, machine_id, arlStop_reasons}, Me.fensavo_save_machine_stop_reasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion into the typed Completed event for the save
        ''' operation.
        ''' </summary>
        Private Sub Onfensavo_save_machine_stop_reasonsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_machine_stop_reasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the reply's values, and element 0 is the String returned by the
                ' service.
                RaiseEvent fensavo_save_machine_stop_reasonsCompleted(Me, New fensavo_save_machine_stop_reasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of the stop reasons bound to one machine. The reply is a DataSet that the
        ''' serializer rebuilds from the schema and rows the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_bound_stop_reason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_bound_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three arguments, in declaration order.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id})
            ' If element 0 is Nothing, the cast returns Nothing, so callers should check for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the machine-bound list. Pair it with the End method below.
        ''' </summary>
        Public Function Beginfensavo_get_machine_bound_stop_reason_list(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unwraps the DataSet from the matching Begin call, rethrowing any failure.
        ''' </summary>
        Public Function Endfensavo_get_machine_bound_stop_reason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_bound_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_machine_bound_stop_reason_listAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based fetch of the machine-bound list.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_bound_stop_reason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' First use creates and stores the callback; every later call reuses it.
            If (Me.fensavo_get_machine_bound_stop_reason_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_bound_stop_reason_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_bound_stop_reason_listOperationCompleted
            End If
            ' The operation name here must be the same string as in the blocking method, so that
            ' InvokeAsync finds the same SOAP method description.
            Me.InvokeAsync("fensavo_get_machine_bound_stop_reason_list", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_machine_bound_stop_reason_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event only when something is subscribed.
        ''' </summary>
        Private Sub Onfensavo_get_machine_bound_stop_reason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_bound_stop_reason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw results; the DataSet sits at element 0.
                RaiseEvent fensavo_get_machine_bound_stop_reason_listCompleted(Me, New fensavo_get_machine_bound_stop_reason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action literal continues on the next line through &amp; _, and the joined text ends
        ''' in the same operation name as the Invoke string below. Both must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_bound_stop_reason_list_from" & _ 
            "_category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_bound_stop_reason_list_from_category(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strGroup_id As String) As System.Data.DataSet
            ' strGroup_id is the fourth element and is sent under the element name strGroup_id,
            ' because wrapped style names elements after parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_bound_stop_reason_list_from_category", New Object() {company_id, company_key, machine_id, strGroup_id})
            ' Same DataSet unwrapping as the unfiltered list; a Nothing element stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the category-filtered list. It has four request arguments before callback
        ''' and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_machine_bound_stop_reason_list_from_category(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strGroup_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_bound_stop_reason_list_from_category", New Object() {company_id, company_key, machine_id, strGroup_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the filtered list arrives, or rethrows the failure from the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_machine_bound_stop_reason_list_from_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_from_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strGroup_id As String)
            Me.fensavo_get_machine_bound_stop_reason_list_from_categoryAsync(company_id, company_key, machine_id, strGroup_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based category-filtered fetch, completed through its own cached callback.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_from_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strGroup_id As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so this cache is separate from the
            ' unfiltered list's cache.
            If (Me.fensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted = AddressOf Me.Onfensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted
            End If
            ' Same four-element order as the blocking and Begin forms: company_id, company_key,
            ' machine_id, strGroup_id.
            Me.InvokeAsync("fensavo_get_machine_bound_stop_reason_list_from_category", New Object() {company_id, company_key, machine_id, strGroup_id}, Me.fensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed event args for the filtered list when the event has a subscriber.
        ''' </summary>
        Private Sub Onfensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through as received.
                RaiseEvent fensavo_get_machine_bound_stop_reason_list_from_categoryCompleted(Me, New fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking update of the note on a machine's current stop. This is the only operation
        ''' shown with an Integer parameter; it is sent as an XML integer, while the other five
        ''' arguments are sent as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_ongoing_stop_note_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_ongoing_stop_note_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intCurrent_stop_number As Integer, ByVal strText As String, ByVal stop_reason As String) As Boolean
            ' For machine "M1", stop 12, note text and reason, the array is {company_id,
            ' company_key, "M1", 12, text, reason}, six elements with the Integer boxed as Object.
            Dim results() As Object = Me.Invoke("fensavo_update_ongoing_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, intCurrent_stop_number, strText, stop_reason})
            ' If element 0 were Nothing, CType to Boolean would give False, so a False result does
            ' not by itself show that the service replied with False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the note update. It carries six request arguments before callback and
        ''' asyncState.
        ''' </summary>
        Public Function Beginfensavo_update_ongoing_stop_note_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intCurrent_stop_number As Integer, ByVal strText As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_ongoing_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, intCurrent_stop_number, strText, stop_reason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply of the matching Begin call, or rethrows its failure.
        ''' </summary>
        Public Function Endfensavo_update_ongoing_stop_note_3_0_N(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_ongoing_stop_note_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intCurrent_stop_number As Integer, ByVal strText As String, ByVal stop_reason As String)
            Me.fensavo_update_ongoing_stop_note_3_0_NAsync(company_id, company_key, machine_id, intCurrent_stop_number, strText, stop_reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based note update. The outcome reaches subscribers through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_update_ongoing_stop_note_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intCurrent_stop_number As Integer, ByVal strText As String, ByVal stop_reason As String, ByVal userState As Object)
            ' Lazily creates the callback for this operation only.
            If (Me.fensavo_update_ongoing_stop_note_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_update_ongoing_stop_note_3_0_NOperationCompleted = AddressOf Me.Onfensavo_update_ongoing_stop_note_3_0_NOperationCompleted
            End If
            ' The array keeps the same six-element order as the blocking call;
            ' intCurrent_stop_number stays in fourth place.
            Me.InvokeAsync("fensavo_update_ongoing_stop_note_3_0_N", New Object() {company_id, company_key, machine_id, intCurrent_stop_number, strText, stop_reason}, Me.fensavo_update_ongoing_stop_note_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base-class completion into the note-update Completed event.
        ''' </summary>
        Private Sub Onfensavo_update_ongoing_stop_note_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_ongoing_stop_note_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results is the Boolean reply. Check Error and Cancelled first.
                RaiseEvent fensavo_update_ongoing_stop_note_3_0_NCompleted(Me, New fensavo_update_ongoing_stop_note_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking request that returns one String for the given machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_a_color", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_a_color(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As String
            ' Three arguments: company_id, company_key, machine_id.
            Dim results() As Object = Me.Invoke("fensavo_get_a_color", New Object() {company_id, company_key, machine_id})
            ' A Nothing element gives Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of the colour request.
        ''' </summary>
        Public Function Beginfensavo_get_a_color(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_a_color", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and casts element 0 to String.
        ''' </summary>
        Public Function Endfensavo_get_a_color(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_a_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_a_colorAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based colour request.
        ''' </summary>
        Public Overloads Sub fensavo_get_a_colorAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The callback is cached after the first call.
            If (Me.fensavo_get_a_colorOperationCompleted Is Nothing) Then
                Me.fensavo_get_a_colorOperationCompleted = AddressOf Me.Onfensavo_get_a_colorOperationCompleted
            End If
            ' The operation name must match the blocking method's Invoke string.
            Me.InvokeAsync("fensavo_get_a_color", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_a_colorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the colour Completed event only for subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_a_colorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_a_colorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result stays inside Results; the event args expose it to subscribers.
                RaiseEvent fensavo_get_a_colorCompleted(Me, New fensavo_get_a_colorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking version report for one machine. Its machine parameter is named strMachine_id,
        ''' so under wrapped style the element sent is strMachine_id, unlike the machine_id element
        ''' used by the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_version_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_version_info(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVersion As String) As Boolean
            ' Four elements: company, key, machine, then the version string.
            Dim results() As Object = Me.Invoke("fensavo_update_version_info", New Object() {company_id, company_key, strMachine_id, strVersion})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the version report.
        ''' </summary>
        Public Function Beginfensavo_update_version_info(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_version_info", New Object() {company_id, company_key, strMachine_id, strVersion}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply of the matching Begin call, or rethrows its failure.
        ''' </summary>
        Public Function Endfensavo_update_version_info(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_version_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVersion As String)
            Me.fensavo_update_version_infoAsync(company_id, company_key, strMachine_id, strVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based version report.
        ''' </summary>
        Public Overloads Sub fensavo_update_version_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal strVersion As String, ByVal userState As Object)
            ' Lazily creates this operation's callback.
            If (Me.fensavo_update_version_infoOperationCompleted Is Nothing) Then
                Me.fensavo_update_version_infoOperationCompleted = AddressOf Me.Onfensavo_update_version_infoOperationCompleted
            End If
            ' Same four-element order as the blocking form; swapping strMachine_id and strVersion
            ' here would send each value under the other's element.
            Me.InvokeAsync("fensavo_update_version_info", New Object() {company_id, company_key, strMachine_id, strVersion}, Me.fensavo_update_version_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the version-report Completed event for subscribers.
        ''' </summary>
        Private Sub Onfensavo_update_version_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_version_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received.
                RaiseEvent fensavo_update_version_infoCompleted(Me, New fensavo_update_version_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking check that returns a Boolean for one machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_eTouch_update", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_eTouch_update(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Three arguments, with no version string.
            Dim results() As Object = Me.Invoke("fensavo_check_eTouch_update", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the update check.
        ''' </summary>
        Public Function Beginfensavo_check_eTouch_update(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_eTouch_update", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and casts element 0 to Boolean.
        ''' </summary>
        Public Function Endfensavo_check_eTouch_update(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_check_eTouch_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_check_eTouch_updateAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based update check.
        ''' </summary>
        Public Overloads Sub fensavo_check_eTouch_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The callback field is set once and reused for every later call.
            If (Me.fensavo_check_eTouch_updateOperationCompleted Is Nothing) Then
                Me.fensavo_check_eTouch_updateOperationCompleted = AddressOf Me.Onfensavo_check_eTouch_updateOperationCompleted
            End If
            ' The operation name and argument order match the blocking form.
            Me.InvokeAsync("fensavo_check_eTouch_update", New Object() {company_id, company_key, machine_id}, Me.fensavo_check_eTouch_updateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the update-check Completed event only when it has subscribers.
        ''' </summary>
        Private Sub Onfensavo_check_eTouch_updateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_eTouch_updateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results holds the Boolean reply.
                RaiseEvent fensavo_check_eTouch_updateCompleted(Me, New fensavo_check_eTouch_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking reset request for one machine. It takes the same three arguments as the update
        ''' check but is a separate operation with its own action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_reset_version_update", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_reset_version_update(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
            ' Sends company_id, company_key and machine_id under this operation's own name.
            Dim results() As Object = Me.Invoke("fensavo_reset_version_update", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the reset request.
        ''' </summary>
        Public Function Beginfensavo_reset_version_update(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_reset_version_update", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reset's Boolean reply, or rethrows its failure.
        ''' </summary>
        Public Function Endfensavo_reset_version_update(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_reset_version_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_reset_version_updateAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based reset request.
        ''' </summary>
        Public Overloads Sub fensavo_reset_version_updateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' Caches the reset callback on first use.
            If (Me.fensavo_reset_version_updateOperationCompleted Is Nothing) Then
                Me.fensavo_reset_version_updateOperationCompleted = AddressOf Me.Onfensavo_reset_version_updateOperationCompleted
            End If
            ' The name string must match the blocking method's name string.
            Me.InvokeAsync("fensavo_reset_version_update", New Object() {company_id, company_key, machine_id}, Me.fensavo_reset_version_updateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the reset Completed event for subscribers.
        ''' </summary>
        Private Sub Onfensavo_reset_version_updateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_reset_version_updateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received.
                RaiseEvent fensavo_reset_version_updateCompleted(Me, New fensavo_reset_version_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking fetch that takes only company credentials and returns a DataSet, so it is not
        ''' scoped to a single machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_version_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_version_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array matches the two declared parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_version_info", New Object() {company_id, company_key})
            ' A Nothing element gives a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the version-info fetch. It has only two request arguments before callback
        ''' and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_version_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_version_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unwraps the DataSet from the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_get_version_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_version_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_version_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based version-info fetch.
        ''' </summary>
        Public Overloads Sub fensavo_get_version_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This operation's callback is created only once.
            If (Me.fensavo_get_version_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_version_infoOperationCompleted = AddressOf Me.Onfensavo_get_version_infoOperationCompleted
            End If
            ' The two-element array matches the blocking form.
            Me.InvokeAsync("fensavo_get_version_info", New Object() {company_id, company_key}, Me.fensavo_get_version_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the version-info Completed event for subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_version_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_version_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is element 0 of Results inside the event args.
                RaiseEvent fensavo_get_version_infoCompleted(Me, New fensavo_get_version_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like fensavo_get_version_info, this operation sends only company_id and company_key,
        ''' with no machine id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_version_management_update_all", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_version_management_update_all(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Two elements, company_id and company_key; the reply is read as a Boolean.
            Dim results() As Object = Me.Invoke("fensavo_version_management_update_all", New Object() {company_id, company_key})
            ' A Nothing element would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the update-all request.
        ''' </summary>
        Public Function Beginfensavo_version_management_update_all(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_version_management_update_all", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the matching Begin call and casts element 0 to Boolean.
        ''' </summary>
        Public Function Endfensavo_version_management_update_all(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_version_management_update_allAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_version_management_update_allAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based update-all request.
        ''' </summary>
        Public Overloads Sub fensavo_version_management_update_allAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Caches this operation's callback on first use.
            If (Me.fensavo_version_management_update_allOperationCompleted Is Nothing) Then
                Me.fensavo_version_management_update_allOperationCompleted = AddressOf Me.Onfensavo_version_management_update_allOperationCompleted
            End If
            ' Passes the same two credentials as the blocking form.
            Me.InvokeAsync("fensavo_version_management_update_all", New Object() {company_id, company_key}, Me.fensavo_version_management_update_allOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the update-all Completed event for subscribers.
        ''' </summary>
        Private Sub Onfensavo_version_management_update_allOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_version_management_update_allCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received.
                RaiseEvent fensavo_version_management_update_allCompleted(Me, New fensavo_version_management_update_allCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate operation from fensavo_version_management_update_all, with its own
        ''' action URI and its own name passed to Invoke. Calling one never calls the other, and the
        ''' two name strings must each stay matched to their own method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_version_management_update_all_16_1_16", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_version_management_update_all_16_1_16(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' The name string must stay identical to this method's own name, so that Invoke picks
            ' up this method's attribute and not the one on the shorter-named operation.
            Dim results() As Object = Me.Invoke("fensavo_version_management_update_all_16_1_16", New Object() {company_id, company_key})
            ' Element 0 is cast to Boolean, so a Nothing element would read as False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
