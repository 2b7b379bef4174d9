' Wraps a set of remote SOAP operations as methods of the Service1 client proxy, each offered in
' three calling styles that produce the same request on the wire. The synchronous method blocks
' inside Invoke and casts the first element of the returned array. The Begin/End pair follows the
' IAsyncResult pattern, and End must be given the token that Begin returned to get the value or
' the server's error. The ...Async overloads use the event-based pattern: each caches one
' completion delegate per operation in a field, and a private On...Completed method turns the
' finished call into a typed event. Every operation here except the dataset exclusion sends a
' company id and key first, and all but two return a DataSet.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an asynchronous work-order documents call finishes, posted through the context
    ''' that was captured when the call started, which for a UI thread is normally that thread. The
    ''' event's backing field is Nothing when no handler is attached, and in that case the result
    ''' and any error are dropped silently rather than thrown.
    ''' </summary>
    Private Sub Onfensavo_get_wo_documents_ERPOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_wo_documents_ERPCompletedEvent) Is Nothing) Then
            ' The arg is the InvokeCompletedEventArgs built by the base class's InvokeAsync.
            ' Casting it exposes Results, Error, Cancelled and UserState, which are copied into
            ' the typed args so that handlers do not have to unpack an object array.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_wo_documents_ERPCompleted(Me, New fensavo_get_wo_documents_ERPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAPAction header and the request and response namespaces. With
    ''' Literal use and Wrapped style, the three parameters are sent as child elements of one
    ''' wrapper element named after the operation, in declaration order and under their parameter
    ''' names, so renaming or reordering parameters changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_operation_from_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_operation_from_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
        ' Invoke uses this string to look up the method by reflection and read its attribute and
        ' parameter list, so the string must match the method name exactly. The object array must
        ' hold one value per parameter in the same order. A SOAP fault from the server surfaces
        ' here as a SoapException and a transport failure as a WebException, and in both cases
        ' nothing is returned.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_operation_from_card_no", New Object() {company_id, company_key, card_no})
        ' For a function with no ByRef parameters, the results array holds only the deserialized
        ' return value at index 0. If the response carries no DataSet, the cast can yield Nothing,
        ' so callers should check for that before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking and returns the token that the matching End method
    ''' needs. If a callback is given, it runs on a background thread when the response arrives, and
    ''' asyncState comes back as the token's AsyncState.
    ''' </summary>
    Public Function Beginfensavo_get_erp_operation_from_card_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_erp_operation_from_card_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_operation_from_card_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call has not finished yet, and it rethrows any fault or transport
        ' error here and not in Begin, so errors for this style must be caught around the End
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state. Without a state, concurrent calls of this operation
    ''' cannot be told apart in the completion event or cancelled one by one.
    ''' </summary>
    Public Overloads Sub fensavo_get_erp_operation_from_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
        Me.fensavo_get_erp_operation_from_card_noAsync(company_id, company_key, card_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_operation_from_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance and kept in the field so that each later
        ' async call reuses it. The check and the assignment are not synchronized, but two racing
        ' threads would only store delegates to the same handler.
        If (Me.fensavo_get_erp_operation_from_card_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_operation_from_card_noOperationCompleted = AddressOf Me.Onfensavo_get_erp_operation_from_card_noOperationCompleted
        End If
        ' InvokeAsync returns at once, and the result arrives later through the cached delegate.
        ' userState is handed back in the event args and is the key that CancelAsync uses to
        ' cancel this particular call.
        Me.InvokeAsync("fensavo_get_erp_operation_from_card_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_erp_operation_from_card_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event for the card-number lookup only if someone has subscribed.
    ''' When the call failed or was cancelled, Error or Cancelled is set, and handlers should check
    ''' those before using the result, because a failed call has no server data.
    ''' </summary>
    Private Sub Onfensavo_get_erp_operation_from_card_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_erp_operation_from_card_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_operation_from_card_noCompleted(Me, New fensavo_get_erp_operation_from_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four wrapped elements. op is an Integer and goes on the wire as an XML int, so unlike
    ''' the string arguments it cannot be left empty and must always carry a number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_next_operations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_next_operations(ByVal company_id As String, ByVal company_key As String, ByVal toh_ordernr As String, ByVal op As Integer) As System.Data.DataSet
        ' For example, with op = 20 the array is {company_id, company_key, toh_ordernr, 20}: four
        ' entries in step with the four declared parameters. Adding a parameter means updating
        ' this array and the ones in the Begin and Async forms together.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_next_operations", New Object() {company_id, company_key, toh_ordernr, op})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Packs the same four values as the synchronous form. The callback and asyncState are used
    ''' only locally and are never sent to the server.
    ''' </summary>
    Public Function Beginfensavo_get_erp_next_operations(ByVal company_id As String, ByVal company_key As String, ByVal toh_ordernr As String, ByVal op As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_erp_next_operations", New Object() {company_id, company_key, toh_ordernr, op}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_next_operations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast unwraps the single return value. A server fault never reaches this line because
        ' EndInvoke has already thrown.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_erp_next_operationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal toh_ordernr As String, ByVal op As Integer)
        ' Forwards with a Nothing state, so the completion event for this call cannot be matched
        ' to a particular request.
        Me.fensavo_get_erp_next_operationsAsync(company_id, company_key, toh_ordernr, op, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_next_operationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal toh_ordernr As String, ByVal op As Integer, ByVal userState As Object)
        ' Uses the same lazy caching as the other operations, with a separate field per operation
        ' so that completions are routed to the correct typed event.
        If (Me.fensavo_get_erp_next_operationsOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_next_operationsOperationCompleted = AddressOf Me.Onfensavo_get_erp_next_operationsOperationCompleted
        End If
        ' The four values are serialized in the same order as in the synchronous call, so all
        ' three styles produce identical requests.
        Me.InvokeAsync("fensavo_get_erp_next_operations", New Object() {company_id, company_key, toh_ordernr, op}, Me.fensavo_get_erp_next_operationsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_erp_next_operationsOperationCompleted(ByVal arg As Object)
        ' Checking the event field rather than raising unconditionally avoids building the args
        ' object when no one is listening.
        If (Not (Me.fensavo_get_erp_next_operationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_next_operationsCompleted(Me, New fensavo_get_erp_next_operationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' tn_nr is an Integer, whereas the other lookups take a string key, so it is serialized as an
    ''' XML int and a caller holding text must convert it first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_text", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_text(ByVal company_id As String, ByVal company_key As String, ByVal tn_nr As Integer) As System.Data.DataSet
        ' The array holds three entries, company id, key and the numeric tn_nr, matching the
        ' declared parameters one to one.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_text", New Object() {company_id, company_key, tn_nr})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_erp_text(ByVal company_id As String, ByVal company_key As String, ByVal tn_nr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request as the synchronous form. The caller keeps the returned token and must pass
        ' it to the matching End method.
        Return Me.BeginInvoke("fensavo_get_erp_text", New Object() {company_id, company_key, tn_nr}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_text(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet from index 0, or raises the server's error here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_erp_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal tn_nr As Integer)
        Me.fensavo_get_erp_textAsync(company_id, company_key, tn_nr, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_textAsync(ByVal company_id As String, ByVal company_key As String, ByVal tn_nr As Integer, ByVal userState As Object)
        ' Uses its own cached delegate, so a text lookup's completion cannot trigger another
        ' operation's event.
        If (Me.fensavo_get_erp_textOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_textOperationCompleted = AddressOf Me.Onfensavo_get_erp_textOperationCompleted
        End If
        ' The result is delivered only through the typed Completed event for this operation.
        Me.InvokeAsync("fensavo_get_erp_text", New Object() {company_id, company_key, tn_nr}, Me.fensavo_get_erp_textOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_erp_textOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completion is discarded, including any failure.
        If (Not (Me.fensavo_get_erp_textCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_textCompleted(Me, New fensavo_get_erp_textCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Material lookup keyed by a single t_order string after the company credentials. The wrapper
    ''' element and SOAPAction are taken from this attribute.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_material_for_t_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_material_for_t_order(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String) As System.Data.DataSet
        ' The string name must stay identical to the method name, because Invoke finds the
        ' parameter metadata through it.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_material_for_t_order", New Object() {company_id, company_key, t_order})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_erp_material_for_t_order(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The non-blocking form of the material lookup, with the same three-value payload.
        Return Me.BeginInvoke("fensavo_get_erp_material_for_t_order", New Object() {company_id, company_key, t_order}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_material_for_t_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_erp_material_for_t_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String)
        Me.fensavo_get_erp_material_for_t_orderAsync(company_id, company_key, t_order, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_material_for_t_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String, ByVal userState As Object)
        ' The delegate is assigned on the first async call only and reused afterwards.
        If (Me.fensavo_get_erp_material_for_t_orderOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_material_for_t_orderOperationCompleted = AddressOf Me.Onfensavo_get_erp_material_for_t_orderOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_erp_material_for_t_order", New Object() {company_id, company_key, t_order}, Me.fensavo_get_erp_material_for_t_orderOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_erp_material_for_t_orderOperationCompleted(ByVal arg As Object)
        ' Translates the base-class completion into the material lookup's typed event only when a
        ' handler is attached.
        If (Not (Me.fensavo_get_erp_material_for_t_orderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_material_for_t_orderCompleted(Me, New fensavo_get_erp_material_for_t_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares a remote operation that is separate from the plain material lookup even though its
    ''' parameters are identical. The server distinguishes the two only by the wrapper name and
    ''' SOAPAction set here, so the attribute, the method name and the strings passed to Invoke must
    ''' all change together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_material_for_t_order_16_1_121", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_material_for_t_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String) As System.Data.DataSet
        ' Sends the same three values as the plain material lookup. Only the operation name
        ' differs.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_material_for_t_order_16_1_121", New Object() {company_id, company_key, t_order})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_erp_material_for_t_order_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form must use the same operation string as the synchronous form, or its
        ' request goes to the other operation.
        Return Me.BeginInvoke("fensavo_get_erp_material_for_t_order_16_1_121", New Object() {company_id, company_key, t_order}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_material_for_t_order_16_1_121(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_erp_material_for_t_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String)
        Me.fensavo_get_erp_material_for_t_order_16_1_121Async(company_id, company_key, t_order, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_material_for_t_order_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal t_order As String, ByVal userState As Object)
        ' Uses a separate completion field and handler, so async results from the two material
        ' lookups never mix, even when both are in flight at once.
        If (Me.fensavo_get_erp_material_for_t_order_16_1_121OperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_material_for_t_order_16_1_121OperationCompleted = AddressOf Me.Onfensavo_get_erp_material_for_t_order_16_1_121OperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_erp_material_for_t_order_16_1_121", New Object() {company_id, company_key, t_order}, Me.fensavo_get_erp_material_for_t_order_16_1_121OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_erp_material_for_t_order_16_1_121OperationCompleted(ByVal arg As Object)
        ' Raises only this operation's Completed event.
        If (Not (Me.fensavo_get_erp_material_for_t_order_16_1_121CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_material_for_t_order_16_1_121Completed(Me, New fensavo_get_erp_material_for_t_order_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the card number as strCard_no. Because of the Wrapped style, that parameter name
    ''' becomes the XML element name, so it must match what the server expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_good_qty_on_pallet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_good_qty_on_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
        ' Three entries in declaration order. The result is returned as a DataSet, whatever it
        ' holds.
        Dim results() As Object = Me.Invoke("fensavo_get_good_qty_on_pallet_flag", New Object() {company_id, company_key, strCard_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_good_qty_on_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same payload without blocking. Errors appear only when the matching End method is
        ' called.
        Return Me.BeginInvoke("fensavo_get_good_qty_on_pallet_flag", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_good_qty_on_pallet_flag(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_good_qty_on_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
        Me.fensavo_get_good_qty_on_pallet_flagAsync(company_id, company_key, strCard_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_good_qty_on_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
        ' The callback is cached on the first call and reused.
        If (Me.fensavo_get_good_qty_on_pallet_flagOperationCompleted Is Nothing) Then
            Me.fensavo_get_good_qty_on_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_get_good_qty_on_pallet_flagOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_good_qty_on_pallet_flag", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_good_qty_on_pallet_flagOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_good_qty_on_pallet_flagOperationCompleted(ByVal arg As Object)
        ' Discards the completion when no handler is subscribed.
        If (Not (Me.fensavo_get_good_qty_on_pallet_flagCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_good_qty_on_pallet_flagCompleted(Me, New fensavo_get_good_qty_on_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists items for a given username after the company credentials. The request shape follows
    ''' the same wrapped-literal rules as the other lookups.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_quick_reports_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_quick_reports_list(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
        ' The username is sent as a plain string element in the third position.
        Dim results() As Object = Me.Invoke("fensavo_get_quick_reports_list", New Object() {company_id, company_key, username})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_quick_reports_list(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request. The End method must be called to get the DataSet or the error.
        Return Me.BeginInvoke("fensavo_get_quick_reports_list", New Object() {company_id, company_key, username}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_quick_reports_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_quick_reports_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
        Me.fensavo_get_quick_reports_listAsync(company_id, company_key, username, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_quick_reports_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
        ' Caches the completion delegate so that repeated async calls do not allocate a new one.
        If (Me.fensavo_get_quick_reports_listOperationCompleted Is Nothing) Then
            Me.fensavo_get_quick_reports_listOperationCompleted = AddressOf Me.Onfensavo_get_quick_reports_listOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_quick_reports_list", New Object() {company_id, company_key, username}, Me.fensavo_get_quick_reports_listOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_quick_reports_listOperationCompleted(ByVal arg As Object)
        ' Raises the typed event only for subscribers. Unobserved failures are lost.
        If (Not (Me.fensavo_get_quick_reports_listCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_quick_reports_listCompleted(Me, New fensavo_get_quick_reports_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A one-way style operation declared as a Sub: the response carries no return value. The call
    ''' still waits for the server's reply and still throws on a fault, so success is signalled only
    ''' by the absence of an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_one_time_schedule_copy_from_record_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub fensavo_create_one_time_schedule_copy_from_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal email As String)
        ' The results array for a void operation is empty, so it is not stored.
        Me.Invoke("fensavo_create_one_time_schedule_copy_from_record_no", New Object() {company_id, company_key, record_no, email})
    End Sub
    
    Public Function Beginfensavo_create_one_time_schedule_copy_from_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal email As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_one_time_schedule_copy_from_record_no", New Object() {company_id, company_key, record_no, email}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Has no value to return, but calling it is still how the caller observes a failure of the
    ''' Begin call.
    ''' </summary>
    Public Sub Endfensavo_create_one_time_schedule_copy_from_record_no(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub fensavo_create_one_time_schedule_copy_from_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal email As String)
        ' Forwards four arguments plus a Nothing state.
        Me.fensavo_create_one_time_schedule_copy_from_record_noAsync(company_id, company_key, record_no, email, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_create_one_time_schedule_copy_from_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal email As String, ByVal userState As Object)
        If (Me.fensavo_create_one_time_schedule_copy_from_record_noOperationCompleted Is Nothing) Then
            Me.fensavo_create_one_time_schedule_copy_from_record_noOperationCompleted = AddressOf Me.Onfensavo_create_one_time_schedule_copy_from_record_noOperationCompleted
        End If
        ' Sends record_no and email as string elements in positions three and four.
        Me.InvokeAsync("fensavo_create_one_time_schedule_copy_from_record_no", New Object() {company_id, company_key, record_no, email}, Me.fensavo_create_one_time_schedule_copy_from_record_noOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_create_one_time_schedule_copy_from_record_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_one_time_schedule_copy_from_record_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no return value, plain AsyncCompletedEventArgs carrying only Error, Cancelled
            ' and UserState is enough, so no typed result class is needed.
            RaiseEvent fensavo_create_one_time_schedule_copy_from_record_noCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an Integer, which travels as an XML int in the response wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_remove_old_schedules", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_remove_old_schedules(ByVal company_id As String, ByVal company_key As String) As Integer
        ' Only the two credential values are sent. The array has two entries, matching the two
        ' declared parameters.
        Dim results() As Object = Me.Invoke("fensavo_remove_old_schedules", New Object() {company_id, company_key})
        ' The deserializer places a boxed Integer at index 0, and CType unboxes it. For example, a
        ' response value of 3 gives results = {3}, and the function returns 3.
        Return CType(results(0),Integer)
    End Function
    
    Public Function Beginfensavo_remove_old_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the two-element payload without blocking. The callback and state stay local.
        Return Me.BeginInvoke("fensavo_remove_old_schedules", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_remove_old_schedules(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unboxing as the synchronous form, after EndInvoke has rethrown any error.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub fensavo_remove_old_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_remove_old_schedulesAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_remove_old_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Caches this operation's completion delegate on the first use.
        If (Me.fensavo_remove_old_schedulesOperationCompleted Is Nothing) Then
            Me.fensavo_remove_old_schedulesOperationCompleted = AddressOf Me.Onfensavo_remove_old_schedulesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_remove_old_schedules", New Object() {company_id, company_key}, Me.fensavo_remove_old_schedulesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_remove_old_schedulesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_remove_old_schedulesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw Results array so that handlers can read the Integer
            ' without casting an object array themselves.
            RaiseEvent fensavo_remove_old_schedulesCompleted(Me, New fensavo_remove_old_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up data by part_no after the company credentials and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_customer_parts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_erp_customer_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
        ' Three values in the declared order, sent under the same wrapped-literal rules.
        Dim results() As Object = Me.Invoke("fensavo_get_erp_customer_parts", New Object() {company_id, company_key, part_no})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_erp_customer_parts(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form. Errors appear when the matching End method is called.
        Return Me.BeginInvoke("fensavo_get_erp_customer_parts", New Object() {company_id, company_key, part_no}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_erp_customer_parts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_erp_customer_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
        Me.fensavo_get_erp_customer_partsAsync(company_id, company_key, part_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_erp_customer_partsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
        ' Lazily assigns the completion delegate once per proxy instance.
        If (Me.fensavo_get_erp_customer_partsOperationCompleted Is Nothing) Then
            Me.fensavo_get_erp_customer_partsOperationCompleted = AddressOf Me.Onfensavo_get_erp_customer_partsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_erp_customer_parts", New Object() {company_id, company_key, part_no}, Me.fensavo_get_erp_customer_partsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_erp_customer_partsOperationCompleted(ByVal arg As Object)
        ' The typed event is raised only when a handler is attached.
        If (Not (Me.fensavo_get_erp_customer_partsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_erp_customer_partsCompleted(Me, New fensavo_get_erp_customer_partsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the other operations, this takes no company credentials and sends two whole
    ''' DataTables plus a condition string. XmlSerializer writes each table's schema and rows
    ''' inline, so the request grows with row count, and a DataTable whose TableName is not set
    ''' cannot be serialized, which makes the call fail before it reaches the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/exclude_from_dataset", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function exclude_from_dataset(ByVal dtOriginal As System.Data.DataTable, ByVal dtExclude As System.Data.DataTable, ByVal strCondition As String) As System.Data.DataSet
        ' The tables are serialized in the order original, exclude, condition. Swapping the first
        ' two arguments still produces a valid request, but with the roles reversed.
        Dim results() As Object = Me.Invoke("exclude_from_dataset", New Object() {dtOriginal, dtExclude, strCondition})
        ' The result comes back as a DataSet, not a DataTable, so callers read the rows through
        ' its Tables collection.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginexclude_from_dataset(ByVal dtOriginal As System.Data.DataTable, ByVal dtExclude As System.Data.DataTable, ByVal strCondition As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value payload as the synchronous form, including both full tables.
        Return Me.BeginInvoke("exclude_from_dataset", New Object() {dtOriginal, dtExclude, strCondition}, callback, asyncState)
    End Function
    
    Public Function Endexclude_from_dataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any server or transport error, then unwraps the returned DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub exclude_from_datasetAsync(ByVal dtOriginal As System.Data.DataTable, ByVal dtExclude As System.Data.DataTable, ByVal strCondition As String)
        ' Forwards with a Nothing state, so overlapping exclusion calls cannot be told apart in
        ' their completion events.
        Me.exclude_from_datasetAsync(dtOriginal, dtExclude, strCondition, Nothing)
    End Sub
    
    Public Overloads Sub exclude_from_datasetAsync(ByVal dtOriginal As System.Data.DataTable, ByVal dtExclude As System.Data.DataTable, ByVal strCondition As String, ByVal userState As Object)
        ' Like the other operations, the completion delegate is cached once and reused by later
        ' calls.
        If (Me.exclude_from_datasetOperationCompleted Is Nothing) Then
            Me.exclude_from_datasetOperationCompleted = AddressOf Me.Onexclude_from_datasetOperationCompleted
        End If
        ' Both tables are handed to InvokeAsync, which serializes them as part of the request. The
        ' result is delivered later through the cached completion delegate.
        Me.InvokeAsync("exclude_from_dataset", New Object() {dtOriginal, dtExclude, strCondition}, Me.exclude_from_datasetOperationCompleted, userState)
    End Sub
    
End Class
