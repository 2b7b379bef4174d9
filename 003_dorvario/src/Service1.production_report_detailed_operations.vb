' Client proxy methods that call a SOAP web service for production and stop-reason reports, hash
' lists for synchronized files and images, and dashboard cloning. Every operation returns a
' DataSet except the clone call, which returns a Boolean. Each operation comes in up to four forms
' built on the inherited SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and event-based Async overloads through InvokeAsync. The
' Async path sends completion through a private On...OperationCompleted handler to a public
' ...Completed event. All forms of one operation send the same operation name and the same
' positional argument array, and read the result from index 0 of the returned object array. The
' detailed production report exists as four separate operations whose argument lists grow only by
' appending parameters at the end.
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
        ''' Starts the stop-reason time report without blocking. The base class uses the name string
        ''' given to BeginInvoke to find the method that carries this operation's
        ''' SoapDocumentMethodAttribute, and reads the SOAP action and parameter layout from that
        ''' attribute. That string must stay identical to that method's name. callback runs when the
        ''' response arrives, and asyncState comes back through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_report_time_per_stopreason_list_24_7_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal production_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All 21 filters, including the dates and production_time, travel as strings in this
            ' exact order. No parsing or range check happens on the client, so what an empty or
            ' Nothing value means is left to the service.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_24_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, production_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the call started by
        ''' Beginfensavo_report_time_per_stopreason_list_24_7_0 finishes. It takes that call's
        ''' IAsyncResult. A SOAP fault or transport failure from the call is thrown here, not in
        ''' Begin.
        ''' </summary>
        Public Function Endfensavo_report_time_per_stopreason_list_24_7_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the decoded response values as an object array. With the wrapped
            ' literal style the operation's return value sits at index 0, and any out values
            ' follow it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType only casts and does not convert the data. If the response carries no DataSet,
            ' results(0) is Nothing, and the caller gets Nothing instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState. Handlers then see UserState as
        ''' Nothing and cannot tell apart concurrent calls made through this overload.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_per_stopreason_list_24_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal production_time As String)
            ' Delegates to the userState overload so that the lazy delegate setup and the
            ' InvokeAsync call exist in one place.
            Me.fensavo_report_time_per_stopreason_list_24_7_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, production_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once and reports through
        ''' fensavo_report_time_per_stopreason_list_24_7_0Completed. userState comes back unchanged
        ''' in the event arguments, so the caller can match each result to its request.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_per_stopreason_list_24_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal production_time As String, ByVal userState As Object)
            ' The completion delegate is created on the first event-based call and kept in a
            ' field. Later calls reuse that instance instead of building a new delegate each time.
            If (Me.fensavo_report_time_per_stopreason_list_24_7_0OperationCompleted Is Nothing) Then
                Me.fensavo_report_time_per_stopreason_list_24_7_0OperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_24_7_0OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context when it is called, so the
            ' completion handler below runs on that context, for example a forms UI thread.
            ' Starting a second call with the same non-Nothing userState while the first is still
            ' pending makes InvokeAsync throw.
            Me.InvokeAsync("fensavo_report_time_per_stopreason_list_24_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, production_time}, Me.fensavo_report_time_per_stopreason_list_24_7_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. arg is the InvokeCompletedEventArgs that the
        ''' base class passes, which is why a direct CType is used without a type check.
        ''' </summary>
        Private Sub Onfensavo_report_time_per_stopreason_list_24_7_0OperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the backing delegate Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and in that case nothing is
            ' raised and the result is dropped.
            If (Not (Me.fensavo_report_time_per_stopreason_list_24_7_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. When Error
                ' is set or Cancelled is True, Results may hold no usable value, so handlers need
                ' to check those two first.
                RaiseEvent fensavo_report_time_per_stopreason_list_24_7_0Completed(Me, New fensavo_report_time_per_stopreason_list_24_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking form of the production time follow-up report. The SoapAction literal is split
        ''' with &amp; _ across two lines and joins into one string, so an edit to either half
        ''' changes the action the service must recognise. Invoke finds this attribute through the
        ''' method name and uses it to build a literal, wrapped SOAP body in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_time_follow_up_ex"& _ 
            "cel", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_time_follow_up_excel(ByVal company_id As String, ByVal company_key As String, ByVal from_machine_id As String, ByVal to_machine_id As String, ByVal from_department As String, ByVal to_department As String, ByVal from_category As String, ByVal to_category As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_shift As String, ByVal to_shift As String, ByVal start_time As String, ByVal stop_time As String) As System.Data.DataSet
            ' The serializer maps the array values to the request elements by position against
            ' this method's parameter list. Reordering either the parameters or the array without
            ' the other would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_report_production_time_follow_up_excel", New Object() {company_id, company_key, from_machine_id, to_machine_id, from_department, to_department, from_category, to_category, from_zone, to_zone, from_shift, to_shift, start_time, stop_time})
            ' Index 0 holds the operation's return value. A missing DataSet comes back as Nothing
            ' rather than as an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The 14 arguments go in the same order as in the blocking
        ''' fensavo_report_production_time_follow_up_excel. This order is the wire contract.
        ''' </summary>
        Public Function Beginfensavo_report_production_time_follow_up_excel(ByVal company_id As String, ByVal company_key As String, ByVal from_machine_id As String, ByVal to_machine_id As String, ByVal from_department As String, ByVal to_department As String, ByVal from_category As String, ByVal to_category As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_shift As String, ByVal to_shift As String, ByVal start_time As String, ByVal stop_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string, not this Begin method, selects the SOAP action and parameter
            ' layout. It must therefore stay equal to the name of the blocking method above.
            Return Me.BeginInvoke("fensavo_report_production_time_follow_up_excel", New Object() {company_id, company_key, from_machine_id, to_machine_id, from_department, to_department, from_category, to_category, from_zone, to_zone, from_shift, to_shift, start_time, stop_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by Beginfensavo_report_production_time_follow_up_excel
        ''' on this same proxy. EndInvoke waits if the response is still outstanding and rethrows
        ''' any SOAP fault or transport failure.
        ''' </summary>
        Public Function Endfensavo_report_production_time_follow_up_excel(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The result array has the same layout as in the blocking call, so the report is read
            ' from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards Nothing, so the completed event cannot be
        ''' matched to a particular call.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_time_follow_up_excelAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_machine_id As String, ByVal to_machine_id As String, ByVal from_department As String, ByVal to_department As String, ByVal from_category As String, ByVal to_category As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_shift As String, ByVal to_shift As String, ByVal start_time As String, ByVal stop_time As String)
            Me.fensavo_report_production_time_follow_up_excelAsync(company_id, company_key, from_machine_id, to_machine_id, from_department, to_department, from_category, to_category, from_zone, to_zone, from_shift, to_shift, start_time, stop_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once and reports through
        ''' fensavo_report_production_time_follow_up_excelCompleted, handing userState back
        ''' unchanged in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_time_follow_up_excelAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_machine_id As String, ByVal to_machine_id As String, ByVal from_department As String, ByVal to_department As String, ByVal from_category As String, ByVal to_category As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_shift As String, ByVal to_shift As String, ByVal start_time As String, ByVal stop_time As String, ByVal userState As Object)
            ' The shared completion delegate is built only once and then reused by every later
            ' call of this operation.
            If (Me.fensavo_report_production_time_follow_up_excelOperationCompleted Is Nothing) Then
                Me.fensavo_report_production_time_follow_up_excelOperationCompleted = AddressOf Me.Onfensavo_report_production_time_follow_up_excelOperationCompleted
            End If
            ' The argument array here is the same as in the blocking and Begin forms. The base
            ' class captures the current synchronization context here, and the completion handler
            ' later runs on it.
            Me.InvokeAsync("fensavo_report_production_time_follow_up_excel", New Object() {company_id, company_key, from_machine_id, to_machine_id, from_department, to_department, from_category, to_category, from_zone, to_zone, from_shift, to_shift, start_time, stop_time}, Me.fensavo_report_production_time_follow_up_excelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. It turns the base class's generic
        ''' completion arguments into this operation's own event-args type.
        ''' </summary>
        Private Sub Onfensavo_report_production_time_follow_up_excelOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to fensavo_report_production_time_follow_up_excelCompleted, the
            ' outcome of the call, including a failure, is lost.
            If (Not (Me.fensavo_report_production_time_follow_up_excelCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by the Async overload, because
                ' InvokeAsync always passes InvokeCompletedEventArgs to this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_time_follow_up_excelCompleted(Me, New fensavo_report_production_time_follow_up_excelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the hash list of synchronized files. sync_files_to_application is sent
        ''' as an XML boolean, and the service decides which files it selects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_file_hash_for_synched_files", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_file_hash_for_synched_files(ByVal company_id As String, ByVal company_key As String, ByVal sync_files_to_application As Boolean) As System.Data.DataSet
            ' The Boolean is boxed into the Object array in third position. That position must
            ' stay in step with the parameter order for the serializer to name the element
            ' correctly.
            Dim results() As Object = Me.Invoke("fensavo_get_file_hash_for_synched_files", New Object() {company_id, company_key, sync_files_to_application})
            ' Returns the DataSet at index 0, or Nothing if the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This must be paired with Endfensavo_get_file_hash_for_synched_files, which returns the
        ''' DataSet and throws any call failure.
        ''' </summary>
        Public Function Beginfensavo_get_file_hash_for_synched_files(ByVal company_id As String, ByVal company_key As String, ByVal sync_files_to_application As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the three request values go into the array. callback and asyncState stay on the
            ' client and come back through the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_file_hash_for_synched_files", New Object() {company_id, company_key, sync_files_to_application}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_get_file_hash_for_synched_files. A
        ''' result from another operation's Begin call does not match this operation.
        ''' </summary>
        Public Function Endfensavo_get_file_hash_for_synched_files(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState, so completions of concurrent calls made this way look
        ''' alike.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_hash_for_synched_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal sync_files_to_application As Boolean)
            Me.fensavo_get_file_hash_for_synched_filesAsync(company_id, company_key, sync_files_to_application, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once, and the DataSet arrives through
        ''' fensavo_get_file_hash_for_synched_filesCompleted on the caller's captured context.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_hash_for_synched_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal sync_files_to_application As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_file_hash_for_synched_filesOperationCompleted Is Nothing) Then
                ' The handler delegate is created lazily on the first Async call and reused
                ' afterward.
                Me.fensavo_get_file_hash_for_synched_filesOperationCompleted = AddressOf Me.Onfensavo_get_file_hash_for_synched_filesOperationCompleted
            End If
            ' The same three values as the blocking form are sent, and userState travels with the
            ' call to the completed event.
            Me.InvokeAsync("fensavo_get_file_hash_for_synched_files", New Object() {company_id, company_key, sync_files_to_application}, Me.fensavo_get_file_hash_for_synched_filesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_file_hash_for_synched_filesOperationCompleted(ByVal arg As Object)
            ' The result is reported only when fensavo_get_file_hash_for_synched_filesCompleted
            ' has a subscriber.
            If (Not (Me.fensavo_get_file_hash_for_synched_filesCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here, so the direct cast matches
                ' what InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_file_hash_for_synched_filesCompleted(Me, New fensavo_get_file_hash_for_synched_filesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the image hash list. It needs only the two company values, and the
        ''' result comes back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_file_hash_for_images", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_file_hash_for_images(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key go into the request, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_file_hash_for_images", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This must be paired with Endfensavo_get_file_hash_for_images on the same IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_file_hash_for_images(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two request values form the array. callback is run when the response arrives,
            ' possibly on a worker thread, since this path does not capture a synchronization
            ' context.
            Return Me.BeginInvoke("fensavo_get_file_hash_for_images", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any failure from the call, and index 0 holds the DataSet.
        ''' </summary>
        Public Function Endfensavo_get_file_hash_for_images(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_hash_for_imagesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_file_hash_for_imagesAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The DataSet arrives through fensavo_get_file_hash_for_imagesCompleted,
        ''' and userState comes back unchanged for matching.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_hash_for_imagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_file_hash_for_imagesOperationCompleted Is Nothing) Then
                ' A single delegate instance is kept in the field and reused for every call.
                Me.fensavo_get_file_hash_for_imagesOperationCompleted = AddressOf Me.Onfensavo_get_file_hash_for_imagesOperationCompleted
            End If
            ' Captures the caller's synchronization context for the completion handler. A
            ' duplicate non-Nothing userState on a pending call makes this throw.
            Me.InvokeAsync("fensavo_get_file_hash_for_images", New Object() {company_id, company_key}, Me.fensavo_get_file_hash_for_imagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_get_file_hash_for_imagesCompleted only when a handler is attached.
        ''' Otherwise the outcome, including a failure, is not reported anywhere.
        ''' </summary>
        Private Sub Onfensavo_get_file_hash_for_imagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_file_hash_for_imagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_file_hash_for_imagesCompleted(Me, New fensavo_get_file_hash_for_imagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that asks the service to clone the dashboard identified by record_no for
        ''' username. It returns the service's Boolean outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_clone_dashboard", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_clone_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String) As Boolean
            ' record_no is an Integer boxed into the array in third position. The order
            ' company_id, company_key, record_no, username must match the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_clone_dashboard", New Object() {company_id, company_key, record_no, username})
            ' CType of Nothing to Boolean yields False in Visual Basic. If results(0) were
            ' Nothing, the caller would see False, the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the clone call. Its outcome is only available by passing the returned
        ''' IAsyncResult to Endfensavo_clone_dashboard.
        ''' </summary>
        Public Function Beginfensavo_clone_dashboard(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_clone_dashboard", New Object() {company_id, company_key, record_no, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the clone call and rethrows its failure. The Boolean is read from
        ''' index 0.
        ''' </summary>
        Public Function Endfensavo_clone_dashboard(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, a Nothing result here becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_clone_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String)
            Me.fensavo_clone_dashboardAsync(company_id, company_key, record_no, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' When the event-based form is used, the Boolean outcome arrives only through
        ''' fensavo_clone_dashboardCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_clone_dashboardAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is built once and reused for every later clone call.
            If (Me.fensavo_clone_dashboardOperationCompleted Is Nothing) Then
                Me.fensavo_clone_dashboardOperationCompleted = AddressOf Me.Onfensavo_clone_dashboardOperationCompleted
            End If
            ' Sends the same four values as the blocking form. The completion handler runs on the
            ' context captured here.
            Me.InvokeAsync("fensavo_clone_dashboard", New Object() {company_id, company_key, record_no, username}, Me.fensavo_clone_dashboardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data into fensavo_clone_dashboardCompletedEventArgs, but only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_clone_dashboardOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_clone_dashboardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_clone_dashboardCompleted(Me, New fensavo_clone_dashboardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Base form of the detailed production report, with 13 request values. The shifts are
        ''' Integers, unlike the string shift filters of the stop-reason report. The machine
        ''' selection is passed as the DataSet dsMachine_id, which is serialized whole into the
        ''' request, so its size adds directly to the message size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_detailed", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_detailed(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet) As System.Data.DataSet
            ' The positions of these 13 values are the contract the suffixed variants below build
            ' on, since each of them only appends new values after dsMachine_id.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_detailed", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This must be paired with Endfensavo_report_production_report_detailed, which returns the
        ''' report DataSet or throws the call's failure.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_detailed(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same 13-value array as the blocking form. callback and asyncState are not sent to
            ' the service.
            Return Me.BeginInvoke("fensavo_report_production_report_detailed", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_report_production_report_detailed and returns
        ''' the report DataSet from index 0.
        ''' </summary>
        Public Function Endfensavo_report_production_report_detailed(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailedAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet)
            Me.fensavo_report_production_report_detailedAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The report arrives through
        ''' fensavo_report_production_report_detailedCompleted, on the synchronization context
        ''' captured here.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailedAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate for this operation is created once and kept for reuse.
            If (Me.fensavo_report_production_report_detailedOperationCompleted Is Nothing) Then
                Me.fensavo_report_production_report_detailedOperationCompleted = AddressOf Me.Onfensavo_report_production_report_detailedOperationCompleted
            End If
            ' Sends the 13 values. A second pending call with the same non-Nothing userState makes
            ' InvokeAsync throw.
            Me.InvokeAsync("fensavo_report_production_report_detailed", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id}, Me.fensavo_report_production_report_detailedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fensavo_report_production_report_detailedCompleted with the copied results,
        ''' error, cancel flag and userState, if a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_report_production_report_detailedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_production_report_detailedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_report_detailedCompleted(Me, New fensavo_report_production_report_detailedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same arguments as fensavo_report_production_report_detailed, plus
        ''' show_base_rolls at the end. It is a separate SOAP action, so calling it never reaches
        ''' the unsuffixed operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_detailed_2"& _ 
            "1_12_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_detailed_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean) As System.Data.DataSet
            ' show_base_rolls is the 14th value. The first 13 keep the positions they have in the
            ' unsuffixed operation.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_detailed_21_12_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the 21_12_0 report with the same 14 values. Pair it with
        ''' Endfensavo_report_production_report_detailed_21_12_0.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_detailed_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_production_report_detailed_21_12_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any failure of the call, and the report DataSet is read from index 0.
        ''' </summary>
        Public Function Endfensavo_report_production_report_detailed_21_12_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailed_21_12_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean)
            Me.fensavo_report_production_report_detailed_21_12_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The report arrives through
        ''' fensavo_report_production_report_detailed_21_12_0Completed, with userState returned
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailed_21_12_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal userState As Object)
            If (Me.fensavo_report_production_report_detailed_21_12_0OperationCompleted Is Nothing) Then
                ' Each versioned operation keeps its own completion delegate field, so completions
                ' of different versions never share a handler.
                Me.fensavo_report_production_report_detailed_21_12_0OperationCompleted = AddressOf Me.Onfensavo_report_production_report_detailed_21_12_0OperationCompleted
            End If
            ' Captures the caller's synchronization context and starts the call with the 14
            ' values.
            Me.InvokeAsync("fensavo_report_production_report_detailed_21_12_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls}, Me.fensavo_report_production_report_detailed_21_12_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the outcome only when fensavo_report_production_report_detailed_21_12_0Completed
        ''' has a handler.
        ''' </summary>
        Private Sub Onfensavo_report_production_report_detailed_21_12_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_production_report_detailed_21_12_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_report_detailed_21_12_0Completed(Me, New fensavo_report_production_report_detailed_21_12_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate SOAP action that appends show_target_result and target_type after
        ''' show_base_rolls, for 16 values. target_type is a free string that gets no client-side
        ''' check. The split literal joins into one action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_detailed_2"& _ 
            "2_7_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_detailed_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String) As System.Data.DataSet
            ' Values 1 to 14 match the 21_12_0 layout, and the two new values take positions 15
            ' and 16.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_detailed_22_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same 16 values. Its IAsyncResult belongs to
        ''' Endfensavo_report_production_report_detailed_22_7_0 only.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_detailed_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_production_report_detailed_22_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the 22_7_0 call finishes, rethrows its failure, and returns the DataSet at
        ''' index 0.
        ''' </summary>
        Public Function Endfensavo_report_production_report_detailed_22_7_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailed_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String)
            Me.fensavo_report_production_report_detailed_22_7_0Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once, and the report arrives through
        ''' fensavo_report_production_report_detailed_22_7_0Completed.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_report_detailed_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal userState As Object)
            If (Me.fensavo_report_production_report_detailed_22_7_0OperationCompleted Is Nothing) Then
                ' The delegate is built on the first Async call of this version and reused
                ' afterward.
                Me.fensavo_report_production_report_detailed_22_7_0OperationCompleted = AddressOf Me.Onfensavo_report_production_report_detailed_22_7_0OperationCompleted
            End If
            ' Sends the 16 values and captures the synchronization context on which the completion
            ' handler will run.
            Me.InvokeAsync("fensavo_report_production_report_detailed_22_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type}, Me.fensavo_report_production_report_detailed_22_7_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the base completion data into the 22_7_0 event arguments and raises the event,
        ''' but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_report_production_report_detailed_22_7_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_production_report_detailed_22_7_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_production_report_detailed_22_7_0Completed(Me, New fensavo_report_production_report_detailed_22_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Newest detailed-report action. It appends include_employee_time as the 17th value after
        ''' target_type, and the 16 values before it keep their 22_7_0 positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_report_detailed_2"& _ 
            "3_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_report_detailed_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal include_employee_time As Boolean) As System.Data.DataSet
            ' A DataSet is expected at index 0, and a missing one is returned as Nothing.
            Dim results() As Object = Me.Invoke("fensavo_report_production_report_detailed_23_1_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type, include_employee_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This must be paired with Endfensavo_report_production_report_detailed_23_1_0 on the same
        ''' IAsyncResult. That End call returns the report or throws the call's failure.
        ''' </summary>
        Public Function Beginfensavo_report_production_report_detailed_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal show_base_rolls As Boolean, ByVal show_target_result As Boolean, ByVal target_type As String, ByVal include_employee_time As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same 17-value array as the blocking form. The callback and asyncState stay on the
            ' client.
            Return Me.BeginInvoke("fensavo_report_production_report_detailed_23_1_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, show_base_rolls, show_target_result, target_type, include_employee_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from Beginfensavo_report_production_report_detailed_23_1_0 and
        ''' waits if the response is still outstanding.
        ''' </summary>
        Public Function Endfensavo_report_production_report_detailed_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Reads the report from index 0 of the decoded response values, following the same
            ' layout as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
