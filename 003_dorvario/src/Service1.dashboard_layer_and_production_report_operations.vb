' Client-side proxy operations for a SOAP web service: dashboard layer settings, a
' machine-settings view, a production report, a pallet-flag print request and three
' dashboard-object updates. Each operation comes in three calling styles: a blocking call, a
' Begin/End pair, and an event-based Async pair whose completion is routed through a private
' handler into a Completed event. In every style the arguments are packed into an object array in
' declared order and passed with the operation's name to the inherited SoapHttpClientProtocol
' machinery, which serializes and sends them. The only per-operation state is a lazily cached
' completion callback field and the Completed event's handler list.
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
        ''' The SOAP action is the two string pieces joined with nothing between them, since the
        ''' trailing piece is empty and only carries the line continuation. Literal use with Wrapped
        ''' style means each parameter becomes a child element, named after it, of a wrapper element
        ''' in the request namespace. The Begin and Async variants below carry no attribute of their
        ''' own because the base class reads this method's attribute and parameter list whenever the
        ''' operation name is passed to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_dashboard_layer_settings_20_0_2"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_dashboard_layer_settings_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_sql_1 As Integer, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_sql_2 As Integer, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_sql_3 As Integer, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_sql_4 As Integer, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal layer_sql_5 As Integer) As String
            ' The array order must match the parameter list exactly, because the serializer pairs
            ' values with parameters by position. The layout is 4 leading values followed by 5
            ' groups of 4 (active, time, save image, sql), giving 24 in total. Layer n's active
            ' flag sits at index 4 + 4*(n-1), so layer 3's flag is at index 12 and layer 5's sql
            ' value is at index 23. Server faults surface here as exceptions thrown by Invoke.
            Dim results() As Object = Me.Invoke("fensavo_set_dashboard_layer_settings_20_0_2", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_sql_1, layer_active_2, layer_time_2, layer_save_image_2, layer_sql_2, layer_active_3, layer_time_3, layer_save_image_3, layer_sql_3, layer_active_4, layer_time_4, layer_save_image_4, layer_sql_4, layer_active_5, layer_time_5, layer_save_image_5, layer_sql_5})
            ' Element 0 of the results array holds the operation's return value. CType on Nothing
            ' yields Nothing for String, so an empty reply reaches the caller as Nothing rather
            ' than raising an error.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult. The callback and
        ''' asyncState go to the base class unchanged, and the result must later be passed to the
        ''' matching End method to obtain the string.
        ''' </summary>
        Public Function Beginfensavo_set_dashboard_layer_settings_20_0_2(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_sql_1 As Integer, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_sql_2 As Integer, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_sql_3 As Integer, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_sql_4 As Integer, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal layer_sql_5 As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array here must stay identical in content and order to the one in the blocking
            ' method. Otherwise the same operation name would be serialized with values bound to
            ' the wrong parameters.
            Return Me.BeginInvoke("fensavo_set_dashboard_layer_settings_20_0_2", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_sql_1, layer_active_2, layer_time_2, layer_save_image_2, layer_sql_2, layer_active_3, layer_time_3, layer_save_image_3, layer_sql_3, layer_active_4, layer_time_4, layer_save_image_4, layer_sql_4, layer_active_5, layer_time_5, layer_save_image_5, layer_sql_5}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. Any exception from
        ''' the request, such as a SOAP fault or a transport error, is rethrown by EndInvoke at this
        ''' point rather than at Begin.
        ''' </summary>
        Public Function Endfensavo_set_dashboard_layer_settings_20_0_2(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the request completes if it has not already finished, so
            ' calling End straight after Begin behaves like the synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is the same as in the blocking method, so both calling styles return the
            ' same value for the same reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' A convenience overload that forwards with a Nothing user state. The completion event
        ''' then carries no caller token to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_set_dashboard_layer_settings_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_sql_1 As Integer, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_sql_2 As Integer, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_sql_3 As Integer, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_sql_4 As Integer, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal layer_sql_5 As Integer)
            ' All 24 values are forwarded in the same order, and the added final argument is the
            ' user state.
            Me.fensavo_set_dashboard_layer_settings_20_0_2Async(company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_sql_1, layer_active_2, layer_time_2, layer_save_image_2, layer_sql_2, layer_active_3, layer_time_3, layer_save_image_3, layer_sql_3, layer_active_4, layer_time_4, layer_save_image_4, layer_sql_4, layer_active_5, layer_time_5, layer_save_image_5, layer_sql_5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start. The request runs in the background, and the result is delivered
        ''' through the Completed event rather than as a return value. userState is passed back
        ''' unchanged in the event arguments and is also the key the base class's CancelAsync uses
        ''' to find this call.
        ''' </summary>
        Public Overloads Sub fensavo_set_dashboard_layer_settings_20_0_2Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_sql_1 As Integer, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_sql_2 As Integer, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_sql_3 As Integer, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_sql_4 As Integer, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal layer_sql_5 As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first Async call and then reused for
            ' every later call on this instance, so the field never has to be reset.
            If (Me.fensavo_set_dashboard_layer_settings_20_0_2OperationCompleted Is Nothing) Then
                Me.fensavo_set_dashboard_layer_settings_20_0_2OperationCompleted = AddressOf Me.Onfensavo_set_dashboard_layer_settings_20_0_2OperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context. The cached callback
            ' therefore runs on the calling context, for example a UI thread, once the response or
            ' an error arrives.
            Me.InvokeAsync("fensavo_set_dashboard_layer_settings_20_0_2", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_sql_1, layer_active_2, layer_time_2, layer_save_image_2, layer_sql_2, layer_active_3, layer_time_3, layer_save_image_3, layer_sql_3, layer_active_4, layer_time_4, layer_save_image_4, layer_sql_4, layer_active_5, layer_time_5, layer_save_image_5, layer_sql_5}, Me.fensavo_set_dashboard_layer_settings_20_0_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to this operation's typed Completed
        ''' event. It is called once per finished Async request, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_set_dashboard_layer_settings_20_0_2OperationCompleted(ByVal arg As Object)
            ' Not binds looser than Is in this expression, so the test reads "the backing field of
            ' the Completed event is not Nothing". Raising is skipped entirely, with no event
            ' arguments built, when no handler is attached.
            If (Not (Me.fensavo_set_dashboard_layer_settings_20_0_2CompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the callback argument. Any
                ' other object would make this cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown on this path. They arrive in the Error property alongside
                ' the raw Results array, the Cancelled flag and the caller's UserState, and
                ' handlers must inspect them before using the result.
                RaiseEvent fensavo_set_dashboard_layer_settings_20_0_2Completed(Me, New fensavo_set_dashboard_layer_settings_20_0_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines and joined with no separator. An added space
        ''' or changed piece would alter the SOAPAction header sent with every request for this
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_settings_all_parts_machine_"& _ 
            "view", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_settings_all_parts_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer) As System.Data.DataSet
            ' Four values go out: the two leading strings, machine_id as a string and
            ' part_type_record_link as an integer at index 3.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_settings_all_parts_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link})
            ' The reply is deserialized into a DataSet. CType leaves Nothing as Nothing, so an
            ' empty result must be checked for before tables are read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start for the machine-view query. The resulting IAsyncResult is only useful
        ''' when passed to the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_machine_settings_all_parts_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_settings_all_parts_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the machine-view query and rethrows any failure from the request. The result
        ''' is the same DataSet the blocking call would return.
        ''' </summary>
        Public Function Endfensavo_get_machine_settings_all_parts_machine_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply of another type would make CType throw InvalidCastException here rather than
            ' returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. Cancelling by state then needs Nothing as the token.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_settings_all_parts_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer)
            Me.fensavo_get_machine_settings_all_parts_machine_viewAsync(company_id, company_key, machine_id, part_type_record_link, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same event-based pattern as the layer-settings call, with its own cached callback and
        ''' its own Completed event, so completions of different operations never reach each other's
        ''' handlers.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_settings_all_parts_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_type_record_link As Integer, ByVal userState As Object)
            If (Me.fensavo_get_machine_settings_all_parts_machine_viewOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_settings_all_parts_machine_viewOperationCompleted = AddressOf Me.Onfensavo_get_machine_settings_all_parts_machine_viewOperationCompleted
            End If
            ' The completion callback passed here is the one cached just above, so every Async
            ' call to this operation shares a single delegate instance.
            Me.InvokeAsync("fensavo_get_machine_settings_all_parts_machine_view", New Object() {company_id, company_key, machine_id, part_type_record_link}, Me.fensavo_get_machine_settings_all_parts_machine_viewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for each finished machine-view request and forwards the outcome to subscribers of
        ''' this operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_machine_settings_all_parts_machine_viewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_settings_all_parts_machine_viewCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always handing an InvokeCompletedEventArgs to
                ' callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_settings_all_parts_machine_viewCompleted(Me, New fensavo_get_machine_settings_all_parts_machine_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is a single literal here. Changing it, or either namespace, changes
        ''' the wire format the server must match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_production_report", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_production_report(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Only three values are sent: the two leading strings and username. The report
            ' contents therefore depend on nothing else the caller passes.
            Dim results() As Object = Me.Invoke("fensavo_production_report", New Object() {company_id, company_key, username})
            ' A Nothing reply stays Nothing after CType, and callers reading Tables must allow for
            ' that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the report query, returning the handle that the End method
        ''' requires.
        ''' </summary>
        Public Function Beginfensavo_production_report(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_production_report", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the report request and otherwise returns the deserialized
        ''' DataSet.
        ''' </summary>
        Public Function Endfensavo_production_report(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, which is the common case when only one report
        ''' request is outstanding at a time.
        ''' </summary>
        Public Overloads Sub fensavo_production_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            Me.fensavo_production_reportAsync(company_id, company_key, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the report query in the background. The result, an error or a cancellation all
        ''' arrive through this operation's Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_production_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_production_reportOperationCompleted Is Nothing) Then
                Me.fensavo_production_reportOperationCompleted = AddressOf Me.Onfensavo_production_reportOperationCompleted
            End If
            ' InvokeAsync returns immediately. Nothing is returned to the caller here, and the
            ' DataSet is only reachable through the event arguments.
            Me.InvokeAsync("fensavo_production_report", New Object() {company_id, company_key, username}, Me.fensavo_production_reportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class's completion callback into the report's Completed event,
        ''' running on the context captured when the Async call was made.
        ''' </summary>
        Private Sub Onfensavo_production_reportOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_production_reportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through as the whole array. Whatever reads the typed event
                ' arguments takes the DataSet from it, so its first element must stay the return
                ' value.
                RaiseEvent fensavo_production_reportCompleted(Me, New fensavo_production_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The print operation uses the same request and response namespaces as every other
        ''' operation here. Only the action string differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_print_pyramid_pallet_flag_via_ws", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_print_pyramid_pallet_flag_via_ws(ByVal company_id As String, ByVal company_key As String, ByVal strOption As String, ByVal strManufactNo As String, ByVal strManufactRow As String, ByVal intPrinter As Integer, ByVal dblReported_quantity As Double, ByVal strSign As String, ByVal intNo_of_copies As Integer) As String
            ' Nine values are sent in order. Index 5 is the integer printer number, index 6 the
            ' Double reported quantity and index 8 the copy count. A reordering here would
            ' silently send, for example, the copy count into the printer slot.
            Dim results() As Object = Me.Invoke("fensavo_print_pyramid_pallet_flag_via_ws", New Object() {company_id, company_key, strOption, strManufactNo, strManufactRow, intPrinter, dblReported_quantity, strSign, intNo_of_copies})
            ' The string reply is passed back as is, and a missing reply element becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the print request. The reported quantity travels as a Double
        ''' exactly as given, with no rounding applied in this method.
        ''' </summary>
        Public Function Beginfensavo_print_pyramid_pallet_flag_via_ws(ByVal company_id As String, ByVal company_key As String, ByVal strOption As String, ByVal strManufactNo As String, ByVal strManufactRow As String, ByVal intPrinter As Integer, ByVal dblReported_quantity As Double, ByVal strSign As String, ByVal intNo_of_copies As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_print_pyramid_pallet_flag_via_ws", New Object() {company_id, company_key, strOption, strManufactNo, strManufactRow, intPrinter, dblReported_quantity, strSign, intNo_of_copies}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the print request, rethrowing any fault or transport failure that occurred
        ''' while it ran.
        ''' </summary>
        Public Function Endfensavo_print_pyramid_pallet_flag_via_ws(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so the nine values reach the full overload
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_print_pyramid_pallet_flag_via_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strOption As String, ByVal strManufactNo As String, ByVal strManufactRow As String, ByVal intPrinter As Integer, ByVal dblReported_quantity As Double, ByVal strSign As String, ByVal intNo_of_copies As Integer)
            Me.fensavo_print_pyramid_pallet_flag_via_wsAsync(company_id, company_key, strOption, strManufactNo, strManufactRow, intPrinter, dblReported_quantity, strSign, intNo_of_copies, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based print request. The caller's userState comes back in the Completed event
        ''' so concurrent print requests can be told apart.
        ''' </summary>
        Public Overloads Sub fensavo_print_pyramid_pallet_flag_via_wsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strOption As String, ByVal strManufactNo As String, ByVal strManufactRow As String, ByVal intPrinter As Integer, ByVal dblReported_quantity As Double, ByVal strSign As String, ByVal intNo_of_copies As Integer, ByVal userState As Object)
            If (Me.fensavo_print_pyramid_pallet_flag_via_wsOperationCompleted Is Nothing) Then
                Me.fensavo_print_pyramid_pallet_flag_via_wsOperationCompleted = AddressOf Me.Onfensavo_print_pyramid_pallet_flag_via_wsOperationCompleted
            End If
            ' The cached callback and the user state are handed to InvokeAsync together with the
            ' same nine-element array the blocking call builds.
            Me.InvokeAsync("fensavo_print_pyramid_pallet_flag_via_ws", New Object() {company_id, company_key, strOption, strManufactNo, strManufactRow, intPrinter, dblReported_quantity, strSign, intNo_of_copies}, Me.fensavo_print_pyramid_pallet_flag_via_wsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the print operation's Completed event with the string result, the error, the
        ''' cancel flag and the user state once the request finishes.
        ''' </summary>
        Private Sub Onfensavo_print_pyramid_pallet_flag_via_wsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_print_pyramid_pallet_flag_via_wsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_print_pyramid_pallet_flag_via_wsCompleted(Me, New fensavo_print_pyramid_pallet_flag_via_wsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action names the 23-parameter dashboard-object update. The two longer update
        ''' operations below are separate actions, not overloads, so the server tells them apart by
        ''' action and wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_objects_16_1_102", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_objects_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String) As Boolean
            ' Twenty-three values in declared order. The mixed types matter: header_text_size at
            ' index 15 is a Double, and header_text_active at index 13 and borderless at index 17
            ' are Booleans. The serializer writes each value according to the type of the
            ' parameter in the matching position.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_objects_16_1_102", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name})
            ' CType on Nothing gives False for Boolean, so an absent return value cannot be told
            ' apart from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the 23-parameter update, with callback and asyncState forwarded
        ''' unchanged to the base class.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_objects_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_objects_16_1_102", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's Boolean once the update completes, after rethrowing any exception
        ''' raised during the request.
        ''' </summary>
        Public Function Endfensavo_update_dashboard_objects_16_1_102(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same Nothing-to-False behaviour as the blocking call, so both styles report
            ' an empty reply the same way.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 23 values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String)
            Me.fensavo_update_dashboard_objects_16_1_102Async(company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the 23-parameter update, with its own cached callback field so it
        ''' never shares completion routing with the longer update operations.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal userState As Object)
            If (Me.fensavo_update_dashboard_objects_16_1_102OperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_objects_16_1_102OperationCompleted = AddressOf Me.Onfensavo_update_dashboard_objects_16_1_102OperationCompleted
            End If
            ' The array here must stay in step with the blocking method's array. Both are sent
            ' under the same operation name, so the serializer expects the same positions.
            Me.InvokeAsync("fensavo_update_dashboard_objects_16_1_102", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name}, Me.fensavo_update_dashboard_objects_16_1_102OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the 23-parameter update's outcome to its own Completed event. Handlers of the
        ''' other update operations are not notified.
        ''' </summary>
        Private Sub Onfensavo_update_dashboard_objects_16_1_102OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_dashboard_objects_16_1_102CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside the Results array at this point. Extracting it,
                ' and checking Error first, is left to the consumer of the typed event arguments.
                RaiseEvent fensavo_update_dashboard_objects_16_1_102Completed(Me, New fensavo_update_dashboard_objects_16_1_102CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same 23 parameters as fensavo_update_dashboard_objects_16_1_102 plus
        ''' start_feature at the end, 24 in all. It is a distinct operation with its own SOAP
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_objects_20_0_8", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_objects_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String) As Boolean
            ' Identical to the 23-value array except that start_feature is appended at index 23.
            ' Inserting it anywhere else would shift every later value onto the wrong parameter.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_objects_20_0_8", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature})
            ' The reply is cast the same way as in the shorter update, so a missing value again
            ' comes back as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the 24-parameter update. Its End method must be used with the
        ''' handle returned here, not the shorter update's End method.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_objects_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_objects_20_0_8", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean for the 24-parameter update, and any request failure is rethrown
        ''' here.
        ''' </summary>
        Public Function Endfensavo_update_dashboard_objects_20_0_8(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 24 values, start_feature included, with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String)
            Me.fensavo_update_dashboard_objects_20_0_8Async(company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form with its own cached callback field, so its completions are routed only
        ''' to the Completed event of this 24-parameter operation.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal userState As Object)
            If (Me.fensavo_update_dashboard_objects_20_0_8OperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_objects_20_0_8OperationCompleted = AddressOf Me.Onfensavo_update_dashboard_objects_20_0_8OperationCompleted
            End If
            ' The array matches the blocking method's 24-value layout, so both calling styles
            ' produce the same request body.
            Me.InvokeAsync("fensavo_update_dashboard_objects_20_0_8", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature}, Me.fensavo_update_dashboard_objects_20_0_8OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the 24-parameter update's Completed event with the outcome of the background
        ''' request.
        ''' </summary>
        Private Sub Onfensavo_update_dashboard_objects_20_0_8OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_dashboard_objects_20_0_8CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_dashboard_objects_20_0_8Completed(Me, New fensavo_update_dashboard_objects_20_0_8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the 24 parameters of fensavo_update_dashboard_objects_20_0_8 plus
        ''' use_status_view_client_data at the end, 25 in all, under its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_objects_20_0_14", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_objects_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean) As Boolean
            ' Twenty-five values. use_status_view_client_data is appended at index 24 after
            ' start_feature at index 23, and the first 23 positions are the same as in the shorter
            ' update operations.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_objects_20_0_14", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data})
            ' An absent return value becomes False, just as in the other two update operations.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the 25-parameter update. Callback and asyncState come after all 25
        ''' values, as the base class expects.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_objects_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_objects_20_0_14", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the 25-parameter update, returning its Boolean or rethrowing the error raised
        ''' during the request.
        ''' </summary>
        Public Function Endfensavo_update_dashboard_objects_20_0_14(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 25 values with a Nothing user state to the full event-based overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean)
            Me.fensavo_update_dashboard_objects_20_0_14Async(company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the 25-parameter update. Like the others, it caches its completion
        ''' callback on first use.
        ''' </summary>
        Public Overloads Sub fensavo_update_dashboard_objects_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal quick_report As Integer, ByVal header_text_active As Boolean, ByVal header_text_font As String, ByVal header_text_size As Double, ByVal header_text As String, ByVal borderless As Boolean, ByVal background_color As String, ByVal text_color As String, ByVal process_link As Integer, ByVal image_link As Integer, ByVal external_source_field_name As String, ByVal start_feature As String, ByVal use_status_view_client_data As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_dashboard_objects_20_0_14OperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_objects_20_0_14OperationCompleted = AddressOf Me.Onfensavo_update_dashboard_objects_20_0_14OperationCompleted
            End If
            ' The callback passed here is the field assigned just above, and the array repeats the
            ' blocking method's 25-value order so the same operation name maps each value to the
            ' same parameter.
            Me.InvokeAsync("fensavo_update_dashboard_objects_20_0_14", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, quick_report, header_text_active, header_text_font, header_text_size, header_text, borderless, background_color, text_color, process_link, image_link, external_source_field_name, start_feature, use_status_view_client_data}, Me.fensavo_update_dashboard_objects_20_0_14OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
