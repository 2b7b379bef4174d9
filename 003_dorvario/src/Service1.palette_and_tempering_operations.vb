' Client-side SOAP calls for a remote service covering palette records, picking material, melt
' batch lookups, a conveyor call and tempering status reads and writes. Most operations come in
' three call styles: a blocking function built on Invoke, a Begin/End pair built on BeginInvoke
' and EndInvoke, and an event-based Async pair built on InvokeAsync. The three styles of an
' operation meet at one operation-name string and one argument array order. The SOAP method
' attribute on the blocking function supplies the metadata, and the other two styles look it up by
' that name. Every Async overload fills a per-operation completion delegate field on its first
' use. The matching private handler turns the protocol's generic completion arguments into a typed
' event.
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
        ''' This overload passes Nothing as the user state. The result reaches the handler with
        ''' UserState set to Nothing, so a handler cannot use that value to tell two such calls
        ''' apart.
        ''' </summary>
        Public Overloads Sub fensavo_ex_save_paletteAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String)
            Me.fensavo_ex_save_paletteAsync(company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object comes back unchanged in the completed event's UserState. The
        ''' protocol also uses it to track the call while it is still pending, so a non-null state
        ''' object should not be reused for two calls that run at the same time.
        ''' </summary>
        Public Overloads Sub fensavo_ex_save_paletteAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String, ByVal userState As Object)
            ' The delegate is created only on the first Async call and then kept in the field.
            ' Later calls reuse the same callback instead of allocating a new one.
            If (Me.fensavo_ex_save_paletteOperationCompleted Is Nothing) Then
                Me.fensavo_ex_save_paletteOperationCompleted = AddressOf Me.Onfensavo_ex_save_paletteOperationCompleted
            End If
            ' InvokeAsync returns at once. The operation name must match a method on this class
            ' that carries the SOAP method attribute, because the protocol finds the serializer
            ' for the request by that name. The twenty array elements must keep the same order and
            ' types as that method's parameters.
            Me.InvokeAsync("fensavo_ex_save_palette", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description}, Me.fensavo_ex_save_paletteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The protocol calls this with the InvokeCompletedEventArgs of the finished call. It runs
        ''' through the synchronization context captured when InvokeAsync started, so in a UI
        ''' application the event is raised on the thread that made the call.
        ''' </summary>
        Private Sub Onfensavo_ex_save_paletteOperationCompleted(ByVal arg As Object)
            ' fensavo_ex_save_paletteCompletedEvent is the hidden backing field Visual Basic
            ' creates for the fensavo_ex_save_paletteCompleted event. It is Nothing while no
            ' handler is attached, and in that case no event arguments are built and the outcome
            ' is dropped.
            If (Not (Me.fensavo_ex_save_paletteCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for callbacks issued by InvokeAsync, since the protocol
                ' passes exactly this type as the state argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded response values with the return value at index 0.
                ' Error is set when the call failed and Cancelled when it was cancelled. All four
                ' values are handed on unchanged so the handler sees the same outcome a
                ' synchronous caller would.
                RaiseEvent fensavo_ex_save_paletteCompleted(Me, New fensavo_ex_save_paletteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute's first string is sent as the SOAPAction header. Literal use with Wrapped
        ''' style places the arguments as child elements, named after the parameters, inside one
        ''' element named for the operation in the request namespace. Renaming a parameter therefore
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_save_palette_history", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_save_palette_history(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String) As String
            ' Invoke blocks until the response arrives or the request fails. A SOAP fault or
            ' transport error surfaces as an exception here rather than as a return value. In the
            ' array, op_no sits at index 7, qty at 12 and allow_out at 15. A value of True for
            ' allow_out is written as the XML boolean "true".
            Dim results() As Object = Me.Invoke("fensavo_ex_save_palette_history", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description})
            ' Only one value comes back, so index 0 is the service's string reply. If the response
            ' carries no value for it, the cast yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The callback, if given, is invoked on whichever thread completes the request, not on the
        ''' caller's context. asyncState is returned as the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function Beginfensavo_ex_save_palette_history(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same operation name and argument order as the blocking function so the
            ' shared serializer metadata applies.
            Return Me.BeginInvoke("fensavo_ex_save_palette_history", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only an IAsyncResult obtained from Beginfensavo_ex_save_palette_history. If the
        ''' request is still running, this call blocks until it finishes.
        ''' </summary>
        Public Function Endfensavo_ex_save_palette_history(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke rethrows any fault or transport error raised while the call ran, so
            ' exceptions from a Begin call appear here and not in Begin itself.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This takes the same arguments in the same order as fensavo_ex_save_palette; only the
        ''' operation name sent differs. Any change to one argument list has to be made to the other
        ''' as well.
        ''' </summary>
        Public Overloads Sub fensavo_ex_save_palette_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_save_palette_historyAsync(company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazy setup of the completion delegate follows the same pattern as the other Async
        ''' methods in this class.
        ''' </summary>
        Public Overloads Sub fensavo_ex_save_palette_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String, ByVal userState As Object)
            If (Me.fensavo_ex_save_palette_historyOperationCompleted Is Nothing) Then
                Me.fensavo_ex_save_palette_historyOperationCompleted = AddressOf Me.Onfensavo_ex_save_palette_historyOperationCompleted
            End If
            ' Only the operation name differs from the fensavo_ex_save_palette call above. The
            ' protocol uses that name to pick the SOAP action and the serializer, so the two calls
            ' reach different service operations.
            Me.InvokeAsync("fensavo_ex_save_palette_history", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description}, Me.fensavo_ex_save_palette_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler runs on the context captured by InvokeAsync. It raises
        ''' fensavo_ex_save_palette_historyCompleted only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_ex_save_palette_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_ex_save_palette_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments object receives the raw Results array together with the
                ' error, cancel flag and user state of the finished call.
                RaiseEvent fensavo_ex_save_palette_historyCompleted(Me, New fensavo_ex_save_palette_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There are eleven parameters, two of them Double and one Integer. The request therefore
        ''' mixes numeric and string elements inside the wrapped element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_save_picking_material", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_save_picking_material(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal type_id As String, ByVal prod_order As String, ByVal material_no As String, ByVal material_description As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal batch_qty As Double, ByVal picked_qty As Double) As String
            ' Index 2 is pick_location, and indexes 9 and 10 are batch_qty and picked_qty. For
            ' example, batch_qty 12.5 and picked_qty 4 are written as the XML numbers "12.5" and
            ' "4", independent of the client's regional number format.
            Dim results() As Object = Me.Invoke("fensavo_ex_save_picking_material", New Object() {company_id, company_key, pick_location, type_id, prod_order, material_no, material_description, melt_batch, prod_batch, batch_qty, picked_qty})
            ' The reply is read as a single string. Any structure inside it is for the caller to
            ' parse.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This has the same eleven arguments as the blocking call. The request starts at once and
        ''' the returned IAsyncResult must later be given to Endfensavo_ex_save_picking_material.
        ''' </summary>
        Public Function Beginfensavo_ex_save_picking_material(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal type_id As String, ByVal prod_order As String, ByVal material_no As String, ByVal material_description As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal batch_qty As Double, ByVal picked_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_save_picking_material", New Object() {company_id, company_key, pick_location, type_id, prod_order, material_no, material_description, melt_batch, prod_batch, batch_qty, picked_qty}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ex_save_picking_material(ByVal asyncResult As System.IAsyncResult) As String
            ' Errors from the request are raised at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_save_picking_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal type_id As String, ByVal prod_order As String, ByVal material_no As String, ByVal material_description As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal batch_qty As Double, ByVal picked_qty As Double)
            ' With Nothing as the user state, the completed event cannot tell this call apart from
            ' other calls started the same way.
            Me.fensavo_ex_save_picking_materialAsync(company_id, company_key, pick_location, type_id, prod_order, material_no, material_description, melt_batch, prod_batch, batch_qty, picked_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like every event-based call on this instance, this returns at once, and the outcome
        ''' arrives only through fensavo_ex_save_picking_materialCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_ex_save_picking_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal type_id As String, ByVal prod_order As String, ByVal material_no As String, ByVal material_description As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal batch_qty As Double, ByVal picked_qty As Double, ByVal userState As Object)
            ' The completion delegate is created once per client instance and shared by all later
            ' picking-material Async calls.
            If (Me.fensavo_ex_save_picking_materialOperationCompleted Is Nothing) Then
                Me.fensavo_ex_save_picking_materialOperationCompleted = AddressOf Me.Onfensavo_ex_save_picking_materialOperationCompleted
            End If
            ' The argument array matches the blocking function's order exactly. Moving batch_qty
            ' and picked_qty would swap the two quantities on the wire, since both are Double and
            ' the swap would not raise a type error.
            Me.InvokeAsync("fensavo_ex_save_picking_material", New Object() {company_id, company_key, pick_location, type_id, prod_order, material_no, material_description, melt_batch, prod_batch, batch_qty, picked_qty}, Me.fensavo_ex_save_picking_materialOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous picking-material call ends, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_ex_save_picking_materialOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the call ends, the outcome is lost, including any
            ' error. Attach the handler before starting the call.
            If (Not (Me.fensavo_ex_save_picking_materialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_save_picking_materialCompleted(Me, New fensavo_ex_save_picking_materialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five values are sent: the company pair, the Integer pick_location and the two batch
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_update_picking_material", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_update_picking_material(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal melt_batch As String, ByVal prod_batch As String) As String
            ' The positions must match the parameter list: pick_location at index 2, melt_batch at
            ' 3 and prod_batch at 4.
            Dim results() As Object = Me.Invoke("fensavo_ex_update_picking_material", New Object() {company_id, company_key, pick_location, melt_batch, prod_batch})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The two batch strings sit at indexes 3 and 4. Both are strings, so a swap would go
        ''' unnoticed until the service handles it.
        ''' </summary>
        Public Function Beginfensavo_ex_update_picking_material(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal melt_batch As String, ByVal prod_batch As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_update_picking_material", New Object() {company_id, company_key, pick_location, melt_batch, prod_batch}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the service's string reply, or throws the error the request ended with.
        ''' </summary>
        Public Function Endfensavo_ex_update_picking_material(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_update_picking_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal melt_batch As String, ByVal prod_batch As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_update_picking_materialAsync(company_id, company_key, pick_location, melt_batch, prod_batch, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_update_picking_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal pick_location As Integer, ByVal melt_batch As String, ByVal prod_batch As String, ByVal userState As Object)
            ' The delegate is filled on first use and then reused.
            If (Me.fensavo_ex_update_picking_materialOperationCompleted Is Nothing) Then
                Me.fensavo_ex_update_picking_materialOperationCompleted = AddressOf Me.Onfensavo_ex_update_picking_materialOperationCompleted
            End If
            ' This returns before the service replies. The reply is reported through
            ' fensavo_ex_update_picking_materialCompleted.
            Me.InvokeAsync("fensavo_ex_update_picking_material", New Object() {company_id, company_key, pick_location, melt_batch, prod_batch}, Me.fensavo_ex_update_picking_materialOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_update_picking_materialOperationCompleted(ByVal arg As Object)
            ' The check is on the event's hidden backing field, so an unhandled completion costs
            ' nothing beyond this test.
            If (Not (Me.fensavo_ex_update_picking_materialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_update_picking_materialCompleted(Me, New fensavo_ex_update_picking_materialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes only the company pair and a part number, and it returns a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_palettes_melt_batch", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_palettes_melt_batch(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As String
            ' The three-element array order must stay company_id, company_key, part_no, matching
            ' the parameters.
            Dim results() As Object = Me.Invoke("fensavo_ex_palettes_melt_batch", New Object() {company_id, company_key, part_no})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The callback runs on the thread that completes the request. Code that touches UI should
        ''' marshal back itself, or use the Async overloads instead.
        ''' </summary>
        Public Function Beginfensavo_ex_palettes_melt_batch(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_palettes_melt_batch", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks if the request has not finished, and rethrows its error if it failed.
        ''' </summary>
        Public Function Endfensavo_ex_palettes_melt_batch(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_palettes_melt_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_palettes_melt_batchAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_palettes_melt_batchAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The completion delegate is created only once for this operation.
            If (Me.fensavo_ex_palettes_melt_batchOperationCompleted Is Nothing) Then
                Me.fensavo_ex_palettes_melt_batchOperationCompleted = AddressOf Me.Onfensavo_ex_palettes_melt_batchOperationCompleted
            End If
            ' The call starts and returns at once. The result arrives through
            ' fensavo_ex_palettes_melt_batchCompleted.
            Me.InvokeAsync("fensavo_ex_palettes_melt_batch", New Object() {company_id, company_key, part_no}, Me.fensavo_ex_palettes_melt_batchOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_palettes_melt_batchOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome of the call is dropped.
            If (Not (Me.fensavo_ex_palettes_melt_batchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_palettes_melt_batchCompleted(Me, New fensavo_ex_palettes_melt_batchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The palette is identified by the RFID string sent after the company pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_find_palette", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_find_palette(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String) As String
            ' Index 2 carries the RFID value.
            Dim results() As Object = Me.Invoke("fensavo_ex_find_palette", New Object() {company_id, company_key, RFID})
            ' The string reply is returned as received. The cast yields Nothing when the response
            ' holds no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The RFID argument goes to the same position as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_ex_find_palette(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_find_palette", New Object() {company_id, company_key, RFID}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ex_find_palette(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke may be called once for a given IAsyncResult, and any error of the call is
            ' thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_find_paletteAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_find_paletteAsync(company_id, company_key, RFID, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_find_paletteAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal userState As Object)
            ' The delegate field is filled on the first Async call only.
            If (Me.fensavo_ex_find_paletteOperationCompleted Is Nothing) Then
                Me.fensavo_ex_find_paletteOperationCompleted = AddressOf Me.Onfensavo_ex_find_paletteOperationCompleted
            End If
            ' This returns immediately. The reply arrives through fensavo_ex_find_paletteCompleted
            ' on the caller's captured context.
            Me.InvokeAsync("fensavo_ex_find_palette", New Object() {company_id, company_key, RFID}, Me.fensavo_ex_find_paletteOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_find_paletteOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_ex_find_paletteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_find_paletteCompleted(Me, New fensavo_ex_find_paletteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third argument is a string named strSql, passed to the service as an ordinary string
        ''' element like the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_Run_Conveyor_IN", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_Run_Conveyor_IN(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String) As String
            ' The string is sent as given at index 2. Nothing in this method changes or checks its
            ' content.
            Dim results() As Object = Me.Invoke("fensavo_ex_Run_Conveyor_IN", New Object() {company_id, company_key, strSql})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This is the non-blocking form of the same call, with strSql at the same position.
        ''' </summary>
        Public Function Beginfensavo_ex_Run_Conveyor_IN(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_Run_Conveyor_IN", New Object() {company_id, company_key, strSql}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply string, or throws the request's error.
        ''' </summary>
        Public Function Endfensavo_ex_Run_Conveyor_IN(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_Run_Conveyor_INAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_Run_Conveyor_INAsync(company_id, company_key, strSql, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_Run_Conveyor_INAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
            ' The lazy creation of the delegate means the first Async call for this operation
            ' allocates it and later calls reuse it.
            If (Me.fensavo_ex_Run_Conveyor_INOperationCompleted Is Nothing) Then
                Me.fensavo_ex_Run_Conveyor_INOperationCompleted = AddressOf Me.Onfensavo_ex_Run_Conveyor_INOperationCompleted
            End If
            ' The request starts and this method returns. The result comes back through
            ' fensavo_ex_Run_Conveyor_INCompleted.
            Me.InvokeAsync("fensavo_ex_Run_Conveyor_IN", New Object() {company_id, company_key, strSql}, Me.fensavo_ex_Run_Conveyor_INOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_Run_Conveyor_INOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the completed call is not reported anywhere.
            If (Not (Me.fensavo_ex_Run_Conveyor_INCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_Run_Conveyor_INCompleted(Me, New fensavo_ex_Run_Conveyor_INCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This reads a status by RFID. It shares the company-pair-plus-RFID shape with
        ''' fensavo_ex_find_palette but has its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_get_tempering_status", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_get_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String) As String
            ' The three values are sent in parameter order. The reply string is the only result.
            Dim results() As Object = Me.Invoke("fensavo_ex_get_tempering_status", New Object() {company_id, company_key, RFID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The non-blocking form sends the same three values.
        ''' </summary>
        Public Function Beginfensavo_ex_get_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_get_tempering_status", New Object() {company_id, company_key, RFID}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ex_get_tempering_status(ByVal asyncResult As System.IAsyncResult) As String
            ' This blocks until the call finishes. Errors from the request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_get_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_get_tempering_statusAsync(company_id, company_key, RFID, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_get_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal userState As Object)
            ' The delegate is set on first use and reused afterwards.
            If (Me.fensavo_ex_get_tempering_statusOperationCompleted Is Nothing) Then
                Me.fensavo_ex_get_tempering_statusOperationCompleted = AddressOf Me.Onfensavo_ex_get_tempering_statusOperationCompleted
            End If
            ' This returns at once. The status arrives in
            ' fensavo_ex_get_tempering_statusCompleted, whose UserState identifies the call.
            Me.InvokeAsync("fensavo_ex_get_tempering_status", New Object() {company_id, company_key, RFID}, Me.fensavo_ex_get_tempering_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_get_tempering_statusOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached.
            If (Not (Me.fensavo_ex_get_tempering_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_get_tempering_statusCompleted(Me, New fensavo_ex_get_tempering_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strStatus is the fourth value, sent after the RFID that selects the record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_set_tempering_status", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_set_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal strStatus As String) As String
            ' Index 2 is the RFID and index 3 the status string. Both are strings, so their order
            ' must be kept by hand.
            Dim results() As Object = Me.Invoke("fensavo_ex_set_tempering_status", New Object() {company_id, company_key, RFID, strStatus})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The same four values are used in the same order as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_ex_set_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal strStatus As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_set_tempering_status", New Object() {company_id, company_key, RFID, strStatus}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ex_set_tempering_status(ByVal asyncResult As System.IAsyncResult) As String
            ' The error of a failed set is rethrown here, not in
            ' Beginfensavo_ex_set_tempering_status.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_set_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal strStatus As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_set_tempering_statusAsync(company_id, company_key, RFID, strStatus, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_set_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID As String, ByVal strStatus As String, ByVal userState As Object)
            ' The completion delegate is created once and kept for later calls.
            If (Me.fensavo_ex_set_tempering_statusOperationCompleted Is Nothing) Then
                Me.fensavo_ex_set_tempering_statusOperationCompleted = AddressOf Me.Onfensavo_ex_set_tempering_statusOperationCompleted
            End If
            ' The call is started and not awaited. Its reply string comes through
            ' fensavo_ex_set_tempering_statusCompleted.
            Me.InvokeAsync("fensavo_ex_set_tempering_status", New Object() {company_id, company_key, RFID, strStatus}, Me.fensavo_ex_set_tempering_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_set_tempering_statusOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result of the set call is not reported.
            If (Not (Me.fensavo_ex_set_tempering_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_set_tempering_statusCompleted(Me, New fensavo_ex_set_tempering_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two RFID values are sent, RFID_source first and RFID_target second. The service receives
        ''' them as separately named elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mes-service.example/ws/Service1/fensavo_ex_update_tempering_status", RequestNamespace:="http://www.mes-service.example/ws/Service1", ResponseNamespace:="http://www.mes-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_ex_update_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID_source As String, ByVal RFID_target As String) As String
            ' RFID_source is at index 2 and RFID_target at index 3. Swapping them in the array
            ' would exchange which RFID the service treats as source, with no type error to catch
            ' it.
            Dim results() As Object = Me.Invoke("fensavo_ex_update_tempering_status", New Object() {company_id, company_key, RFID_source, RFID_target})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The source and target keep the same positions as in the blocking call.
        ''' </summary>
        Public Function Beginfensavo_ex_update_tempering_status(ByVal company_id As String, ByVal company_key As String, ByVal RFID_source As String, ByVal RFID_target As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_ex_update_tempering_status", New Object() {company_id, company_key, RFID_source, RFID_target}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_ex_update_tempering_status(ByVal asyncResult As System.IAsyncResult) As String
            ' This blocks if the call is still running, and rethrows any error it ended with.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_ex_update_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID_source As String, ByVal RFID_target As String)
            ' This forwards to the overload below with Nothing as the user state.
            Me.fensavo_ex_update_tempering_statusAsync(company_id, company_key, RFID_source, RFID_target, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_ex_update_tempering_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal RFID_source As String, ByVal RFID_target As String, ByVal userState As Object)
            ' The delegate is created on the first Async call of this operation only.
            If (Me.fensavo_ex_update_tempering_statusOperationCompleted Is Nothing) Then
                Me.fensavo_ex_update_tempering_statusOperationCompleted = AddressOf Me.Onfensavo_ex_update_tempering_statusOperationCompleted
            End If
            ' This returns immediately. The reply arrives in
            ' fensavo_ex_update_tempering_statusCompleted on the context captured at this call.
            Me.InvokeAsync("fensavo_ex_update_tempering_status", New Object() {company_id, company_key, RFID_source, RFID_target}, Me.fensavo_ex_update_tempering_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_ex_update_tempering_statusOperationCompleted(ByVal arg As Object)
            ' This checks the event's hidden backing field. When no handler is attached, no event
            ' arguments are created and the outcome is dropped.
            If (Not (Me.fensavo_ex_update_tempering_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_ex_update_tempering_statusCompleted(Me, New fensavo_ex_update_tempering_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
