' Client-side calls to a remote SOAP web service. The operations update a dashboard object, read a
' load-balancing status string, report a good quantity against the latest order on a machine,
' fetch material and planned-order data sets, get the next order waiting for a machine, and query
' internal-activity checklists. Each operation comes in three calling styles that build the same
' positional argument array: a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, and an event-based Async form. In the Async form, InvokeAsync reports back through a
' per-operation callback delegate, and that callback raises a Completed event. Every operation
' except the status query sends company_id and company_key as its first two arguments. A Begin
' call must later be finished by the matching End call, and an Async call reports only to handlers
' already attached to its Completed event.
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
        ''' This is the completion callback that InvokeAsync runs once a call finishes. The base
        ''' class hands it an Object, so the CType recovers the InvokeCompletedEventArgs that
        ''' carries the raw result array, any error, the cancellation flag and the caller's
        ''' userState.
        ''' </summary>
        Private Sub Onfensavo_update_dashboard_objects_20_0_14OperationCompleted(ByVal arg As Object)
            ' The backing field of the event is Nothing while no handler is attached. In that case
            ' no event args are built and the finished call's outcome is dropped without notice.
            If (Not (Me.fensavo_update_dashboard_objects_20_0_14CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a failed or
                ' cancelled call still reaches subscribers through this event rather than as a
                ' thrown exception.
                RaiseEvent fensavo_update_dashboard_objects_20_0_14Completed(Me, New fensavo_update_dashboard_objects_20_0_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with Wrapped parameter style puts the arguments inside one request element
        ''' named for the operation, in the request namespace. Each VB parameter name becomes the
        ''' name of its XML child element, so renaming a parameter changes what is sent on the wire.
        ''' The action string must stay identical to the one the service declares.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_objects_20_0_24", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_objects_20_0_24(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal color_when_no_production As String) As Boolean
            ' Invoke looks up this client method by the name in the string, serializes the 26
            ' values in array order against that method's parameters, and blocks until the reply
            ' arrives. A SOAP fault returned by the server surfaces here as an exception. The
            ' array must keep exactly the order of the signature above: header_text_size, for
            ' example, is index 15 and must stay a Double.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_objects_20_0_24", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data, color_when_no_production})
            ' results(0) holds the operation's return value. Because the array is typed Object,
            ' CType converts it to Boolean, and with Option Strict Off a missing value (Nothing)
            ' becomes False rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This returns at once with an IAsyncResult. When the exchange ends, the callback is
        ''' invoked with that same object, and asyncState can be read back from its AsyncState
        ''' property. The argument array is built exactly as in the blocking version so that both
        ''' forms send identical requests.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_objects_20_0_24(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal color_when_no_production As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_objects_20_0_24", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data, color_when_no_production}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by Beginfensavo_update_dashboard_objects_20_0_24,
        ''' not one from another operation.
        ''' </summary>
        Public Function Endfensavo_update_dashboard_objects_20_0_24(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' If the call has not yet finished, EndInvoke waits for it. Any transport error or
            ' SOAP fault from the exchange is rethrown here rather than inside BeginInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the Completed event reports UserState as
        ''' Nothing. Overlapping calls started this way cannot be told apart inside a handler.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_24Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal color_when_no_production As String)
            Me.fensavo_update_dashboard_objects_20_0_24Async(company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data, color_when_no_production, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_24Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal color_when_no_production As String, ByVal userState As Object)
            ' The callback delegate is created on the first Async call only. It is kept in the
            ' field and reused for every later call on this instance, so each call is routed to
            ' the same completion method.
            If (Me.fensavo_update_dashboard_objects_20_0_24OperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_objects_20_0_24OperationCompleted = AddressOf Me.Onfensavo_update_dashboard_objects_20_0_24OperationCompleted
            End If
            ' InvokeAsync returns without waiting. Completion is posted back through the
            ' synchronization context that was current when the call started, for example the UI
            ' thread in a forms application, and that is where the completion method and any event
            ' handlers run.
            Me.InvokeAsync("fensavo_update_dashboard_objects_20_0_24", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data, color_when_no_production}, Me.fensavo_update_dashboard_objects_20_0_24OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion method belongs to the 26-argument dashboard update. The Boolean result
        ''' is still inside invokeArgs.Results when it is handed to the event args, and is not
        ''' unwrapped here.
        ''' </summary>
        Private Sub Onfensavo_update_dashboard_objects_20_0_24OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_dashboard_objects_20_0_24CompletedEvent) Is Nothing) Then
                ' The cast succeeds only because InvokeAsync always passes an
                ' InvokeCompletedEventArgs to the delegate it was given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_dashboard_objects_20_0_24Completed(Me, New fensavo_update_dashboard_objects_20_0_24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The status operation takes no arguments, so its wrapped request element is sent empty,
        ''' with no company_id or company_key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_load_balancing_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_load_balancing_status() As String
            ' New Object(-1) {} declares an array with upper bound -1, which means zero elements.
            ' That matches the empty parameter list, so Invoke serializes no child values.
            Dim results() As Object = Me.Invoke("fensavo_load_balancing_status", New Object(-1) {})
            ' The reply is converted to String. A reply without a value gives Nothing, not an
            ' empty string, so callers should test for Nothing before using the text.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_load_balancing_status(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This uses the same zero-element array as the blocking form. The callback and
            ' asyncState are the only other inputs.
            Return Me.BeginInvoke("fensavo_load_balancing_status", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_load_balancing_status(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the status reply is in, then returns the result array, whose
            ' first element is the string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_load_balancing_statusAsync()
            ' This forwards Nothing as userState, so completions of overlapping status requests
            ' all report UserState as Nothing.
            Me.fensavo_load_balancing_statusAsync(Nothing)
        End Sub
        
        Public Overloads Sub fensavo_load_balancing_statusAsync(ByVal userState As Object)
            ' The delegate is created lazily, so only the first status request on this instance
            ' allocates it.
            If (Me.fensavo_load_balancing_statusOperationCompleted Is Nothing) Then
                Me.fensavo_load_balancing_statusOperationCompleted = AddressOf Me.Onfensavo_load_balancing_statusOperationCompleted
            End If
            ' This starts the request and returns immediately. The string result reaches callers
            ' only through the status Completed event, raised from the method below.
            Me.InvokeAsync("fensavo_load_balancing_status", New Object(-1) {}, Me.fensavo_load_balancing_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_load_balancing_statusOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the status result is discarded.
            If (Not (Me.fensavo_load_balancing_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_load_balancing_statusCompleted(Me, New fensavo_load_balancing_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The report operation sends seven values. good_qty is a Double and is serialized in XML's
        ''' decimal form, while the other six are strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_on_latest_order", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_on_latest_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal order_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal note As String) As Boolean
            ' The order is company_id, company_key, machine_id, order_no, good_qty, employee,
            ' note. Swapping two string arguments compiles without error but sends each value
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_report_on_latest_order", New Object() {company_id, company_key, machine_id, order_no, good_qty, employee, note})
            ' The Boolean returned by the service is unboxed here, and a reply without a value
            ' yields False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_report_on_latest_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal order_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same seven-value array as the blocking call.
            Return Me.BeginInvoke("fensavo_report_on_latest_order", New Object() {company_id, company_key, machine_id, order_no, good_qty, employee, note}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_on_latest_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is False when the reply lacks a value, just as in the blocking form.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_report_on_latest_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal order_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal note As String)
            ' userState is Nothing here, so a handler cannot match this completion to a particular
            ' report call.
            Me.fensavo_report_on_latest_orderAsync(company_id, company_key, machine_id, order_no, good_qty, employee, note, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_on_latest_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal order_no As String, ByVal good_qty As Double, ByVal employee As String, ByVal note As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous report only, then reused.
            If (Me.fensavo_report_on_latest_orderOperationCompleted Is Nothing) Then
                Me.fensavo_report_on_latest_orderOperationCompleted = AddressOf Me.Onfensavo_report_on_latest_orderOperationCompleted
            End If
            ' The report starts in the background. Its Boolean outcome arrives only through the
            ' report Completed event.
            Me.InvokeAsync("fensavo_report_on_latest_order", New Object() {company_id, company_key, machine_id, order_no, good_qty, employee, note}, Me.fensavo_report_on_latest_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_on_latest_orderOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the report's outcome, including any error, is dropped.
            If (Not (Me.fensavo_report_on_latest_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_on_latest_orderCompleted(Me, New fensavo_report_on_latest_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The materials operation takes erp_resource and then p_order as an Integer ahead of wo
        ''' and op. The result is a DataSet rather than a single value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_pyramid_materials_ws", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_pyramid_materials_ws(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal p_order As Integer, ByVal wo As String, ByVal op As String) As System.Data.DataSet
            ' The six values go in signature order p_order, wo, op. The reply is deserialized into
            ' a DataSet, whose tables and columns come from the schema carried in the response,
            ' not from anything declared in this client.
            Dim results() As Object = Me.Invoke("fensavo_pyramid_materials_ws", New Object() {company_id, company_key, erp_resource, p_order, wo, op})
            ' CType casts the deserialized object to DataSet. If the reply has no value, the cast
            ' returns Nothing, so callers must check for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_pyramid_materials_ws(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal p_order As Integer, ByVal wo As String, ByVal op As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must build the same p_order, wo, op order as the blocking call.
            Return Me.BeginInvoke("fensavo_pyramid_materials_ws", New Object() {company_id, company_key, erp_resource, p_order, wo, op}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_pyramid_materials_ws(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This gives the same DataSet cast as the blocking form, after EndInvoke has waited
            ' for the reply and rethrown any failure.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_pyramid_materials_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal p_order As Integer, ByVal wo As String, ByVal op As String)
            ' This forwards the call with Nothing as userState.
            Me.fensavo_pyramid_materials_wsAsync(company_id, company_key, erp_resource, p_order, wo, op, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_pyramid_materials_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal p_order As Integer, ByVal wo As String, ByVal op As String, ByVal userState As Object)
            ' The callback field is filled once per instance on first use.
            If (Me.fensavo_pyramid_materials_wsOperationCompleted Is Nothing) Then
                Me.fensavo_pyramid_materials_wsOperationCompleted = AddressOf Me.Onfensavo_pyramid_materials_wsOperationCompleted
            End If
            ' The array keeps p_order in third place after company_id and company_key plus
            ' erp_resource, that is index 3, matching this method's own signature.
            Me.InvokeAsync("fensavo_pyramid_materials_ws", New Object() {company_id, company_key, erp_resource, p_order, wo, op}, Me.fensavo_pyramid_materials_wsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_pyramid_materials_wsOperationCompleted(ByVal arg As Object)
            ' The materials DataSet stays inside invokeArgs.Results when it is passed on to the
            ' event args.
            If (Not (Me.fensavo_pyramid_materials_wsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_pyramid_materials_wsCompleted(Me, New fensavo_pyramid_materials_wsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation adds strURL as a seventh string argument after p_order. The value is sent
        ''' like any other parameter, and nothing in this client opens or checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_Pyramid_planned_orders_to_materials_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_Pyramid_planned_orders_to_materials_ds(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal wo As String, ByVal op As String, ByVal p_order As Integer, ByVal strURL As String) As System.Data.DataSet
            ' Argument order here is wo, op, p_order, unlike fensavo_pyramid_materials_ws, which
            ' sends p_order, wo, op. Each array must follow its own method's declared parameter
            ' order, because Invoke pairs the values with that signature by position and never by
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_Pyramid_planned_orders_to_materials_ds", New Object() {company_id, company_key, erp_resource, wo, op, p_order, strURL})
            ' The reply is cast to DataSet. As with the other DataSet calls, it is Nothing when
            ' the reply has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_Pyramid_planned_orders_to_materials_ds(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal wo As String, ByVal op As String, ByVal p_order As Integer, ByVal strURL As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form repeats the wo, op, p_order order of the blocking call, so both forms
            ' send identical requests.
            Return Me.BeginInvoke("fensavo_Pyramid_planned_orders_to_materials_ds", New Object() {company_id, company_key, erp_resource, wo, op, p_order, strURL}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_Pyramid_planned_orders_to_materials_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows any failure from the exchange before the cast runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_Pyramid_planned_orders_to_materials_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal wo As String, ByVal op As String, ByVal p_order As Integer, ByVal strURL As String)
            ' The seven arguments are forwarded unchanged, and Nothing is added as userState.
            Me.fensavo_Pyramid_planned_orders_to_materials_dsAsync(company_id, company_key, erp_resource, wo, op, p_order, strURL, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order in this array follows this method's signature, not the one used by
        ''' fensavo_pyramid_materials_wsAsync.
        ''' </summary>
        Public Overloads Sub fensavo_Pyramid_planned_orders_to_materials_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal erp_resource As String, ByVal wo As String, ByVal op As String, ByVal p_order As Integer, ByVal strURL As String, ByVal userState As Object)
            ' The delegate is created lazily and reused for later planned-order requests on this
            ' instance.
            If (Me.fensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted Is Nothing) Then
                Me.fensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted = AddressOf Me.Onfensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_Pyramid_planned_orders_to_materials_ds", New Object() {company_id, company_key, erp_resource, wo, op, p_order, strURL}, Me.fensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the planned-order DataSet is discarded.
            If (Not (Me.fensavo_Pyramid_planned_orders_to_materials_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_Pyramid_planned_orders_to_materials_dsCompleted(Me, New fensavo_Pyramid_planned_orders_to_materials_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation needs only the company credentials and machine_id, and returns its answer
        ''' as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_next_order_waiting_for_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_next_order_waiting_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' A three-element array is sent in signature order. The call blocks until the DataSet
            ' reply is deserialized or a fault is thrown.
            Dim results() As Object = Me.Invoke("fensavo_get_next_order_waiting_for_machine", New Object() {company_id, company_key, machine_id})
            ' The cast gives Nothing for a reply without a value. Any empty result set is left for
            ' the caller to read from the DataSet's tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_next_order_waiting_for_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form builds the same three-element array.
            Return Me.BeginInvoke("fensavo_get_next_order_waiting_for_machine", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_next_order_waiting_for_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is cast only after EndInvoke has confirmed the call completed without
            ' error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_next_order_waiting_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' userState is Nothing here, so concurrent requests for different machines cannot be
            ' told apart in the handler unless each caller supplies its own state through the
            ' other overload.
            Me.fensavo_get_next_order_waiting_for_machineAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results arrive through fensavo_get_next_order_waiting_for_machineCompleted, which must
        ''' be subscribed before the call finishes.
        ''' </summary>
        Public Overloads Sub fensavo_get_next_order_waiting_for_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards.
            If (Me.fensavo_get_next_order_waiting_for_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_next_order_waiting_for_machineOperationCompleted = AddressOf Me.Onfensavo_get_next_order_waiting_for_machineOperationCompleted
            End If
            ' The request is started in the background with userState attached. That same object
            ' comes back in the Completed event args, and it is also the key passed to CancelAsync
            ' to cancel this particular call.
            Me.InvokeAsync("fensavo_get_next_order_waiting_for_machine", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_next_order_waiting_for_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_next_order_waiting_for_machineOperationCompleted(ByVal arg As Object)
            ' No event args are built, and the DataSet is dropped, when nothing has subscribed.
            If (Not (Me.fensavo_get_next_order_waiting_for_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_next_order_waiting_for_machineCompleted(Me, New fensavo_get_next_order_waiting_for_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The checklist query takes paired from_ and to_ bounds for department, zone, category,
        ''' machine, part, status, type, activity and wo, plus start_date and stop_date. All of
        ''' these are strings, so no range or date format is checked here. rows is an Integer array
        ''' and the result is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_checklist_action_id_16_1_66", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_checklist_action_id_16_1_66(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String) As System.Data.DataSet
            ' The array has 23 elements, and rows occupies index 18 as a single element holding
            ' the whole Integer array. For example, rows = {1, 2, 3} still adds one entry, not
            ' three. Bounds left in the wrong order are sent as given, because nothing here
            ' compares from_ with to_.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_checklist_action_id_16_1_66", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo})
            ' The checklist DataSet is returned as deserialized. It is Nothing if the reply has no
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_checklist_action_id_16_1_66(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same 23 values, with rows again at index 18.
            Return Me.BeginInvoke("fensavo_get_internal_activity_checklist_action_id_16_1_66", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_checklist_action_id_16_1_66(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if needed and rethrows any fault before the result array is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_id_16_1_66Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String)
            ' This overload adds Nothing as userState and forwards the 23 arguments in their
            ' original order.
            Me.fensavo_get_internal_activity_checklist_action_id_16_1_66Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_id_16_1_66Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal userState As Object)
            ' The delegate field is filled only once per instance.
            If (Me.fensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted
            End If
            ' The rows array is passed to InvokeAsync as a reference. Changing its contents after
            ' this call returns but before serialization has finished could change what is sent.
            Me.InvokeAsync("fensavo_get_internal_activity_checklist_action_id_16_1_66", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo}, Me.fensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the checklist DataSet and any error are dropped.
            If (Not (Me.fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded to the checklist Completed
                ' event args.
                RaiseEvent fensavo_get_internal_activity_checklist_action_id_16_1_66Completed(Me, New fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This checklist operation takes the same 23 parameters in the same order, plus
        ''' part_type_filter as a final 24th string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_checklist_action_id_23_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_checklist_action_id_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String) As System.Data.DataSet
            ' The array matches the preceding checklist array up to index 22, and part_type_filter
            ' is appended at index 23. Any new parameter must keep the existing positions, because
            ' Invoke pairs values by position.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_checklist_action_id_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter})
            ' The cast gives Nothing when the reply has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_checklist_action_id_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form builds the same 24-element array, with rows at index 18 and
            ' part_type_filter last.
            Return Me.BeginInvoke("fensavo_get_internal_activity_checklist_action_id_23_1_0", New Object() {company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_internal_activity_checklist_action_id_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any failure from the background exchange is raised here, before results(0) is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet is returned as deserialized from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_internal_activity_checklist_action_id_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal stop_date As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_part As String, ByVal to_part As String, ByVal from_internal_activity_status As String, ByVal to_internal_activity_status As String, ByVal from_internal_activity_type As String, ByVal to_internal_activity_type As String, ByVal rows() As Integer, ByVal from_activity As String, ByVal to_activity As String, ByVal from_wo As String, ByVal to_wo As String, ByVal part_type_filter As String)
            ' This adds Nothing as the final userState argument after all 24 checklist values, in
            ' unchanged order.
            Me.fensavo_get_internal_activity_checklist_action_id_23_1_0Async(company_id, company_key, start_date, stop_date, from_dep, to_dep, from_zone, to_zone, from_cat, to_cat, from_machine, to_machine, from_part, to_part, from_internal_activity_status, to_internal_activity_status, from_internal_activity_type, to_internal_activity_type, rows, from_activity, to_activity, from_wo, to_wo, part_type_filter, Nothing)
        End Sub
        
    End Class
    
End Namespace
