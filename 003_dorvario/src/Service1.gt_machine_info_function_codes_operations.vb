' Client proxy methods for a SOAP web service, built on the shared SoapHttpClientProtocol base,
' with each remote operation offered in up to three calling styles. A synchronous method sends its
' arguments through Invoke and blocks until the reply arrives. A Begin/End pair splits the same
' call across BeginInvoke and EndInvoke, so each End must receive the IAsyncResult that its own
' Begin returned. Async overloads start the call through InvokeAsync and report back through a
' private handler that raises a Completed event for that operation, using a completion delegate
' field that is created on first use. In every reply the return value sits at index 0 and is cast
' to the declared type.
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
    
    '''<remarks/>
    Public Function Beginfensavo_get_master_data_for_excel_export_3_0_N(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Unlike the other operations here, every argument is typed Object, so each value goes
        ' into the array with whatever runtime type the caller gave and the serializer works from
        ' that. The array order (dates, then parts, then machines) must match the server's
        ' parameter order. BeginInvoke returns at once, and callback, if not Nothing, runs when
        ' the reply arrives, with asyncState available on the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_get_master_data_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_master_data_for_excel_export_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the call to finish if it has not finished yet, and rethrows any SOAP
        ' fault or transport error the call produced, so failures surface here rather than in the
        ' Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply's return value is element 0. CType gives Nothing for a Nothing element and
        ' throws InvalidCastException if the element holds something other than a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_master_data_for_excel_export_3_0_NAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object)
        ' Forwards with Nothing as userState, so a caller of this overload gets no per-call token
        ' to tell results apart in the Completed event or to pass to CancelAsync.
        Me.fensavo_get_master_data_for_excel_export_3_0_NAsync(company_id, company_key, strTool_id, fromDate, toDate, fromPart, toPart, fromMachine, toMachine, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_master_data_for_excel_export_3_0_NAsync(ByVal company_id As Object, ByVal company_key As Object, ByVal strTool_id As Object, ByVal fromDate As Object, ByVal toDate As Object, ByVal fromPart As Object, ByVal toPart As Object, ByVal fromMachine As Object, ByVal toMachine As Object, ByVal userState As Object)
        ' The completion delegate is created on first use and then reused for every later async
        ' call of this operation on the same proxy instance.
        If (Me.fensavo_get_master_data_for_excel_export_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_master_data_for_excel_export_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_master_data_for_excel_export_3_0_NOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the reply or an error arrives, the delegate is
        ' invoked through the synchronization context captured at this call, so when started on a
        ' UI thread the handler below runs back on that thread.
        Me.InvokeAsync("fensavo_get_master_data_for_excel_export_3_0_N", New Object() {company_id, company_key, strTool_id, fromDate, toDate, fromPart, toPart, fromMachine, toMachine}, Me.fensavo_get_master_data_for_excel_export_3_0_NOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Adapts the base class's untyped completion callback into this operation's typed Completed
    ''' event.
    ''' </summary>
    Private Sub Onfensavo_get_master_data_for_excel_export_3_0_NOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached, and in that case the
        ' outcome, including any error, is discarded without notice.
        If (Not (Me.fensavo_get_master_data_for_excel_export_3_0_NCompletedEvent) Is Nothing) Then
            ' arg comes from the InvokeAsync call above, so the cast to InvokeCompletedEventArgs
            ' holds for calls started through this class.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across unchanged, so subscribers must
            ' check Error and Cancelled before reading the result held in Results.
            RaiseEvent fensavo_get_master_data_for_excel_export_3_0_NCompleted(Me, New fensavo_get_master_data_for_excel_export_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_work_order_within_dates", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_work_order_within_dates(ByVal company_id As String, ByVal company_key As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strFrom_part As String, ByVal strTo_part As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the reply arrives and throws on a SOAP fault or
        ' transport error. The string is the name of this client method, which the base class uses
        ' to find the method's SoapDocumentMethod metadata, so renaming the method without also
        ' changing the string breaks the call. The order here is dates, then machines, then parts,
        ' unlike the export operation above, which sends parts before machines.
        Dim results() As Object = Me.Invoke("fensavo_get_work_order_within_dates", New Object() {company_id, company_key, strStart_date, strEnd_date, strMachine_from, strMachine_to, strFrom_part, strTo_part})
        ' Dates and the machine and part bounds are all passed as strings with no parsing on this
        ' side, so their format is whatever the server accepts. The reply's first element is cast
        ' to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_work_order_within_dates(ByVal company_id As String, ByVal company_key As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same eight strings in the same order as the synchronous call; only the way the
        ' result is delivered differs.
        Return Me.BeginInvoke("fensavo_get_work_order_within_dates", New Object() {company_id, company_key, strStart_date, strEnd_date, strMachine_from, strMachine_to, strFrom_part, strTo_part}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_work_order_within_dates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be paired with the IAsyncResult from Beginfensavo_get_work_order_within_dates. The
        ' result at index 0 is cast to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_within_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strFrom_part As String, ByVal strTo_part As String)
        ' Supplies Nothing as userState and otherwise passes the eight strings through unchanged
        ' to the full overload.
        Me.fensavo_get_work_order_within_datesAsync(company_id, company_key, strStart_date, strEnd_date, strMachine_from, strMachine_to, strFrom_part, strTo_part, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_work_order_within_datesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal userState As Object)
        ' Assigns this operation's own SendOrPostCallback field on first use. The field is then
        ' shared by every async work-order request made on this instance.
        If (Me.fensavo_get_work_order_within_datesOperationCompleted Is Nothing) Then
            Me.fensavo_get_work_order_within_datesOperationCompleted = AddressOf Me.Onfensavo_get_work_order_within_datesOperationCompleted
        End If
        ' Several requests may be in flight at once. Passing a distinct userState on each one lets
        ' the Completed handler see which request a result belongs to.
        Me.InvokeAsync("fensavo_get_work_order_within_dates", New Object() {company_id, company_key, strStart_date, strEnd_date, strMachine_from, strMachine_to, strFrom_part, strTo_part}, Me.fensavo_get_work_order_within_datesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished async work-order request, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_work_order_within_datesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, no event is raised and the DataSet is dropped.
        If (Not (Me.fensavo_get_work_order_within_datesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args wrap the raw Results array, and the DataSet is its first
            ' element.
            RaiseEvent fensavo_get_work_order_within_datesCompleted(Me, New fensavo_get_work_order_within_datesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_current_stop_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_current_stop_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Integer
        ' Sends three strings, the company pair and the machine id, and the reply carries a single
        ' integer.
        Dim results() As Object = Me.Invoke("fensavo_get_current_stop_no", New Object() {company_id, company_key, machine_id})
        ' CType to Integer turns a Nothing element into 0, so a missing return value cannot be
        ' told apart from a real result of 0. An element of another type is converted under VB
        ' rules or throws InvalidCastException.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_current_stop_no(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the stop-number call. Nothing is converted until the matching End method
        ' runs.
        Return Me.BeginInvoke("fensavo_get_current_stop_no", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_current_stop_no(ByVal asyncResult As System.IAsyncResult) As Integer
        ' Rethrows any error from the call that the matching Begin method started.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same conversion as the synchronous form, so a Nothing element also becomes 0
        ' here.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_current_stop_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Forwards with Nothing as userState to the overload that takes a state object.
        Me.fensavo_get_current_stop_noAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_current_stop_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Creates this operation's completion delegate once for each proxy instance.
        If (Me.fensavo_get_current_stop_noOperationCompleted Is Nothing) Then
            Me.fensavo_get_current_stop_noOperationCompleted = AddressOf Me.Onfensavo_get_current_stop_noOperationCompleted
        End If
        ' The arguments go into the array in the server's order: company_id, company_key,
        ' machine_id.
        Me.InvokeAsync("fensavo_get_current_stop_no", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_current_stop_noOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the raw completion into the stop-number Completed event. Without a subscriber, the
    ''' integer result is dropped.
    ''' </summary>
    Private Sub Onfensavo_get_current_stop_noOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_current_stop_noCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_current_stop_noCompleted(Me, New fensavo_get_current_stop_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_planned_speed_at_wo_start", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_planned_speed_at_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strStarted_card_no As String) As Boolean
        ' Sends four strings: the company pair, the machine id and the started card number. The
        ' Boolean reply is the only feedback this proxy gives about the update.
        Dim results() As Object = Me.Invoke("fensavo_update_planned_speed_at_wo_start", New Object() {company_id, company_key, machine_id, strStarted_card_no})
        ' CType turns a Nothing element into False, so a missing return value reads the same as a
        ' reported False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_planned_speed_at_wo_start(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strStarted_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four arguments in the same order. The Boolean is only available after the End call.
        Return Me.BeginInvoke("fensavo_update_planned_speed_at_wo_start", New Object() {company_id, company_key, machine_id, strStarted_card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_planned_speed_at_wo_start(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' A server fault raised by the update is rethrown here, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A Nothing element becomes False here as well, just as in the synchronous form.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_planned_speed_at_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strStarted_card_no As String)
        ' Forwards with Nothing as userState, which leaves several concurrent updates
        ' indistinguishable in the Completed event.
        Me.fensavo_update_planned_speed_at_wo_startAsync(company_id, company_key, machine_id, strStarted_card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_planned_speed_at_wo_startAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strStarted_card_no As String, ByVal userState As Object)
        ' Lazy creation of the update operation's own completion delegate.
        If (Me.fensavo_update_planned_speed_at_wo_startOperationCompleted Is Nothing) Then
            Me.fensavo_update_planned_speed_at_wo_startOperationCompleted = AddressOf Me.Onfensavo_update_planned_speed_at_wo_startOperationCompleted
        End If
        ' The update outcome reaches the caller only through the update Completed event raised by
        ' the handler below.
        Me.InvokeAsync("fensavo_update_planned_speed_at_wo_start", New Object() {company_id, company_key, machine_id, strStarted_card_no}, Me.fensavo_update_planned_speed_at_wo_startOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When no handler is attached, the update still runs on the server but its Boolean result is
    ''' not reported.
    ''' </summary>
    Private Sub Onfensavo_update_planned_speed_at_wo_startOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_planned_speed_at_wo_startCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_planned_speed_at_wo_startCompleted(Me, New fensavo_update_planned_speed_at_wo_startCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_function_codes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_function_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Only the company pair is sent. The reply is returned as the DataSet in element 0.
        Dim results() As Object = Me.Invoke("fensavo_get_function_codes", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_function_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes the same two strings, plus the callback and state that are handed
        ' back on completion.
        Return Me.BeginInvoke("fensavo_get_function_codes", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_function_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits for the reply if needed and rethrows any failure of the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_function_codesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_function_codesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_function_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy creation of this operation's own completion delegate, kept apart from the delegate
        ' of the suffixed operation below.
        If (Me.fensavo_get_function_codesOperationCompleted Is Nothing) Then
            Me.fensavo_get_function_codesOperationCompleted = AddressOf Me.Onfensavo_get_function_codesOperationCompleted
        End If
        ' The company pair is sent and the result arrives through the function-codes Completed
        ' event.
        Me.InvokeAsync("fensavo_get_function_codes", New Object() {company_id, company_key}, Me.fensavo_get_function_codesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion for the function-codes Completed event, or drops it when no handler
    ''' is attached.
    ''' </summary>
    Private Sub Onfensavo_get_function_codesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_function_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_function_codesCompleted(Me, New fensavo_get_function_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_function_codes_and_stop_codes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_function_codes_and_stop_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' The operation name differs from fensavo_get_function_codes only by its suffix, and each
        ' string must stay tied to its own method.
        Dim results() As Object = Me.Invoke("fensavo_get_function_codes_and_stop_codes", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_function_codes_and_stop_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form must also carry the full suffixed name. With the shorter name, the call
        ' would silently reach the other operation instead of failing.
        Return Me.BeginInvoke("fensavo_get_function_codes_and_stop_codes", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_function_codes_and_stop_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Casts element 0 to DataSet, which yields Nothing for a Nothing element.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_function_codes_and_stop_codesAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_function_codes_and_stop_codesAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_function_codes_and_stop_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_function_codes_and_stop_codesOperationCompleted Is Nothing) Then
            Me.fensavo_get_function_codes_and_stop_codesOperationCompleted = AddressOf Me.Onfensavo_get_function_codes_and_stop_codesOperationCompleted
        End If
        ' Uses its own completion delegate field, so its events never mix with those of
        ' fensavo_get_function_codes.
        Me.InvokeAsync("fensavo_get_function_codes_and_stop_codes", New Object() {company_id, company_key}, Me.fensavo_get_function_codes_and_stop_codesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises only the suffixed operation's Completed event, so subscribers to the shorter-named
    ''' event never see these results.
    ''' </summary>
    Private Sub Onfensavo_get_function_codes_and_stop_codesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_function_codes_and_stop_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_function_codes_and_stop_codesCompleted(Me, New fensavo_get_function_codes_and_stop_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistical_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_statistical_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal type As String, ByVal criteria As String) As System.Data.DataSet
        ' Sends five strings in this order: company_id, company_key, user_name, type, criteria.
        ' Their contents pass through untouched, so any meaning given to type or criteria is
        ' applied on the server.
        Dim results() As Object = Me.Invoke("fensavo_get_statistical_data", New Object() {company_id, company_key, user_name, type, criteria})
        ' The result is the DataSet in element 0 of the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_statistical_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal type As String, ByVal criteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes the same five strings in the same order, then the callback and
        ' state.
        Return Me.BeginInvoke("fensavo_get_statistical_data", New Object() {company_id, company_key, user_name, type, criteria}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_statistical_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the statistics call and then casts element 0 to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistical_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal type As String, ByVal criteria As String)
        ' Forwards the five strings with Nothing as userState.
        Me.fensavo_get_statistical_dataAsync(company_id, company_key, user_name, type, criteria, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_statistical_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal type As String, ByVal criteria As String, ByVal userState As Object)
        ' Lazy creation of the statistics operation's completion delegate, reused by later calls
        ' on this instance.
        If (Me.fensavo_get_statistical_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_statistical_dataOperationCompleted = AddressOf Me.Onfensavo_get_statistical_dataOperationCompleted
        End If
        ' The argument order must match the synchronous call, since the server binds the arguments
        ' by their position in the array.
        Me.InvokeAsync("fensavo_get_statistical_data", New Object() {company_id, company_key, user_name, type, criteria}, Me.fensavo_get_statistical_dataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion to the statistics Completed event when at least one handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_statistical_dataOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_statistical_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_statistical_dataCompleted(Me, New fensavo_get_statistical_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/attention_get_GT_tabular_info_3_by_4", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function attention_get_GT_tabular_info_3_by_4(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' This operation name and its action URI start with attention_ instead of fensavo_, and
        ' the string here must keep that prefix.
        Dim results() As Object = Me.Invoke("attention_get_GT_tabular_info_3_by_4", New Object() {company_id, company_key})
        ' Element 0 is cast to DataSet, the same as for the other DataSet operations; only the
        ' name prefix differs.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginattention_get_GT_tabular_info_3_by_4(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form carries the same attention_ name and the company pair.
        Return Me.BeginInvoke("attention_get_GT_tabular_info_3_by_4", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endattention_get_GT_tabular_info_3_by_4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the call and then casts element 0 to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub attention_get_GT_tabular_info_3_by_4Async(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.attention_get_GT_tabular_info_3_by_4Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub attention_get_GT_tabular_info_3_by_4Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.attention_get_GT_tabular_info_3_by_4OperationCompleted Is Nothing) Then
            Me.attention_get_GT_tabular_info_3_by_4OperationCompleted = AddressOf Me.Onattention_get_GT_tabular_info_3_by_4OperationCompleted
        End If
        ' Same attention_ name as the synchronous call. Mixing it with a fensavo_ prefix would
        ' break the lookup.
        Me.InvokeAsync("attention_get_GT_tabular_info_3_by_4", New Object() {company_id, company_key}, Me.attention_get_GT_tabular_info_3_by_4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the attention_ Completed event, or discards the result when no handler is attached.
    ''' </summary>
    Private Sub Onattention_get_GT_tabular_info_3_by_4OperationCompleted(ByVal arg As Object)
        If (Not (Me.attention_get_GT_tabular_info_3_by_4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent attention_get_GT_tabular_info_3_by_4Completed(Me, New attention_get_GT_tabular_info_3_by_4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_machine_5_and_6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_GT_machine_5_and_6(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends only the company pair and blocks until the reply's DataSet arrives.
        Dim results() As Object = Me.Invoke("fensavo_get_GT_machine_5_and_6", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_GT_machine_5_and_6(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same two strings; the result is read through the matching End
        ' method.
        Return Me.BeginInvoke("fensavo_get_GT_machine_5_and_6", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_GT_machine_5_and_6(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the call and then casts element 0 to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_GT_machine_5_and_6Async(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_GT_machine_5_and_6Async(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_GT_machine_5_and_6Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Lazy creation of this operation's completion delegate, kept separate from the delegate
        ' of the _info variant.
        If (Me.fensavo_get_GT_machine_5_and_6OperationCompleted Is Nothing) Then
            Me.fensavo_get_GT_machine_5_and_6OperationCompleted = AddressOf Me.Onfensavo_get_GT_machine_5_and_6OperationCompleted
        End If
        ' The result is delivered through this operation's own Completed event.
        Me.InvokeAsync("fensavo_get_GT_machine_5_and_6", New Object() {company_id, company_key}, Me.fensavo_get_GT_machine_5_and_6OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion for subscribers, or drops it when none are attached.
    ''' </summary>
    Private Sub Onfensavo_get_GT_machine_5_and_6OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_GT_machine_5_and_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_GT_machine_5_and_6Completed(Me, New fensavo_get_GT_machine_5_and_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_machine_5_and_6_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_GT_machine_5_and_6_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Differs from fensavo_get_GT_machine_5_and_6 only by the _info suffix, which must also
        ' match the attribute's action URI.
        Dim results() As Object = Me.Invoke("fensavo_get_GT_machine_5_and_6_info", New Object() {company_id, company_key})
        ' As with the shorter-named operation, element 0 of the reply is cast to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_GT_machine_5_and_6_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The suffixed name must be used here as well. Otherwise the Begin call would reach the
        ' shorter-named operation.
        Return Me.BeginInvoke("fensavo_get_GT_machine_5_and_6_info", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_GT_machine_5_and_6_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the _info call and then casts element 0 to DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_GT_machine_5_and_6_infoAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState.
        Me.fensavo_get_GT_machine_5_and_6_infoAsync(company_id, company_key, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_GT_machine_5_and_6_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_GT_machine_5_and_6_infoOperationCompleted Is Nothing) Then
            Me.fensavo_get_GT_machine_5_and_6_infoOperationCompleted = AddressOf Me.Onfensavo_get_GT_machine_5_and_6_infoOperationCompleted
        End If
        ' Results arrive through fensavo_get_GT_machine_5_and_6_infoCompleted, not the event of
        ' the shorter-named operation.
        Me.InvokeAsync("fensavo_get_GT_machine_5_and_6_info", New Object() {company_id, company_key}, Me.fensavo_get_GT_machine_5_and_6_infoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the _info Completed event when at least one handler is attached, and otherwise drops
    ''' the result.
    ''' </summary>
    Private Sub Onfensavo_get_GT_machine_5_and_6_infoOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_GT_machine_5_and_6_infoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_GT_machine_5_and_6_infoCompleted(Me, New fensavo_get_GT_machine_5_and_6_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_GT_machine_1_to_4_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_GT_machine_1_to_4_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Same shape as the other machine queries: the company pair goes out, a DataSet comes
        ' back, and the calling thread waits for the reply.
        Dim results() As Object = Me.Invoke("fensavo_get_GT_machine_1_to_4_info", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_GT_machine_1_to_4_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same two strings. The DataSet is read through the matching End
        ' method.
        Return Me.BeginInvoke("fensavo_get_GT_machine_1_to_4_info", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_GT_machine_1_to_4_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any fault from the call and then casts element 0 to DataSet, which yields
        ' Nothing for a Nothing element.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_GT_machine_1_to_4_infoAsync(ByVal company_id As String, ByVal company_key As String)
        ' Forwards with Nothing as userState to the overload of this operation that takes a state
        ' object.
        Me.fensavo_get_GT_machine_1_to_4_infoAsync(company_id, company_key, Nothing)
    End Sub
    
End Class
