' Client-side proxy for a SOAP web service covering card lookup and renumbering, pallet lookups,
' several order print-out operations, a flag toggle and a test call. Most operations are offered
' in three call styles: a blocking function that calls Invoke and casts the first result, a
' Begin/End pair on the IAsyncResult pattern, and event-based ...Async overloads whose completion
' goes through an On...OperationCompleted handler that raises a typed ...Completed event. Every
' style of one operation passes the same operation-name string and the same argument order,
' because the SOAP message is built from the metadata on the blocking function of that name. The
' state shared between calls is one completion-callback field per operation, created on first use
' and reused, plus the event's backing delegate that the handler checks before raising.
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
        ''' Event-based start of fensavo_bulk_synch_op_texts. It returns at once and reports back
        ''' only through fensavo_bulk_synch_op_textsCompleted, so results and errors arrive in the
        ''' event arguments and not as a return value or an exception from this call. The DataSet is
        ''' sent as the third element of the argument array, after the two company values.
        ''' </summary>
        Public Overloads Sub fensavo_bulk_synch_op_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsIn As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is built on the first call and kept in the field, so every
            ' later call reuses the same instance instead of creating a new one.
            If (Me.fensavo_bulk_synch_op_textsOperationCompleted Is Nothing) Then
                Me.fensavo_bulk_synch_op_textsOperationCompleted = AddressOf Me.Onfensavo_bulk_synch_op_textsOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so a call started on a UI
            ' thread gets its completion handler back on that thread. userState travels untouched
            ' to the event arguments and also identifies this call for CancelAsync. Overlapping
            ' calls need distinct userState objects, or the base class rejects the later one.
            Me.InvokeAsync("fensavo_bulk_synch_op_texts", New Object() {company_id, company_key, dsIn}, Me.fensavo_bulk_synch_op_textsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the request ends, whether it succeeded, failed or was cancelled, and turns the
        ''' untyped callback argument into the typed event arguments that subscribers read.
        ''' </summary>
        Private Overloads Sub Onfensavo_bulk_synch_op_textsOperationCompleted(ByVal arg As Object)
            ' With no subscriber nothing is raised, so the result and any server error are dropped
            ' without notice. The test reads the event's backing field, which VB names by
            ' appending Event to the event name.
            If (Not (Me.fensavo_bulk_synch_op_textsCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs, so this cast
                ' succeeds for calls started through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array is handed over unconverted together with the error, the
                ' cancel flag and the caller's state; subscribers should check Error and Cancelled
                ' before reading the result.
                RaiseEvent fensavo_bulk_synch_op_textsCompleted(Me, New fensavo_bulk_synch_op_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call to update_started_wo_from_jeeves_planned_order. The attribute fixes the
        ''' SOAPAction header, the request and response namespaces and a document/literal wrapped
        ''' body, so the five parameters are written as child elements named company_id,
        ''' company_key, wo, op and machine_id inside one element named after the operation.
        ''' Renaming a parameter or editing the attribute changes the message the server receives.
        ''' Failures surface as a SoapException or WebException thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/update_started_wo_from_jeeves_planned_order", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update_started_wo_from_jeeves_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal machine_id As String) As Boolean
            ' Invoke looks up this method's metadata by the name string, so the string must match
            ' the function name exactly, and values are matched to parameters by position, so the
            ' array order must follow the parameter list.
            Dim results() As Object = Me.Invoke("update_started_wo_from_jeeves_planned_order", New Object() {company_id, company_key, wo, op, machine_id})
            ' results(0) holds the deserialized return value; this operation has no out
            ' parameters, so index 0 is the only element read.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pattern for the same operation. It sends the same five
        ''' values and returns immediately. The callback runs on a worker thread rather than the
        ''' caller's synchronization context, and it must call the End method to obtain the result.
        ''' </summary>
        Public Function Beginupdate_started_wo_from_jeeves_planned_order(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("update_started_wo_from_jeeves_planned_order", New Object() {company_id, company_key, wo, op, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits until the call started by the matching Begin finishes, then returns the Boolean. A
        ''' transport or SOAP fault from that call is thrown here rather than from Begin.
        ''' asyncResult must be the value that Begin returned.
        ''' </summary>
        Public Function Endupdate_started_wo_from_jeeves_planned_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Use the longer overload when several calls may overlap, so
        ''' each completion can be told apart.
        ''' </summary>
        Public Overloads Sub update_started_wo_from_jeeves_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal machine_id As String)
            Me.update_started_wo_from_jeeves_planned_orderAsync(company_id, company_key, wo, op, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' op is sent as an integer element, while wo and machine_id go as text. The completion
        ''' field for this operation is created once and reused by later calls.
        ''' </summary>
        Public Overloads Sub update_started_wo_from_jeeves_planned_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op As Integer, ByVal machine_id As String, ByVal userState As Object)
            If (Me.update_started_wo_from_jeeves_planned_orderOperationCompleted Is Nothing) Then
                Me.update_started_wo_from_jeeves_planned_orderOperationCompleted = AddressOf Me.Onupdate_started_wo_from_jeeves_planned_orderOperationCompleted
            End If
            ' The argument order must stay identical to the blocking function's parameter list,
            ' because serialization uses that function's parameter metadata for every call style.
            Me.InvokeAsync("update_started_wo_from_jeeves_planned_order", New Object() {company_id, company_key, wo, op, machine_id}, Me.update_started_wo_from_jeeves_planned_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises update_started_wo_from_jeeves_planned_orderCompleted only when someone has
        ''' subscribed. The Boolean reaches the subscriber inside the raw result array rather than
        ''' as a converted value.
        ''' </summary>
        Private Overloads Sub Onupdate_started_wo_from_jeeves_planned_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.update_started_wo_from_jeeves_planned_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent update_started_wo_from_jeeves_planned_orderCompleted(Me, New update_started_wo_from_jeeves_planned_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking lookup by card number that returns whatever DataSet the server sends, with its
        ''' tables and schema as serialized in the response. The DataSet is a new object built on
        ''' the client, so changes to it stay local unless sent back through another operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_get_SF90_and_Monitor_card_info", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF90_and_Monitor_card_info(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' strCard_no is the only request-specific value. The two company values come first, as
            ' in every company-scoped operation here.
            Dim results() As Object = Me.Invoke("fensavo_get_SF90_and_Monitor_card_info", New Object() {company_id, company_key, strCard_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same card lookup without blocking; pair each call with exactly one
        ''' Endfensavo_get_SF90_and_Monitor_card_info.
        ''' </summary>
        Public Function Beginfensavo_get_SF90_and_Monitor_card_info(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF90_and_Monitor_card_info", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' CType leaves Nothing as Nothing, so if the response carries no DataSet this returns
        ''' Nothing, and callers should test for that before reading Tables.
        ''' </summary>
        Public Function Endfensavo_get_SF90_and_Monitor_card_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion cannot be matched to a caller by state.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF90_and_Monitor_card_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_get_SF90_and_Monitor_card_infoAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same event-based flow as the other ...Async methods. The lookup result reaches
        ''' fensavo_get_SF90_and_Monitor_card_infoCompleted as an element of the raw result array.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF90_and_Monitor_card_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_SF90_and_Monitor_card_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF90_and_Monitor_card_infoOperationCompleted = AddressOf Me.Onfensavo_get_SF90_and_Monitor_card_infoOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_SF90_and_Monitor_card_info", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_SF90_and_Monitor_card_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The raw result array is passed on unchanged; the DataSet inside it is not cast here.
        ''' </summary>
        Private Overloads Sub Onfensavo_get_SF90_and_Monitor_card_infoOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF90_and_Monitor_card_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF90_and_Monitor_card_infoCompleted(Me, New fensavo_get_SF90_and_Monitor_card_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking renumbering call. It sends the old and new card numbers plus strSign and
        ''' returns the server's Boolean. The three strings are sent as text exactly as given; the
        ''' client does no trimming or checking, so any validation happens on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_update_SF90_card_no", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_SF90_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strOld_card_no As String, ByVal strNew_card_no As String, ByVal strSign As String) As Boolean
            ' The order old, new, sign must match the parameter list, because a swap here would
            ' send the old number in the new-number element.
            Dim results() As Object = Me.Invoke("fensavo_update_SF90_card_no", New Object() {company_id, company_key, strOld_card_no, strNew_card_no, strSign})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the renumbering. The request is already on its way when this returns, so
        ''' dropping the IAsyncResult does not stop the server-side change.
        ''' </summary>
        Public Function Beginfensavo_update_SF90_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strOld_card_no As String, ByVal strNew_card_no As String, ByVal strSign As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_SF90_card_no", New Object() {company_id, company_key, strOld_card_no, strNew_card_no, strSign}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the finished call, or throws the fault it ended with.
        ''' </summary>
        Public Function Endfensavo_update_SF90_card_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, with the same limits as the other short overloads.
        ''' </summary>
        Public Overloads Sub fensavo_update_SF90_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strOld_card_no As String, ByVal strNew_card_no As String, ByVal strSign As String)
            Me.fensavo_update_SF90_card_noAsync(company_id, company_key, strOld_card_no, strNew_card_no, strSign, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based renumbering. On failure the exception is delivered in the event's Error
        ''' property and is not thrown to the caller.
        ''' </summary>
        Public Overloads Sub fensavo_update_SF90_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strOld_card_no As String, ByVal strNew_card_no As String, ByVal strSign As String, ByVal userState As Object)
            If (Me.fensavo_update_SF90_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_update_SF90_card_noOperationCompleted = AddressOf Me.Onfensavo_update_SF90_card_noOperationCompleted
            End If
            Me.InvokeAsync("fensavo_update_SF90_card_no", New Object() {company_id, company_key, strOld_card_no, strNew_card_no, strSign}, Me.fensavo_update_SF90_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_update_SF90_card_noCompleted when it has subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_update_SF90_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_SF90_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_SF90_card_noCompleted(Me, New fensavo_update_SF90_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking pallet lookup that returns a DataSet. Here intPallet_ID is declared as String,
        ''' while the print-out operations below take an Integer of the same name. A caller holding
        ''' a number therefore converts it to text first; for example, 1234 is sent as "1234".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_get_sf90_row_from_moulding", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf90_row_from_moulding(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As String) As System.Data.DataSet
            ' The pallet value is sent as a text element, in third position after the company
            ' values.
            Dim results() As Object = Me.Invoke("fensavo_get_sf90_row_from_moulding", New Object() {company_id, company_key, intPallet_ID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_sf90_row_from_moulding(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The String-typed pallet value goes out unchanged in the Begin form as well.
            Return Me.BeginInvoke("fensavo_get_sf90_row_from_moulding", New Object() {company_id, company_key, intPallet_ID}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_sf90_row_from_moulding(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_sf90_row_from_mouldingAsync(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As String)
            Me.fensavo_get_sf90_row_from_mouldingAsync(company_id, company_key, intPallet_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based pallet lookup. Its completion field is separate from the other operations'
        ''' fields, so handlers for different operations do not interfere.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf90_row_from_mouldingAsync(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As String, ByVal userState As Object)
            If (Me.fensavo_get_sf90_row_from_mouldingOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf90_row_from_mouldingOperationCompleted = AddressOf Me.Onfensavo_get_sf90_row_from_mouldingOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_sf90_row_from_moulding", New Object() {company_id, company_key, intPallet_ID}, Me.fensavo_get_sf90_row_from_mouldingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised through fensavo_get_sf90_row_from_mouldingCompleted only when that event has
        ''' subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_get_sf90_row_from_mouldingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf90_row_from_mouldingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sf90_row_from_mouldingCompleted(Me, New fensavo_get_sf90_row_from_mouldingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of four separate print-out operations. Each suffixed name is its own server
        ''' operation with its own SOAPAction, and the parameter lists grow step by step: this one
        ''' takes the pallet alone, _21_2_0 adds machine_id, _21_7_0 adds pallet_qty, and _23_4_0
        ''' adds printer. Choosing a method chooses which server operation runs. Each one returns a
        ''' String from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_SF90_order_print_out", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF90_order_print_out(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer) As String
            ' intPallet_ID is an Integer here, so it is written as a number element rather than
            ' text.
            Dim results() As Object = Me.Invoke("fensavo_SF90_order_print_out", New Object() {company_id, company_key, intPallet_ID})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF90_order_print_out(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the pallet-only print-out. The IAsyncResult it returns must go to
            ' Endfensavo_SF90_order_print_out.
            Return Me.BeginInvoke("fensavo_SF90_order_print_out", New Object() {company_id, company_key, intPallet_ID}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF90_order_print_out(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType to String keeps Nothing, so an absent result comes back as Nothing rather than
            ' an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_SF90_order_print_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer)
            Me.fensavo_SF90_order_print_outAsync(company_id, company_key, intPallet_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based pallet-only print-out; the string result is delivered inside the completion
        ''' event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_outAsync(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal userState As Object)
            If (Me.fensavo_SF90_order_print_outOperationCompleted Is Nothing) Then
                Me.fensavo_SF90_order_print_outOperationCompleted = AddressOf Me.Onfensavo_SF90_order_print_outOperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF90_order_print_out", New Object() {company_id, company_key, intPallet_ID}, Me.fensavo_SF90_order_print_outOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_SF90_order_print_outCompleted when it has
        ''' subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_SF90_order_print_outOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF90_order_print_outCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF90_order_print_outCompleted(Me, New fensavo_SF90_order_print_outCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Print-out operation that also sends machine_id. It is a distinct SOAPAction, so
        ''' switching a caller from the pallet-only method changes which server operation handles
        ''' the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_SF90_order_print_out_21_2_0", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF90_order_print_out_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String) As String
            ' Argument order is pallet before machine, matching the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_SF90_order_print_out_21_2_0", New Object() {company_id, company_key, intPallet_ID, machine_id})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF90_order_print_out_21_2_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; pass the four values in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_SF90_order_print_out_21_2_0", New Object() {company_id, company_key, intPallet_ID, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF90_order_print_out_21_2_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String)
            Me.fensavo_SF90_order_print_out_21_2_0Async(company_id, company_key, intPallet_ID, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form with machine_id; uses its own completion field.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_21_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_SF90_order_print_out_21_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_SF90_order_print_out_21_2_0OperationCompleted = AddressOf Me.Onfensavo_SF90_order_print_out_21_2_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF90_order_print_out_21_2_0", New Object() {company_id, company_key, intPallet_ID, machine_id}, Me.fensavo_SF90_order_print_out_21_2_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_SF90_order_print_out_21_2_0Completed when it has
        ''' subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_SF90_order_print_out_21_2_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF90_order_print_out_21_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF90_order_print_out_21_2_0Completed(Me, New fensavo_SF90_order_print_out_21_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Print-out operation that adds pallet_qty to the pallet and machine values. The quantity
        ''' is an Integer and is sent as a number element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_SF90_order_print_out_21_7_0", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF90_order_print_out_21_7_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer) As String
            ' Five values in parameter order: the company pair, then pallet, machine and quantity.
            Dim results() As Object = Me.Invoke("fensavo_SF90_order_print_out_21_7_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF90_order_print_out_21_7_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same five values; the callback must call
            ' Endfensavo_SF90_order_print_out_21_7_0.
            Return Me.BeginInvoke("fensavo_SF90_order_print_out_21_7_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF90_order_print_out_21_7_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_21_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer)
            Me.fensavo_SF90_order_print_out_21_7_0Async(company_id, company_key, intPallet_ID, machine_id, pallet_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the quantity-aware print-out.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_21_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal userState As Object)
            If (Me.fensavo_SF90_order_print_out_21_7_0OperationCompleted Is Nothing) Then
                Me.fensavo_SF90_order_print_out_21_7_0OperationCompleted = AddressOf Me.Onfensavo_SF90_order_print_out_21_7_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF90_order_print_out_21_7_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty}, Me.fensavo_SF90_order_print_out_21_7_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_SF90_order_print_out_21_7_0Completed when it has
        ''' subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_SF90_order_print_out_21_7_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF90_order_print_out_21_7_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF90_order_print_out_21_7_0Completed(Me, New fensavo_SF90_order_print_out_21_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest print-out operation: it adds a printer name after the quantity. The printer
        ''' string is sent as given, so the server alone decides what an unknown or empty name
        ''' means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_SF90_order_print_out_23_4_0", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF90_order_print_out_23_4_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal printer As String) As String
            ' Six values; printer is last, matching its place in the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_SF90_order_print_out_23_4_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty, printer})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_SF90_order_print_out_23_4_0(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal printer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with all six values.
            Return Me.BeginInvoke("fensavo_SF90_order_print_out_23_4_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty, printer}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF90_order_print_out_23_4_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_23_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal printer As String)
            Me.fensavo_SF90_order_print_out_23_4_0Async(company_id, company_key, intPallet_ID, machine_id, pallet_qty, printer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the printer-aware print-out.
        ''' </summary>
        Public Overloads Sub fensavo_SF90_order_print_out_23_4_0Async(ByVal company_id As String, ByVal company_key As String, ByVal intPallet_ID As Integer, ByVal machine_id As String, ByVal pallet_qty As Integer, ByVal printer As String, ByVal userState As Object)
            If (Me.fensavo_SF90_order_print_out_23_4_0OperationCompleted Is Nothing) Then
                Me.fensavo_SF90_order_print_out_23_4_0OperationCompleted = AddressOf Me.Onfensavo_SF90_order_print_out_23_4_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF90_order_print_out_23_4_0", New Object() {company_id, company_key, intPallet_ID, machine_id, pallet_qty, printer}, Me.fensavo_SF90_order_print_out_23_4_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_SF90_order_print_out_23_4_0Completed when it has
        ''' subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_SF90_order_print_out_23_4_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF90_order_print_out_23_4_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF90_order_print_out_23_4_0Completed(Me, New fensavo_SF90_order_print_out_23_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation that returns a String. It sends no company values, unlike the
        ''' other operations here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_task_test", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_task_test() As String
            ' New Object(-1) {} has an upper bound of -1 and therefore zero elements, so the
            ' wrapped request element is sent empty.
            Dim results() As Object = Me.Invoke("fensavo_task_test", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_task_test(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form also passes the empty array, never Nothing.
            Return Me.BeginInvoke("fensavo_task_test", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_task_test(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_task_testAsync()
            Me.fensavo_task_testAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form with no request values; only userState travels with the call.
        ''' </summary>
        Public Overloads Sub fensavo_task_testAsync(ByVal userState As Object)
            If (Me.fensavo_task_testOperationCompleted Is Nothing) Then
                Me.fensavo_task_testOperationCompleted = AddressOf Me.Onfensavo_task_testOperationCompleted
            End If
            Me.InvokeAsync("fensavo_task_test", New Object(-1) {}, Me.fensavo_task_testOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to fensavo_task_testCompleted when it has subscribers.
        ''' </summary>
        Private Overloads Sub Onfensavo_task_testOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_task_testCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_task_testCompleted(Me, New fensavo_task_testCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that identifies a record by the integer record_no and returns a DataSet
        ''' from the server. Calling it twice sends two separate requests; the client does nothing
        ''' to stop a repeated toggle.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.vendor.example/ws/Service1/fensavo_invert_pallet_flag_status", RequestNamespace:="http://ws.vendor.example/ws/Service1", ResponseNamespace:="http://ws.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_invert_pallet_flag_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no follows the company pair as the third value.
            Dim results() As Object = Me.Invoke("fensavo_invert_pallet_flag_status", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_invert_pallet_flag_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the request is already sent when this returns.
            Return Me.BeginInvoke("fensavo_invert_pallet_flag_status", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_invert_pallet_flag_status(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Returns the DataSet from the finished call, or throws the fault it ended with.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_invert_pallet_flag_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_invert_pallet_flag_statusAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based toggle. Like the other ...Async methods, it creates the completion field on
        ''' first use.
        ''' </summary>
        Public Overloads Sub fensavo_invert_pallet_flag_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_invert_pallet_flag_statusOperationCompleted Is Nothing) Then
                Me.fensavo_invert_pallet_flag_statusOperationCompleted = AddressOf Me.Onfensavo_invert_pallet_flag_statusOperationCompleted
            End If
            ' The argument array matches the blocking function's parameter order, which
            ' serialization relies on.
            Me.InvokeAsync("fensavo_invert_pallet_flag_status", New Object() {company_id, company_key, record_no}, Me.fensavo_invert_pallet_flag_statusOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
