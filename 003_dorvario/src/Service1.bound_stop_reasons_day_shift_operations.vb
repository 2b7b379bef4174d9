' Client-side proxy calls for a SOAP web service, with each remote operation reachable in three
' calling styles that all go through the SoapHttpClientProtocol base class. The synchronous method
' carries the SoapDocumentMethod attribute and calls Invoke, blocking until the reply is
' deserialized. The Begin/End pair follows the IAsyncResult pattern through BeginInvoke and
' EndInvoke. The Async overloads follow the event pattern through InvokeAsync, sending completion
' through a private handler that wraps the base class arguments and raises a per-operation
' Completed event. All three styles send the same operation name string with a positional argument
' array, and the result is read from element 0 of the returned object array: a DataSet for every
' operation except one, which returns a Boolean.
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
    Public Function Beginfensavo_get_shift_interval_shifts_back(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iShifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke finds the SOAP settings by the operation name string, which must match a
        ' method of this class carrying the SoapDocumentMethod attribute. The argument array is
        ' matched by position to that method's parameters, so these four values must stay in this
        ' order. iShifts_back is boxed into the Object array. The callback runs on a thread pool
        ' thread once the reply arrives, and asyncState comes back through
        ' IAsyncResult.AsyncState.
        Return Me.BeginInvoke("fensavo_get_shift_interval_shifts_back", New Object() {company_id, company_key, strMachine_id, iShifts_back}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_shift_interval_shifts_back(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the reply has not arrived yet, EndInvoke blocks until it does. Any server error reply
        ' or transport failure from the call is rethrown here. The argument must be the
        ' IAsyncResult returned by the matching Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply array holds one entry per return value and per ByRef parameter. With no ByRef
        ' parameters, index 0 is the only entry. If the reply carries no DataSet, results(0) is
        ' Nothing, and so is the return value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_shift_interval_shifts_backAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iShifts_back As Integer)
        ' This overload forwards with userState Nothing. Results still arrive through the
        ' Completed event, but they carry no state the caller can use to match them to a request.
        Me.fensavo_get_shift_interval_shifts_backAsync(company_id, company_key, strMachine_id, iShifts_back, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_shift_interval_shifts_backAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iShifts_back As Integer, ByVal userState As Object)
        ' The SendOrPostCallback field is filled on first use and then kept, so later calls reuse
        ' one delegate instead of creating a new one each time.
        If (Me.fensavo_get_shift_interval_shifts_backOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler to this instance. InvokeAsync calls it through
            ' the synchronization context captured when the call started, so a call made on a UI
            ' thread gets its Completed event on that thread.
            Me.fensavo_get_shift_interval_shifts_backOperationCompleted = AddressOf Me.Onfensavo_get_shift_interval_shifts_backOperationCompleted
        End If
        ' InvokeAsync returns at once and throws nothing for server or network errors; those
        ' arrive later in the completion arguments. The base class rejects a new call while
        ' another call with the same non-Nothing userState is still pending.
        Me.InvokeAsync("fensavo_get_shift_interval_shifts_back", New Object() {company_id, company_key, strMachine_id, iShifts_back}, Me.fensavo_get_shift_interval_shifts_backOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' arg is typed Object because the handler is called as a SendOrPostCallback. The base class
    ''' passes an InvokeCompletedEventArgs in it.
    ''' </summary>
    Private Sub Onfensavo_get_shift_interval_shifts_backOperationCompleted(ByVal arg As Object)
        ' The CompletedEvent field is the backing delegate that Visual Basic generates for the
        ' event, and it is Nothing while no handler is attached. Testing it first skips building
        ' an arguments object that no handler would read.
        If (Not (Me.fensavo_get_shift_interval_shifts_backCompletedEvent) Is Nothing) Then
            ' The cast succeeds because InvokeAsync hands its callback this type; any other
            ' argument would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed to the operation-specific
            ' arguments class. When Error is set or Cancelled is True, Results may hold no usable
            ' DataSet, so handlers need to test those two first.
            RaiseEvent fensavo_get_shift_interval_shifts_backCompleted(Me, New fensavo_get_shift_interval_shifts_backCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_day_start_and_end", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_day_start_and_end(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iDays_back As Integer) As System.Data.DataSet
        ' Invoke writes one wrapper element named after the method, as the Wrapped style requires,
        ' in the request namespace from the attribute, with each parameter as a child element in
        ' declared order. It then sends the request and blocks. A server error reply surfaces as
        ' SoapException and a network failure as WebException.
        Dim results() As Object = Me.Invoke("fensavo_get_day_start_and_end", New Object() {company_id, company_key, strMachine_id, iDays_back})
        ' iDays_back is sent exactly as given. The proxy does no range check, so zero or negative
        ' values reach the server unchanged.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_day_start_and_end(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iDays_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order is the same as in the synchronous call above. Each Begin should be
        ' followed by exactly one End that receives the IAsyncResult returned here.
        Return Me.BeginInvoke("fensavo_get_day_start_and_end", New Object() {company_id, company_key, strMachine_id, iDays_back}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_day_start_and_end(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Calling End before the call completes blocks the calling thread. Calling it from inside
        ' the AsyncCallback avoids that wait, because the call has finished by the time the
        ' callback runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result comes from the single entry at index 0, read the same way as in the
        ' synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_day_start_and_endAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iDays_back As Integer)
        ' This overload exists so callers that track no state can omit userState; it adds Nothing
        ' and forwards.
        Me.fensavo_get_day_start_and_endAsync(company_id, company_key, strMachine_id, iDays_back, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_day_start_and_endAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iDays_back As Integer, ByVal userState As Object)
        ' Each operation has its own delegate field and handler, so completions of different
        ' operations never reach another operation's Completed event.
        If (Me.fensavo_get_day_start_and_endOperationCompleted Is Nothing) Then
            Me.fensavo_get_day_start_and_endOperationCompleted = AddressOf Me.Onfensavo_get_day_start_and_endOperationCompleted
        End If
        ' This array must match the synchronous method's parameter list exactly, because the base
        ' class serializes it against that method's metadata. Adding a parameter means changing
        ' the Invoke, BeginInvoke and InvokeAsync arrays for this operation together.
        Me.InvokeAsync("fensavo_get_day_start_and_end", New Object() {company_id, company_key, strMachine_id, iDays_back}, Me.fensavo_get_day_start_and_endOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler runs once per completed InvokeAsync call, whether that call succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub Onfensavo_get_day_start_and_endOperationCompleted(ByVal arg As Object)
        ' The field is tested at completion time rather than when the call started, so a handler
        ' attached after the call began still receives the result.
        If (Not (Me.fensavo_get_day_start_and_endCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent calls the handlers inside this callback. An exception thrown by a handler
            ' therefore goes to the synchronization context that ran it, not to the code that
            ' called the Async method.
            RaiseEvent fensavo_get_day_start_and_endCompleted(Me, New fensavo_get_day_start_and_endCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_machine_16_1_1", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_mtbf_production_report_machine_16_1_1(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String) As System.Data.DataSet
        ' This call sends thirteen values. top_n is boxed as an Integer and serialized as an XML
        ' integer. The ten strings after it form five from/to pairs, dates included, and are
        ' passed unchanged, so any date format is whatever text the caller supplies.
        Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_machine_16_1_1", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date})
        ' The DataSet has whatever schema the server returned. Nothing here checks its tables or
        ' columns, so code that reads it has to cope with a missing table itself.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_mtbf_production_report_machine_16_1_1(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Because every bound is a String, swapping two of them still compiles and still sends. A
        ' mistake in argument order therefore shows up only in the returned data.
        Return Me.BeginInvoke("fensavo_get_mtbf_production_report_machine_16_1_1", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_mtbf_production_report_machine_16_1_1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke also rethrows any failure from serializing the thirteen arguments, because the
        ' request is built after Begin returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet conversion is the same as in the synchronous report call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_machine_16_1_1Async(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String)
        ' This forwards the thirteen values unchanged and adds Nothing as userState.
        Me.fensavo_get_mtbf_production_report_machine_16_1_1Async(company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_machine_16_1_1Async(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
        ' The test-then-assign is not locked. If two threads race here, each creates an equivalent
        ' delegate to the same handler, so either one works.
        If (Me.fensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted Is Nothing) Then
            Me.fensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted
        End If
        ' Completion is reported only through the Completed event. Without a handler attached, the
        ' report data is received and then dropped.
        Me.InvokeAsync("fensavo_get_mtbf_production_report_machine_16_1_1", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, Me.fensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When this runs, the request has already completed and the reply, if any, is held in arg.
    ''' </summary>
    Private Sub Onfensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted(ByVal arg As Object)
        ' If no handler is attached, nothing happens and the reply is not kept anywhere.
        If (Not (Me.fensavo_get_mtbf_production_report_machine_16_1_1CompletedEvent) Is Nothing) Then
            ' The cast depends on InvokeAsync being the only code that calls this handler.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object given to the Async overload, so a caller that ran several
            ' report queries at once can tell their results apart by it.
            RaiseEvent fensavo_get_mtbf_production_report_machine_16_1_1Completed(Me, New fensavo_get_mtbf_production_report_machine_16_1_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_pivot_graph", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_scrap_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String) As System.Data.DataSet
        ' This call sends eighteen arguments: the two company values, then eight from/to pairs,
        ' all String. The start and stop date strings sit at indexes 10 and 11. Unlike the report
        ' call above, the machine bounds come after zone here, at indexes 8 and 9, so that call's
        ' argument order cannot be reused.
        Dim results() As Object = Me.Invoke("fensavo_report_scrap_pivot_graph", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to})
        ' The DataSet is returned as received, and the proxy reshapes nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_scrap_pivot_graph(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The eighteen values must appear in the same order as in the synchronous call, or the
        ' server receives each value under a different parameter name.
        Return Me.BeginInvoke("fensavo_report_scrap_pivot_graph", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_scrap_pivot_graph(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the Begin call was made with a callback, the callback is a natural place to call
        ' this, because the result is complete by then.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is read from the single entry at index 0, the same as in the synchronous
        ' call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_scrap_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String)
        ' The eighteen values are forwarded unchanged with Nothing as userState.
        Me.fensavo_report_scrap_pivot_graphAsync(company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_scrap_pivot_graphAsync(ByVal company_id As String, ByVal company_key As String, ByVal strDepartment_from As String, ByVal strDepartment_to As String, ByVal strCategory_from As String, ByVal strCategory_to As String, ByVal strZone_from As String, ByVal strZone_to As String, ByVal strMachine_from As String, ByVal strMachine_to As String, ByVal strStart_date As String, ByVal strStop_date As String, ByVal strTool_id_from As String, ByVal strTool_id_to As String, ByVal strScrap_reason_from As String, ByVal strScrap_reason_to As String, ByVal strPart_from As String, ByVal strPart_to As String, ByVal userState As Object)
        ' The delegate is created lazily and kept for later calls, as for the other operations.
        If (Me.fensavo_report_scrap_pivot_graphOperationCompleted Is Nothing) Then
            Me.fensavo_report_scrap_pivot_graphOperationCompleted = AddressOf Me.Onfensavo_report_scrap_pivot_graphOperationCompleted
        End If
        ' Large argument lists go into one request body. A serialization failure surfaces through
        ' Error in the completion arguments, not as an exception from this call.
        Me.InvokeAsync("fensavo_report_scrap_pivot_graph", New Object() {company_id, company_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strStart_date, strStop_date, strTool_id_from, strTool_id_to, strScrap_reason_from, strScrap_reason_to, strPart_from, strPart_to}, Me.fensavo_report_scrap_pivot_graphOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler follows the same completion path as the other operations, but raises this
    ''' operation's own event.
    ''' </summary>
    Private Sub Onfensavo_report_scrap_pivot_graphOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the call completes silently.
        If (Not (Me.fensavo_report_scrap_pivot_graphCompletedEvent) Is Nothing) Then
            ' The InvokeCompletedEventArgs carries the raw Results array, not a typed DataSet.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments class receives the array and the status flags. Reading a DataSet from
            ' the array is left to that class and its consumers.
            RaiseEvent fensavo_report_scrap_pivot_graphCompleted(Me, New fensavo_report_scrap_pivot_graphCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_type_by_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_part_type_by_id(ByVal company_id As String, ByVal company_key As String, ByVal part_type_id As String) As System.Data.DataSet
        ' There is one lookup key besides the two company values. The server's DataSet is returned
        ' whatever it contains, including a DataSet with no rows.
        Dim results() As Object = Me.Invoke("fensavo_get_part_type_by_id", New Object() {company_id, company_key, part_type_id})
        ' If the reply has no element, the conversion of Nothing yields Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_part_type_by_id(ByVal company_id As String, ByVal company_key As String, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin returns as soon as the request is queued. Any error appears only when
        ' Endfensavo_get_part_type_by_id is called.
        Return Me.BeginInvoke("fensavo_get_part_type_by_id", New Object() {company_id, company_key, part_type_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_part_type_by_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' This must receive the IAsyncResult from this operation's Begin call. A result from
        ' another operation's Begin does not belong to this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The conversion is the same as in the synchronous lookup.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_part_type_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_id As String)
        ' The three values are forwarded and userState is Nothing.
        Me.fensavo_get_part_type_by_idAsync(company_id, company_key, part_type_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_part_type_by_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_id As String, ByVal userState As Object)
        ' The delegate is created on the first Async call for this operation and reused
        ' afterwards.
        If (Me.fensavo_get_part_type_by_idOperationCompleted Is Nothing) Then
            Me.fensavo_get_part_type_by_idOperationCompleted = AddressOf Me.Onfensavo_get_part_type_by_idOperationCompleted
        End If
        ' The call returns before any network work finishes. The outcome is delivered only to the
        ' Completed event handler.
        Me.InvokeAsync("fensavo_get_part_type_by_id", New Object() {company_id, company_key, part_type_id}, Me.fensavo_get_part_type_by_idOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler is called by the base class after the lookup completes or fails.
    ''' </summary>
    Private Sub Onfensavo_get_part_type_by_idOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, nothing is raised and the result is dropped.
        If (Not (Me.fensavo_get_part_type_by_idCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Error is set, the lookup failed and Results should not be read for a DataSet.
            RaiseEvent fensavo_get_part_type_by_idCompleted(Me, New fensavo_get_part_type_by_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_order_running_16_1_6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_is_order_running_16_1_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal part_type_id As String) As Boolean
        ' This call sends seven string arguments. The reply is read as a Boolean, not a DataSet.
        Dim results() As Object = Me.Invoke("fensavo_is_order_running_16_1_6", New Object() {company_id, company_key, machine_id, part_no, op_no, tool_id, part_type_id})
        ' In Visual Basic, CType(Nothing, Boolean) yields False, so a reply without a value looks
        ' the same as a real False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_is_order_running_16_1_6(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven strings go in the same order as in the synchronous call; every one is a
        ' String, so the compiler cannot catch a swapped pair.
        Return Me.BeginInvoke("fensavo_is_order_running_16_1_6", New Object() {company_id, company_key, machine_id, part_no, op_no, tool_id, part_type_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_is_order_running_16_1_6(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows a failed call here, which separates an error from a False answer.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The conversion is the same as in the synchronous call, so a missing value also becomes
        ' False here.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_is_order_running_16_1_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal part_type_id As String)
        ' The seven values are forwarded with Nothing as userState.
        Me.fensavo_is_order_running_16_1_6Async(company_id, company_key, machine_id, part_no, op_no, tool_id, part_type_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_is_order_running_16_1_6Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal part_type_id As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused.
        If (Me.fensavo_is_order_running_16_1_6OperationCompleted Is Nothing) Then
            Me.fensavo_is_order_running_16_1_6OperationCompleted = AddressOf Me.Onfensavo_is_order_running_16_1_6OperationCompleted
        End If
        ' The Boolean answer arrives only in the completion arguments. No value comes back from
        ' this call.
        Me.InvokeAsync("fensavo_is_order_running_16_1_6", New Object() {company_id, company_key, machine_id, part_no, op_no, tool_id, part_type_id}, Me.fensavo_is_order_running_16_1_6OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler runs after the request finishes, however it ended.
    ''' </summary>
    Private Sub Onfensavo_is_order_running_16_1_6OperationCompleted(ByVal arg As Object)
        ' No handler means no event is raised, and the answer is discarded.
        If (Not (Me.fensavo_is_order_running_16_1_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean stays boxed inside Results until the arguments class or a handler
            ' converts it.
            RaiseEvent fensavo_is_order_running_16_1_6Completed(Me, New fensavo_is_order_running_16_1_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String) As System.Data.DataSet
        ' This takes the same five parameters, in the same order, as the machine-bound list call
        ' below. Only the operation name differs, so using the wrong name still sends a valid
        ' request to a different server method.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0", New Object() {company_id, company_key, machine_id, application, username})
        ' A DataSet is returned as sent, and nothing here merges or filters rows.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order matches the synchronous call above, and username stays last.
        Return Me.BeginInvoke("fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0", New Object() {company_id, company_key, machine_id, application, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any failure from the call and otherwise returns the reply array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is read from the single entry at index 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String)
        ' The five values are forwarded with Nothing as userState.
        Me.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0Async(company_id, company_key, machine_id, application, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal userState As Object)
        ' The delegate field is separate from the similar machine-bound operation, so each
        ' operation raises only its own event.
        If (Me.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted = AddressOf Me.Onfensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted
        End If
        ' The request is queued, and completion goes through the private handler below.
        Me.InvokeAsync("fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0", New Object() {company_id, company_key, machine_id, application, username}, Me.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted(ByVal arg As Object)
        ' The field is tested at completion time, so subscribers added after the call started
        ' still receive the result.
        If (Not (Me.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler should test Error and Cancelled before it uses the stop reason data.
            RaiseEvent fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0Completed(Me, New fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_bound_stop_reason_list_16_1_8", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_bound_stop_reason_list_16_1_8(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String) As System.Data.DataSet
        ' This sends the same five arguments as the call above, under a different operation name
        ' and SOAP action.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_bound_stop_reason_list_16_1_8", New Object() {company_id, company_key, machine_id, application, username})
        ' The DataSet comes back untouched.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_machine_bound_stop_reason_list_16_1_8(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The values go in the same positional order as in the synchronous call.
        Return Me.BeginInvoke("fensavo_get_machine_bound_stop_reason_list_16_1_8", New Object() {company_id, company_key, machine_id, application, username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_machine_bound_stop_reason_list_16_1_8(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows a failed call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is read from index 0, the same as in the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_16_1_8Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String)
        ' This forwards the values and adds Nothing as userState.
        Me.fensavo_get_machine_bound_stop_reason_list_16_1_8Async(company_id, company_key, machine_id, application, username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_16_1_8Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal userState As Object)
        ' The delegate is created on first use and reused on later calls.
        If (Me.fensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted = AddressOf Me.Onfensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted
        End If
        ' The call returns immediately; the result is raised later through the Completed event.
        Me.InvokeAsync("fensavo_get_machine_bound_stop_reason_list_16_1_8", New Object() {company_id, company_key, machine_id, application, username}, Me.fensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler is called by the base class through the captured synchronization context.
    ''' </summary>
    Private Sub Onfensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted(ByVal arg As Object)
        ' Nothing is raised while no handler is attached.
        If (Not (Me.fensavo_get_machine_bound_stop_reason_list_16_1_8CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a caller with several pending list requests match each result to its
            ' request.
            RaiseEvent fensavo_get_machine_bound_stop_reason_list_16_1_8Completed(Me, New fensavo_get_machine_bound_stop_reason_list_16_1_8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_dashboard_objects", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_dashboard_objects(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String) As System.Data.DataSet
        ' This call sends twelve values. record_no, sql_query and update_frequency are boxed as
        ' Integer at indexes 3, 7 and 8, and the other nine are String.
        Dim results() As Object = Me.Invoke("fensavo_update_dashboard_objects", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2})
        ' The operation still returns a DataSet, and the proxy passes it back without inspecting
        ' it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_dashboard_objects(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The twelve values keep the synchronous order. Moving one of the three Integer values
        ' changes which element name it is serialized under.
        Return Me.BeginInvoke("fensavo_update_dashboard_objects", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_dashboard_objects(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A failed update is rethrown here, not returned as an empty result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The DataSet is read from index 0, as in the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_dashboard_objectsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String)
        ' The twelve values are forwarded with Nothing as userState.
        Me.fensavo_update_dashboard_objectsAsync(company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_dashboard_objectsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal name As String, ByVal description As String, ByVal object_type As String, ByVal sql_query As Integer, ByVal update_frequency As Integer, ByVal machine_id As String, ByVal layout_1 As String, ByVal layout_2 As String, ByVal userState As Object)
        ' The delegate is created lazily and kept, like the other operation fields.
        If (Me.fensavo_update_dashboard_objectsOperationCompleted Is Nothing) Then
            Me.fensavo_update_dashboard_objectsOperationCompleted = AddressOf Me.Onfensavo_update_dashboard_objectsOperationCompleted
        End If
        ' Only the Completed event reports whether the update succeeded, through its Error value.
        Me.InvokeAsync("fensavo_update_dashboard_objects", New Object() {company_id, company_key, username, record_no, name, description, object_type, sql_query, update_frequency, machine_id, layout_1, layout_2}, Me.fensavo_update_dashboard_objectsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler runs once per finished update request.
    ''' </summary>
    Private Sub Onfensavo_update_dashboard_objectsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, nothing is raised, and a failed update goes unreported.
        If (Not (Me.fensavo_update_dashboard_objectsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState reach the handler together with Results, so it can
            ' decide whether the update went through.
            RaiseEvent fensavo_update_dashboard_objectsCompleted(Me, New fensavo_update_dashboard_objectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
