' Client-side calls to a SOAP web service: each remote operation is offered as a blocking call, as
' a Begin/End pair and as an event-based Async call, all running through the inherited
' SoapHttpClientProtocol machinery. The blocking form hands the operation name and an ordered
' argument array to Invoke and casts element zero of the reply. Begin and End split that same
' exchange across BeginInvoke and EndInvoke. The Async form stores a completion delegate in a
' per-operation field the first time it runs, then starts InvokeAsync; when the call ends, the
' matching private On...Completed handler turns the base class's InvokeCompletedEventArgs into a
' typed completed event. The name string and the argument order in every call must match the
' method that carries the SOAP method attribute, because the base class takes the message layout
' from that method, and each End call needs the IAsyncResult returned by its own Begin call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Overloads Sub fensavo_get_bundle_line_work_orders_on_specific_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_id As Integer, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is built on the first Async call and kept in this field, so
            ' later calls reuse it instead of allocating a new one each time. If two first calls
            ' race, both assign a delegate to the same handler, so either result works.
            If (Me.fensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance's handler, so completion events
                ' are raised by the proxy object that started the call.
                Me.fensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted = AddressOf Me.Onfensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted
            End If
            ' InvokeAsync returns at once. The array must hold company_id, company_key, bundle_id
            ' and machine_id in that order, because the base class serializes the values by
            ' position against the named operation. The callback is posted through the caller's
            ' synchronization context, so on a UI thread the completed event also fires on that
            ' thread.
            Me.InvokeAsync("fensavo_get_bundle_line_work_orders_on_specific_machine", New Object() {company_id, company_key, bundle_id, machine_id}, Me.fensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once for each finished Async call, whether it succeeded, failed or was cancelled.
        ''' arg is the object the base class hands to the completion callback.
        ''' </summary>
        Private Sub Onfensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted(ByVal arg As Object)
            ' The event's compiler-made backing field is Nothing while no handler is attached. In
            ' that case the reply, including any error, is dropped without building event args.
            If (Not (Me.fensavo_get_bundle_line_work_orders_on_specific_machineCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here. The cast is needed only
                ' to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged. A handler should check Error and
                ' Cancelled before using the result, because a failed call has no usable reply.
                ' UserState lets the handler match this event to the call that started it.
                RaiseEvent fensavo_get_bundle_line_work_orders_on_specific_machineCompleted(Me, New fensavo_get_bundle_line_work_orders_on_specific_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_all_planned_work_order_mate" & _
            "rials", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_all_planned_work_order_materials(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks until the server answers and throws on transport errors or SOAP faults
            ' instead of returning. The results array holds the return value at index 0, and this
            ' operation has no out parameters after it.
            Dim results() As Object = Me.Invoke("fensavo_get_all_planned_work_order_materials", New Object() {company_id, company_key})
            ' The reply element has already been deserialized into a DataSet, so this is only a
            ' cast. If index 0 is Nothing, the cast yields Nothing, and callers must test for that
            ' before reading tables.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_all_planned_work_order_materials(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the request and returns without waiting. The callback, if given,
            ' runs on a worker thread when the reply arrives, and asyncState comes back as the
            ' AsyncState of the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_all_planned_work_order_materials", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_all_planned_work_order_materials(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call has not finished yet and rethrows any fault raised
            ' during it, so errors surface here and not in the Begin call. It must receive the
            ' IAsyncResult from the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking call: index 0 is the returned DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_all_planned_work_order_materialsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passing Nothing as userState leaves the call without a token for CancelAsync. It
            ' also means the completed event cannot tell this call apart from other untagged
            ' calls.
            Me.fensavo_get_all_planned_work_order_materialsAsync(company_id, company_key, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_all_planned_work_order_materialsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate field belongs to this operation alone, so its completions never reach
            ' another operation's event.
            If (Me.fensavo_get_all_planned_work_order_materialsOperationCompleted Is Nothing) Then
                Me.fensavo_get_all_planned_work_order_materialsOperationCompleted = AddressOf Me.Onfensavo_get_all_planned_work_order_materialsOperationCompleted
            End If
            ' A userState that is not Nothing must differ from that of every call still pending on
            ' this proxy; reusing one makes InvokeAsync throw ArgumentException.
            Me.InvokeAsync("fensavo_get_all_planned_work_order_materials", New Object() {company_id, company_key}, Me.fensavo_get_all_planned_work_order_materialsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Invoked by the base class when the request for all planned materials ends.
        ''' </summary>
        Private Sub Onfensavo_get_all_planned_work_order_materialsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call has no observer at all. Attach the handler
            ' before calling the Async method so the result cannot be missed.
            If (Not (Me.fensavo_get_all_planned_work_order_materialsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with its
                ' userState. In that case Results carries no reply.
                RaiseEvent fensavo_get_all_planned_work_order_materialsCompleted(Me, New fensavo_get_all_planned_work_order_materialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_quantity_on_bundle_line", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_quantity_on_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal quantity As Double) As System.Data.DataSet
            ' The four values go out in this order as wrapped literal elements. quantity travels
            ' as an xs:double, so 12.5 arrives exactly, while a decimal such as 0.1 carries the
            ' usual binary rounding.
            Dim results() As Object = Me.Invoke("fensavo_update_quantity_on_bundle_line", New Object() {company_id, company_key, record_no, quantity})
            ' The server answers this update with a DataSet, not a flag, and the DataSet is
            ' returned as received.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_update_quantity_on_bundle_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal quantity As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the same four values in the same order as the blocking call,
            ' because BeginInvoke takes the parameter layout from that method by name, not from
            ' this signature.
            Return Me.BeginInvoke("fensavo_update_quantity_on_bundle_line", New Object() {company_id, company_key, record_no, quantity}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_update_quantity_on_bundle_line(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any SOAP fault raised by the update is thrown here, not from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_update_quantity_on_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal quantity As Double)
            ' Convenience overload: it forwards with no userState, so the call cannot be cancelled
            ' on its own.
            Me.fensavo_update_quantity_on_bundle_lineAsync(company_id, company_key, record_no, quantity, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_update_quantity_on_bundle_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal quantity As Double, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate for the quantity update.
            If (Me.fensavo_update_quantity_on_bundle_lineOperationCompleted Is Nothing) Then
                Me.fensavo_update_quantity_on_bundle_lineOperationCompleted = AddressOf Me.Onfensavo_update_quantity_on_bundle_lineOperationCompleted
            End If
            ' record_no and quantity are boxed into the object array. The base class serializes
            ' them by the declared types of the blocking method, so an Integer must stay an
            ' Integer here.
            Me.InvokeAsync("fensavo_update_quantity_on_bundle_line", New Object() {company_id, company_key, record_no, quantity}, Me.fensavo_update_quantity_on_bundle_lineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the quantity update, reached through the delegate stored above.
        ''' </summary>
        Private Sub Onfensavo_update_quantity_on_bundle_lineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_quantity_on_bundle_lineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet returned by the update through the typed args,
                ' together with Error for a failed call.
                RaiseEvent fensavo_update_quantity_on_bundle_lineCompleted(Me, New fensavo_update_quantity_on_bundle_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_running_work_order_in_bun" & _
            "dle_quantity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_running_work_order_in_bundle_quantity(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal work_order_no As String, ByVal op_number As String, ByVal quantity As Double) As Boolean
            ' Six values go out. bundle_no is numeric, while work_order_no and op_number are
            ' strings sent exactly as given, so leading zeros or spaces in them reach the server
            ' unchanged.
            Dim results() As Object = Me.Invoke("fensavo_update_running_work_order_in_bundle_quantity", New Object() {company_id, company_key, bundle_no, work_order_no, op_number, quantity})
            ' The reply is a single Boolean at index 0. Faults throw from Invoke, so a False
            ' return means the server answered normally with False.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_update_running_work_order_in_bundle_quantity(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal work_order_no As String, ByVal op_number As String, ByVal quantity As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order must match the blocking method: bundle_no, work_order_no, op_number,
            ' then quantity.
            Return Me.BeginInvoke("fensavo_update_running_work_order_in_bundle_quantity", New Object() {company_id, company_key, bundle_no, work_order_no, op_number, quantity}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_update_running_work_order_in_bundle_quantity(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the matching Begin call and rethrows its fault, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxes the Boolean reply. This is a value type, so unlike the DataSet operations no
            ' Nothing check is needed after a successful End call.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_update_running_work_order_in_bundle_quantityAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal work_order_no As String, ByVal op_number As String, ByVal quantity As Double)
            ' Forwards with Nothing as userState; see the rule on distinct userState values for
            ' pending calls.
            Me.fensavo_update_running_work_order_in_bundle_quantityAsync(company_id, company_key, bundle_no, work_order_no, op_number, quantity, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_update_running_work_order_in_bundle_quantityAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal work_order_no As String, ByVal op_number As String, ByVal quantity As Double, ByVal userState As Object)
            ' Same one-time creation of the completion delegate, here for the running work order
            ' update.
            If (Me.fensavo_update_running_work_order_in_bundle_quantityOperationCompleted Is Nothing) Then
                Me.fensavo_update_running_work_order_in_bundle_quantityOperationCompleted = AddressOf Me.Onfensavo_update_running_work_order_in_bundle_quantityOperationCompleted
            End If
            ' The six values follow the same order as the blocking call; a wrong order would still
            ' compile but would be sent under the wrong element names.
            Me.InvokeAsync("fensavo_update_running_work_order_in_bundle_quantity", New Object() {company_id, company_key, bundle_no, work_order_no, op_number, quantity}, Me.fensavo_update_running_work_order_in_bundle_quantityOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the base class's completion into the typed event for the running work order
        ''' update.
        ''' </summary>
        Private Sub Onfensavo_update_running_work_order_in_bundle_quantityOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_running_work_order_in_bundle_quantityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Boolean reply in Results, together with Error and
                ' Cancelled.
                RaiseEvent fensavo_update_running_work_order_in_bundle_quantityCompleted(Me, New fensavo_update_running_work_order_in_bundle_quantityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_file_to_archive", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_file_to_archive(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal filename As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file_data() As Byte, ByVal file_type As String, ByVal report_name As String, ByVal report_setting As String, ByVal days_to_save_file As Integer) As Integer
            ' file_data is sent as base64 text, which grows it by a third: 3,000,000 bytes become
            ' 4,000,000 characters in the request body. days_to_save_file is sent as a plain
            ' integer, and no range check is made on this side.
            Dim results() As Object = Me.Invoke("fensavo_save_file_to_archive", New Object() {company_id, company_key, username, filename, file_data, file_type, report_name, report_setting, days_to_save_file})
            ' The Integer reply is unboxed from index 0.
            Return CType(results(0), Integer)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_save_file_to_archive(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal filename As String, ByVal file_data() As Byte, ByVal file_type As String, ByVal report_name As String, ByVal report_setting As String, ByVal days_to_save_file As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This signature has no base64 attribute, but BeginInvoke takes the encoding from the
            ' blocking method of the same name, so file_data is still sent as base64.
            Return Me.BeginInvoke("fensavo_save_file_to_archive", New Object() {company_id, company_key, username, filename, file_data, file_type, report_name, report_setting, days_to_save_file}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_save_file_to_archive(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows any fault from the archive request started by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxes the Integer reply returned by the archive request.
            Return CType(results(0), Integer)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_save_file_to_archiveAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal filename As String, ByVal file_data() As Byte, ByVal file_type As String, ByVal report_name As String, ByVal report_setting As String, ByVal days_to_save_file As Integer)
            ' Forwards all nine values with no userState.
            Me.fensavo_save_file_to_archiveAsync(company_id, company_key, username, filename, file_data, file_type, report_name, report_setting, days_to_save_file, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_save_file_to_archiveAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal filename As String, ByVal file_data() As Byte, ByVal file_type As String, ByVal report_name As String, ByVal report_setting As String, ByVal days_to_save_file As Integer, ByVal userState As Object)
            ' Lazy creation of the completion delegate for archive saves.
            If (Me.fensavo_save_file_to_archiveOperationCompleted Is Nothing) Then
                Me.fensavo_save_file_to_archiveOperationCompleted = AddressOf Me.Onfensavo_save_file_to_archiveOperationCompleted
            End If
            ' The nine values must keep the blocking method's order. filename, file_type,
            ' report_name and report_setting are all strings, so swapping two of them would
            ' compile and be sent without any error.
            Me.InvokeAsync("fensavo_save_file_to_archive", New Object() {company_id, company_key, username, filename, file_data, file_type, report_name, report_setting, days_to_save_file}, Me.fensavo_save_file_to_archiveOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for archive saves.
        ''' </summary>
        Private Sub Onfensavo_save_file_to_archiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_file_to_archiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply reaches handlers through the typed args; Error is set instead
                ' when the save failed.
                RaiseEvent fensavo_save_file_to_archiveCompleted(Me, New fensavo_save_file_to_archiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_download_work_order_info_for_wms", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_download_work_order_info_for_wms(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Only record_no is sent besides the two company values, and the returned DataSet
            ' holds whatever tables the server builds for that record.
            Dim results() As Object = Me.Invoke("fensavo_download_work_order_info_for_wms", New Object() {company_id, company_key, record_no})
            ' If the server returns no DataSet, this cast yields Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_download_work_order_info_for_wms(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_download_work_order_info_for_wms", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_download_work_order_info_for_wms(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the download finishes and rethrows its fault, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_download_work_order_info_for_wmsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with Nothing as userState.
            Me.fensavo_download_work_order_info_for_wmsAsync(company_id, company_key, record_no, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_download_work_order_info_for_wmsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' One-time delegate setup for the download operation.
            If (Me.fensavo_download_work_order_info_for_wmsOperationCompleted Is Nothing) Then
                Me.fensavo_download_work_order_info_for_wmsOperationCompleted = AddressOf Me.Onfensavo_download_work_order_info_for_wmsOperationCompleted
            End If
            ' Starts the download without blocking; the result arrives through the completed
            ' event.
            Me.InvokeAsync("fensavo_download_work_order_info_for_wms", New Object() {company_id, company_key, record_no}, Me.fensavo_download_work_order_info_for_wmsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the download operation.
        ''' </summary>
        Private Sub Onfensavo_download_work_order_info_for_wmsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_download_work_order_info_for_wmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the DataSet result, error, cancel flag and userState to subscribers.
                RaiseEvent fensavo_download_work_order_info_for_wmsCompleted(Me, New fensavo_download_work_order_info_for_wmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pallet_flag_erp_wms_reportin" & _
            "gs", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_pallet_flag_erp_wms_reportings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent, so the server alone decides which reportings
            ' the returned DataSet contains.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_erp_wms_reportings", New Object() {company_id, company_key})
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_pallet_flag_erp_wms_reportings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke form of the reportings query; pair it with the End method below.
            Return Me.BeginInvoke("fensavo_get_pallet_flag_erp_wms_reportings", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_pallet_flag_erp_wms_reportings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the reportings query.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_erp_wms_reportingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with no userState.
            Me.fensavo_get_pallet_flag_erp_wms_reportingsAsync(company_id, company_key, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_pallet_flag_erp_wms_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One-time delegate setup for the reportings query.
            If (Me.fensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted
            End If
            ' Starts the reportings query; the DataSet comes back through the completed event.
            Me.InvokeAsync("fensavo_get_pallet_flag_erp_wms_reportings", New Object() {company_id, company_key}, Me.fensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the reportings query.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pallet_flag_erp_wms_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the reportings DataSet in the typed args, or Error when the
                ' query failed.
                RaiseEvent fensavo_get_pallet_flag_erp_wms_reportingsCompleted(Me, New fensavo_get_pallet_flag_erp_wms_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_pallet_flag_erp_wms_repor" & _
            "tings_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_pallet_flag_erp_wms_reportings_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal wms_status As String, ByVal wms_message As String) As Boolean
            ' wms_status and wms_message are free-text strings with no checks on this side. The
            ' Boolean reply is returned as the server sent it.
            Dim results() As Object = Me.Invoke("fensavo_update_pallet_flag_erp_wms_reportings_status", New Object() {company_id, company_key, record_no, wms_status, wms_message})
            ' Unboxes the Boolean reply; a fault would already have thrown from Invoke.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_update_pallet_flag_erp_wms_reportings_status(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal wms_status As String, ByVal wms_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values, in order, as the blocking status update.
            Return Me.BeginInvoke("fensavo_update_pallet_flag_erp_wms_reportings_status", New Object() {company_id, company_key, record_no, wms_status, wms_message}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_update_pallet_flag_erp_wms_reportings_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any fault from the status update.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_update_pallet_flag_erp_wms_reportings_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal wms_status As String, ByVal wms_message As String)
            ' Forwards with no userState.
            Me.fensavo_update_pallet_flag_erp_wms_reportings_statusAsync(company_id, company_key, record_no, wms_status, wms_message, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_update_pallet_flag_erp_wms_reportings_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal wms_status As String, ByVal wms_message As String, ByVal userState As Object)
            ' One-time delegate setup for the status update.
            If (Me.fensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted Is Nothing) Then
                Me.fensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted = AddressOf Me.Onfensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted
            End If
            ' Starts the status update without blocking.
            Me.InvokeAsync("fensavo_update_pallet_flag_erp_wms_reportings_status", New Object() {company_id, company_key, record_no, wms_status, wms_message}, Me.fensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the status update.
        ''' </summary>
        Private Sub Onfensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_pallet_flag_erp_wms_reportings_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean reply or the error through the typed args.
                RaiseEvent fensavo_update_pallet_flag_erp_wms_reportings_statusCompleted(Me, New fensavo_update_pallet_flag_erp_wms_reportings_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_external_source_read_stat" & _
            "us_from_table", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_external_source_read_status_from_table(ByVal company_id As String, ByVal company_key As String, ByVal tblRecords As System.Data.DataTable, ByVal read_status As String) As System.Data.DataSet
            ' tblRecords is serialized through the DataTable's own XML support, which needs a
            ' TableName; an unnamed table makes serialization throw before anything is sent.
            ' read_status is sent as a separate string.
            Dim results() As Object = Me.Invoke("fensavo_update_external_source_read_status_from_table", New Object() {company_id, company_key, tblRecords, read_status})
            ' The server answers with a DataSet, and the cast yields Nothing if none came back.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_update_external_source_read_status_from_table(ByVal company_id As String, ByVal company_key As String, ByVal tblRecords As System.Data.DataTable, ByVal read_status As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same table-name rule applies here, because BeginInvoke serializes the table the
            ' same way.
            Return Me.BeginInvoke("fensavo_update_external_source_read_status_from_table", New Object() {company_id, company_key, tblRecords, read_status}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_update_external_source_read_status_from_table(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault from the read-status update.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_update_external_source_read_status_from_tableAsync(ByVal company_id As String, ByVal company_key As String, ByVal tblRecords As System.Data.DataTable, ByVal read_status As String)
            ' Forwards with no userState.
            Me.fensavo_update_external_source_read_status_from_tableAsync(company_id, company_key, tblRecords, read_status, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_update_external_source_read_status_from_tableAsync(ByVal company_id As String, ByVal company_key As String, ByVal tblRecords As System.Data.DataTable, ByVal read_status As String, ByVal userState As Object)
            ' One-time delegate setup for the read-status update.
            If (Me.fensavo_update_external_source_read_status_from_tableOperationCompleted Is Nothing) Then
                Me.fensavo_update_external_source_read_status_from_tableOperationCompleted = AddressOf Me.Onfensavo_update_external_source_read_status_from_tableOperationCompleted
            End If
            ' Starts the update; the table goes into the request in the order shown.
            Me.InvokeAsync("fensavo_update_external_source_read_status_from_table", New Object() {company_id, company_key, tblRecords, read_status}, Me.fensavo_update_external_source_read_status_from_tableOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the read-status update.
        ''' </summary>
        Private Sub Onfensavo_update_external_source_read_status_from_tableOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_external_source_read_status_from_tableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the DataSet result and status fields to subscribers.
                RaiseEvent fensavo_update_external_source_read_status_from_tableCompleted(Me, New fensavo_update_external_source_read_status_from_tableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_summation_production_re" & _
            "port_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_part_summation_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet) As System.Data.DataSet
            ' Dates, shifts and part bounds are all strings, so their format is whatever the
            ' caller writes; nothing here parses or checks them. dsParts is sent as a whole
            ' DataSet, schema included, which can make the request large.
            Dim results() As Object = Me.Invoke("fensavo_get_part_summation_production_report_machine", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts})
            ' Returns the server's summation DataSet, or Nothing if none was sent.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_part_summation_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten values must keep the blocking method's order. from_date, to_date, from_shift
            ' and the part bounds are all strings, so a swap would not be caught.
            Return Me.BeginInvoke("fensavo_get_part_summation_production_report_machine", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_part_summation_production_report_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the report query finishes and rethrows its fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the report reply to a DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_part_summation_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet)
            ' Forwards with no userState, so this report call cannot be cancelled on its own.
            Me.fensavo_get_part_summation_production_report_machineAsync(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_part_summation_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal userState As Object)
            ' One-time delegate setup for the report query.
            If (Me.fensavo_get_part_summation_production_report_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_summation_production_report_machineOperationCompleted = AddressOf Me.Onfensavo_get_part_summation_production_report_machineOperationCompleted
            End If
            ' Starts the report query; the DataSet result arrives through the completed event.
            Me.InvokeAsync("fensavo_get_part_summation_production_report_machine", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts}, Me.fensavo_get_part_summation_production_report_machineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the report query.
        ''' </summary>
        Private Sub Onfensavo_get_part_summation_production_report_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_summation_production_report_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the report DataSet, or Error and Cancelled when it did not
                ' complete.
                RaiseEvent fensavo_get_part_summation_production_report_machineCompleted(Me, New fensavo_get_part_summation_production_report_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
