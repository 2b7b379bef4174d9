' Client-side SOAP proxy members for a set of remote operations: one looks up warehouse locations
' by part number, several create material reports, and three fetch work-order materials as
' DataSets. Each operation comes in three calling styles on the inherited SoapHttpClientProtocol:
' a blocking function, a Begin/End pair and an event-based Async overload pair. Only the blocking
' function carries the SoapDocumentMethod attribute, and the other styles pass the same
' method-name string so the base class reuses that function's metadata for serialization. The
' Async overloads create a completion delegate on first use, store it in a per-operation field and
' later use it to raise that operation's Completed event. A Begin call must come before its End
' call, and End must get the IAsyncResult that Begin returned.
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
        ''' Blocking call that sends strPart_no as the only child element of a wrapped, literal
        ''' request and reads a DataSet back. Unlike the other operations here, it sends no company
        ''' id or key. The action string is built from two literals joined with &amp;, so splitting
        ''' the line changes nothing, but a stray character at the join changes the action sent to
        ''' the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_warehouse_location_from_Monitor" & _
            "_with_qty_by_part_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no(ByVal strPart_no As String) As System.Data.DataSet
            ' Invoke looks up the call's metadata by this name string, so it must stay identical
            ' to the function's own name. If only one of them is renamed, Invoke fails with an
            ' ArgumentException before any request is sent. SOAP faults surface as SoapException
            ' and transport failures as WebException, and nothing here catches them.
            Dim results() As Object = Me.Invoke("fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no", New Object() {strPart_no})
            ' results(0) holds the deserialized return value. CType turns Nothing into Nothing
            ' without throwing, so when the response carries no DataSet the caller receives
            ' Nothing and must check for it.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Sends the same single-value request without blocking and returns at once. The callback
        ''' runs when the response arrives, and asyncState travels on the returned IAsyncResult
        ''' rather than to the server.
        ''' </summary>
        Public Function Beginfensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no(ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no", New Object() {strPart_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must get the IAsyncResult from the matching Begin call. EndInvoke waits if the request
        ''' is still running, and any fault or transport error is thrown here, not from Begin.
        ''' </summary>
        Public Function Endfensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards Nothing as user state, so every Completed event from calls started through this
        ''' overload carries Nothing in UserState and cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noAsync(ByVal strPart_no As String)
            Me.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noAsync(strPart_no, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noAsync(ByVal strPart_no As String, ByVal userState As Object)
            ' The delegate is created only on the first event-based call and kept in the field.
            ' Later calls reuse it instead of binding a new delegate per request.
            If (Me.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted = AddressOf Me.Onfensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback, and with it the Completed event, runs on that context, for example a
            ' form's UI thread. userState comes back unchanged in the event arguments and can also
            ' be passed to CancelAsync to cancel this call.
            Me.InvokeAsync("fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no", New Object() {strPart_no}, Me.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Target of the cached delegate. The base class calls it with an InvokeCompletedEventArgs
        ''' once the response, a failure or a cancellation is known.
        ''' </summary>
        Private Sub Onfensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted(ByVal arg As Object)
            ' Reads the event's implicit backing field so no argument object is built when no
            ' handler is attached.
            If (Not (Me.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEvent) Is Nothing) Then
                ' The cast matches the argument type InvokeAsync hands to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged. A fault
                ' therefore reaches handlers in Error instead of being thrown, and handlers have
                ' to check it before using the results.
                RaiseEvent fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompleted(Me, New fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking material-report call with nine string values. strQty goes out as the exact text
        ''' supplied, so number formatting and the decimal separator are the caller's choice, and
        ''' nothing here parses or validates it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String) As String
            ' The serializer writes array elements in parameter order. company_id is index 0 and
            ' strErp_reporting_resource is index 8, so reordering the array without reordering the
            ' parameters sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_create_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource})
            ' The string reply is returned as is. Any status text inside it is for the caller to
            ' read, and a missing reply arrives as Nothing.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' callback and asyncState follow the nine request values and are used only locally. They
        ''' are never serialized into the request.
        ''' </summary>
        Public Function Beginfensavo_create_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The String cast fits because the IAsyncResult comes from this operation's own Begin
        ''' call, whose response holds a string.
        ''' </summary>
        Public Function Endfensavo_create_material_reporting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Calls started through this overload raise events whose UserState is Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_create_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String)
            Me.fensavo_create_material_reportingAsync(company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, Nothing)
        End Sub

        Public Overloads Sub fensavo_create_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal userState As Object)
            ' Each operation has its own cached delegate field, so this call's completion reaches
            ' only its own handler and raises only its own event, even when other operations are
            ' running at the same time.
            If (Me.fensavo_create_material_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_create_material_reportingOperationCompleted = AddressOf Me.Onfensavo_create_material_reportingOperationCompleted
            End If
            ' Uses the same nine values in the same order as the blocking call. InvokeAsync
            ' returns at once, and errors arrive later in the event's Error rather than as an
            ' exception here.
            Me.InvokeAsync("fensavo_create_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource}, Me.fensavo_create_material_reportingOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per finished event-based call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub Onfensavo_create_material_reportingOperationCompleted(ByVal arg As Object)
            ' If nobody handles the event, the outcome, including any error, is discarded without
            ' notice.
            If (Not (Me.fensavo_create_material_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the same results array that the blocking form reads at
                ' index 0.
                RaiseEvent fensavo_create_material_reportingCompleted(Me, New fensavo_create_material_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Extended report call: the nine values of the plain report call followed by seven more.
        ''' The last, reporting_record_link, is the only Integer, so it is written as a number,
        ''' while every other value, even op_no, goes out as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_reporting_16_1_118", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_reporting_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal work_order_no As String, ByVal ManufactOrderLineNo As String, ByVal part_no As String, ByVal op_no As String, ByVal ComponentLineNo As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer) As String
            ' Positions in this array: work_order_no 9, ManufactOrderLineNo 10, part_no 11, op_no
            ' 12, ComponentLineNo 13, reporting_source 14 and reporting_record_link 15, sixteen
            ' values in all. Adding or swapping a parameter requires the same change in the Begin
            ' and Async arrays below.
            Dim results() As Object = Me.Invoke("fensavo_create_material_reporting_16_1_118", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, work_order_no, ManufactOrderLineNo, part_no, op_no, ComponentLineNo, reporting_source, reporting_record_link})
            ' A missing reply comes back as Nothing, the same as in the other string-returning
            ' calls.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Takes eighteen arguments: the sixteen request values, then callback and asyncState,
        ''' which stay local.
        ''' </summary>
        Public Function Beginfensavo_create_material_reporting_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal work_order_no As String, ByVal ManufactOrderLineNo As String, ByVal part_no As String, ByVal op_no As String, ByVal ComponentLineNo As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array literal repeats the blocking call's order and must be kept in step with it
            ' by hand.
            Return Me.BeginInvoke("fensavo_create_material_reporting_16_1_118", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, work_order_no, ManufactOrderLineNo, part_no, op_no, ComponentLineNo, reporting_source, reporting_record_link}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Any fault from the server is thrown from this End call.
        ''' </summary>
        Public Function Endfensavo_create_material_reporting_16_1_118(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Forwards all sixteen values and adds Nothing as the seventeenth argument, the user
        ''' state.
        ''' </summary>
        Public Overloads Sub fensavo_create_material_reporting_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal work_order_no As String, ByVal ManufactOrderLineNo As String, ByVal part_no As String, ByVal op_no As String, ByVal ComponentLineNo As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer)
            Me.fensavo_create_material_reporting_16_1_118Async(company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, work_order_no, ManufactOrderLineNo, part_no, op_no, ComponentLineNo, reporting_source, reporting_record_link, Nothing)
        End Sub

        Public Overloads Sub fensavo_create_material_reporting_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal work_order_no As String, ByVal ManufactOrderLineNo As String, ByVal part_no As String, ByVal op_no As String, ByVal ComponentLineNo As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal userState As Object)
            ' Lazily binds this operation's completion handler on the first event-based call.
            If (Me.fensavo_create_material_reporting_16_1_118OperationCompleted Is Nothing) Then
                Me.fensavo_create_material_reporting_16_1_118OperationCompleted = AddressOf Me.Onfensavo_create_material_reporting_16_1_118OperationCompleted
            End If
            ' The sixteen-value array here must match the blocking call's order. Only the name
            ' string ties it to the attributed function's metadata.
            Me.InvokeAsync("fensavo_create_material_reporting_16_1_118", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, work_order_no, ManufactOrderLineNo, part_no, op_no, ComponentLineNo, reporting_source, reporting_record_link}, Me.fensavo_create_material_reporting_16_1_118OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_create_material_reporting_16_1_118OperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is subscribed to this operation's
            ' event.
            If (Not (Me.fensavo_create_material_reporting_16_1_118CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on together with Results, so a handler can tell a
                ' failed or cancelled call from a finished one.
                RaiseEvent fensavo_create_material_reporting_16_1_118Completed(Me, New fensavo_create_material_reporting_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Report variant whose twelve values are the nine common ones followed by intOp_number,
        ''' strWo_no and strMaterial. Here the operation number is an Integer and goes out as a
        ''' number, unlike op_no in the sixteen-value variant, which is text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_material_reporting_15_2_159", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_material_reporting_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal intOp_number As Integer, ByVal strWo_no As String, ByVal strMaterial As String) As String
            ' Worked positions: intOp_number is index 9, strWo_no 10 and strMaterial 11. The
            ' server reads them by element name, so the array order must stay equal to the
            ' parameter order.
            Dim results() As Object = Me.Invoke("fensavo_create_material_reporting_15_2_159", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, intOp_number, strWo_no, strMaterial})
            ' Only the return value is read. Any other entries in results are ignored.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Request values first, then callback and asyncState, fourteen arguments in all.
        ''' </summary>
        Public Function Beginfensavo_create_material_reporting_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal intOp_number As Integer, ByVal strWo_no As String, ByVal strMaterial As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_material_reporting_15_2_159", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, intOp_number, strWo_no, strMaterial}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Use only with the IAsyncResult returned by the Begin call just above. The call waits if
        ''' the request has not finished.
        ''' </summary>
        Public Function Endfensavo_create_material_reporting_15_2_159(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Passes Nothing as user state, so all calls started here share the same UserState in
        ''' their events.
        ''' </summary>
        Public Overloads Sub fensavo_create_material_reporting_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal intOp_number As Integer, ByVal strWo_no As String, ByVal strMaterial As String)
            Me.fensavo_create_material_reporting_15_2_159Async(company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, intOp_number, strWo_no, strMaterial, Nothing)
        End Sub

        Public Overloads Sub fensavo_create_material_reporting_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal intOp_number As Integer, ByVal strWo_no As String, ByVal strMaterial As String, ByVal userState As Object)
            ' The first call stores the handler delegate. Later calls find the field already set
            ' and skip the assignment.
            If (Me.fensavo_create_material_reporting_15_2_159OperationCompleted Is Nothing) Then
                Me.fensavo_create_material_reporting_15_2_159OperationCompleted = AddressOf Me.Onfensavo_create_material_reporting_15_2_159OperationCompleted
            End If
            ' Sends the twelve values without blocking. A failure shows up in the Completed
            ' event's Error and is not thrown to this caller.
            Me.InvokeAsync("fensavo_create_material_reporting_15_2_159", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, intOp_number, strWo_no, strMaterial}, Me.fensavo_create_material_reporting_15_2_159OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_create_material_reporting_15_2_159OperationCompleted(ByVal arg As Object)
            ' Leaves the result unused when no handler is attached.
            If (Not (Me.fensavo_create_material_reporting_15_2_159CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed on without being looked at here.
                RaiseEvent fensavo_create_material_reporting_15_2_159Completed(Me, New fensavo_create_material_reporting_15_2_159CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking retrieval of work-order materials with six string values, returning a DataSet.
        ''' Unlike the report calls, the second text value is named card_no, and strRow_no is sent
        ''' as text, so any row numbering format is passed through as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_materials_15_2_161", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_materials_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String) As System.Data.DataSet
            ' Order: company_id 0, company_key 1, card_no 2, strTO_no 3, strErp_connection_type 4,
            ' strRow_no 5.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_15_2_161", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no})
            ' An absent DataSet comes back as Nothing. Callers that read Tables straight away will
            ' hit a NullReferenceException in that case.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Eight arguments: six request values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_materials_15_2_161(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_materials_15_2_161", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The DataSet cast matches what this operation's blocking form returns. Faults are thrown
        ''' here.
        ''' </summary>
        Public Function Endfensavo_get_work_order_materials_15_2_161(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Calls started through this overload raise events with UserState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_materials_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String)
            Me.fensavo_get_work_order_materials_15_2_161Async(company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_work_order_materials_15_2_161Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal userState As Object)
            ' Creates and stores this operation's completion delegate only once.
            If (Me.fensavo_get_work_order_materials_15_2_161OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_15_2_161OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_15_2_161OperationCompleted
            End If
            ' Runs the six-value request in the background. The Completed event fires later on the
            ' captured context.
            Me.InvokeAsync("fensavo_get_work_order_materials_15_2_161", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no}, Me.fensavo_get_work_order_materials_15_2_161OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_work_order_materials_15_2_161OperationCompleted(ByVal arg As Object)
            ' No handler means the outcome is dropped.
            If (Not (Me.fensavo_get_work_order_materials_15_2_161CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged.
                RaiseEvent fensavo_get_work_order_materials_15_2_161Completed(Me, New fensavo_get_work_order_materials_15_2_161CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same six values as the previous retrieval call with p_order added as a seventh. p_order
        ''' is an Integer and goes out as a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_materials_16_1_23", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_materials_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer) As System.Data.DataSet
            ' p_order sits at index 6, directly after strRow_no at 5. Seven values in all.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_16_1_23", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order})
            ' The DataSet is returned as deserialized. A missing one comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Nine arguments: seven request values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_materials_16_1_23(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_materials_16_1_23", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for and returns the DataSet of the request that Begin started, and rethrows any
        ''' fault from it.
        ''' </summary>
        Public Function Endfensavo_get_work_order_materials_16_1_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Adds Nothing as user state after p_order.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_materials_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer)
            Me.fensavo_get_work_order_materials_16_1_23Async(company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_work_order_materials_16_1_23Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal userState As Object)
            ' The delegate field is checked and filled before InvokeAsync needs it, so InvokeAsync
            ' always gets a bound handler.
            If (Me.fensavo_get_work_order_materials_16_1_23OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_16_1_23OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_16_1_23OperationCompleted
            End If
            ' The seven-value array must match the blocking call, p_order included, at index 6.
            Me.InvokeAsync("fensavo_get_work_order_materials_16_1_23", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order}, Me.fensavo_get_work_order_materials_16_1_23OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_work_order_materials_16_1_23OperationCompleted(ByVal arg As Object)
            ' Avoids building arguments when no subscriber exists.
            If (Not (Me.fensavo_get_work_order_materials_16_1_23CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw results array. A fault is delivered in Error.
                RaiseEvent fensavo_get_work_order_materials_16_1_23Completed(Me, New fensavo_get_work_order_materials_16_1_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Retrieval call with eight values: the seven of the previous call plus
        ''' ManufactOrderLineNo. p_order keeps index 6, and the new string takes index 7.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_materials_16_1_80", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_materials_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal ManufactOrderLineNo As String) As System.Data.DataSet
            ' Worked order: strRow_no 5, p_order 6, ManufactOrderLineNo 7. Swapping the last two
            ' would put an integer element where the text element is expected.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_materials_16_1_80", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order, ManufactOrderLineNo})
            ' The result is cast from results(0), and Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Ten arguments: eight request values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_get_work_order_materials_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal ManufactOrderLineNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_work_order_materials_16_1_80", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order, ManufactOrderLineNo}, callback, asyncState)
        End Function

        ''' <summary>
        ''' The End call for the eight-value retrieval. It needs the IAsyncResult from its own
        ''' Begin.
        ''' </summary>
        Public Function Endfensavo_get_work_order_materials_16_1_80(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards the eight values with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_work_order_materials_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal ManufactOrderLineNo As String)
            Me.fensavo_get_work_order_materials_16_1_80Async(company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order, ManufactOrderLineNo, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_work_order_materials_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal strTO_no As String, ByVal strErp_connection_type As String, ByVal strRow_no As String, ByVal p_order As Integer, ByVal ManufactOrderLineNo As String, ByVal userState As Object)
            ' Binds this operation's handler on first use only.
            If (Me.fensavo_get_work_order_materials_16_1_80OperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_materials_16_1_80OperationCompleted = AddressOf Me.Onfensavo_get_work_order_materials_16_1_80OperationCompleted
            End If
            ' Same eight values in the same order as the blocking form.
            Me.InvokeAsync("fensavo_get_work_order_materials_16_1_80", New Object() {company_id, company_key, card_no, strTO_no, strErp_connection_type, strRow_no, p_order, ManufactOrderLineNo}, Me.fensavo_get_work_order_materials_16_1_80OperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_get_work_order_materials_16_1_80OperationCompleted(ByVal arg As Object)
            ' Returns without raising when nothing is subscribed.
            If (Not (Me.fensavo_get_work_order_materials_16_1_80CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for this operation's own event type.
                RaiseEvent fensavo_get_work_order_materials_16_1_80Completed(Me, New fensavo_get_work_order_materials_16_1_80CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Object report call with eleven string values: the nine common ones, then strEnd_time and
        ''' strMaterial_part_no. strEnd_time goes out as text, so its date and time format is
        ''' whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_FENBENIX_object_material_reporting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_FENBENIX_object_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strEnd_time As String, ByVal strMaterial_part_no As String) As String
            ' strEnd_time is index 9 and strMaterial_part_no index 10. Eleven values in all.
            Dim results() As Object = Me.Invoke("fensavo_create_FENBENIX_object_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, strEnd_time, strMaterial_part_no})
            ' The reply string, or Nothing if none came back.
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Thirteen arguments: eleven request values, then callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_create_FENBENIX_object_material_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strEnd_time As String, ByVal strMaterial_part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_FENBENIX_object_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, strEnd_time, strMaterial_part_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any error from the request started by the matching Begin call.
        ''' </summary>
        Public Function Endfensavo_create_FENBENIX_object_material_reporting(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Calls started through this overload carry Nothing as UserState in their events.
        ''' </summary>
        Public Overloads Sub fensavo_create_FENBENIX_object_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strEnd_time As String, ByVal strMaterial_part_no As String)
            Me.fensavo_create_FENBENIX_object_material_reportingAsync(company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, strEnd_time, strMaterial_part_no, Nothing)
        End Sub

        Public Overloads Sub fensavo_create_FENBENIX_object_material_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWarehouse_location As String, ByVal strQty As String, ByVal strScrap_reason As String, ByVal strBatch_no As String, ByVal strCard_no As String, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strEnd_time As String, ByVal strMaterial_part_no As String, ByVal userState As Object)
            ' Stores the delegate only once, so repeated calls neither rebind it nor drop a
            ' handler that is already set.
            If (Me.fensavo_create_FENBENIX_object_material_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_create_FENBENIX_object_material_reportingOperationCompleted = AddressOf Me.Onfensavo_create_FENBENIX_object_material_reportingOperationCompleted
            End If
            ' The argument order must match the blocking FENBENIX reporting call.
            Me.InvokeAsync("fensavo_create_FENBENIX_object_material_reporting", New Object() {company_id, company_key, strWarehouse_location, strQty, strScrap_reason, strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, strEnd_time, strMaterial_part_no}, Me.fensavo_create_FENBENIX_object_material_reportingOperationCompleted, userState)
        End Sub

        Private Sub Onfensavo_create_FENBENIX_object_material_reportingOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, and the outcome is lost.
            If (Not (Me.fensavo_create_FENBENIX_object_material_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into this operation's event arguments, with Error set
                ' when the call failed.
                RaiseEvent fensavo_create_FENBENIX_object_material_reportingCompleted(Me, New fensavo_create_FENBENIX_object_material_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
