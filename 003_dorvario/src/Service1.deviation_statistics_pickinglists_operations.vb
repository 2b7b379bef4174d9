' Client-side SOAP proxy operations that fetch deviation statistics, deviation reports and picking
' lists from a remote web service, each returning a DataSet. Most operations come in three forms:
' a blocking call, a Begin/End pair, and event-based Async overloads whose private completion
' handler raises a matching Completed event. Every form goes through the inherited Invoke,
' BeginInvoke or InvokeAsync, passing the name of the attributed blocking method and an Object
' array laid out in that method's parameter order. The attribute on the blocking method supplies
' the action URI and namespaces for all three forms. The only state is one lazily created
' completion delegate per operation, and a Begin call must be finished by its End call on the same
' proxy.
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
    ''' Runs when an event-based warehouse location call finishes, and arg is the
    ''' InvokeCompletedEventArgs that InvokeAsync hands to its completion delegate. If no handler is
    ''' attached to the Completed event, the result and any error of the call are discarded without
    ''' a trace, so callers must subscribe before the call can complete.
    ''' </summary>
    Private Sub Onfensavo_get_warehouse_location_from_MonitorOperationCompleted(ByVal arg As Object)
        ' VB creates a hidden backing field named with the Event suffix, which is Nothing while no
        ' handler is attached. The test skips the cast and the event-args allocation in that case.
        If (Not (Me.fensavo_get_warehouse_location_from_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as they are. A failed or
            ' cancelled call therefore still raises the event, with Error or Cancelled set, and
            ' subscribers must check these before reading the result.
            RaiseEvent fensavo_get_warehouse_location_from_MonitorCompleted(Me, New fensavo_get_warehouse_location_from_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI is sent as the SOAPAction header. With Literal use and Wrapped style, the
    ''' arguments travel as child elements of one wrapper element named after the operation in the
    ''' request namespace. The parameter names become element names on the wire, so renaming a
    ''' parameter changes the message even though VB callers would not notice.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
        ' Invoke finds this method by the name string, reads its attribute and parameters by
        ' reflection, and blocks until the response arrives. A SOAP fault comes back as a thrown
        ' SoapException. Values are matched to parameters by array position, so the array must
        ' follow the parameter list exactly.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics", New Object() {company_id, company_key, machine_id, intervall})
        ' results(0) is the return value. If the response carries no DataSet, CType of Nothing
        ' yields Nothing rather than throwing, so callers must be ready for a Nothing result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' callback, if given, is invoked once the request completes. asyncState is handed back
    ''' unchanged through the AsyncState of the returned IAsyncResult, so it can carry whatever the
    ''' callback needs to find its caller.
    ''' </summary>
    Public Function Beginfensavo_get_deviation_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult must be passed to Endfensavo_get_deviation_statistics on this
        ' same proxy to collect the result. The call's exceptions surface there, not here.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits for the call if it has not finished yet and then returns the same result
    ''' array shape as Invoke, so the return value is again at index 0.
    ''' </summary>
    Public Function Endfensavo_get_deviation_statistics(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so the Completed handler cannot tell this call apart from other
    ''' calls by its state.
    ''' </summary>
    Public Overloads Sub fensavo_get_deviation_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
        Me.fensavo_get_deviation_statisticsAsync(company_id, company_key, machine_id, intervall, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The outcome arrives through the Completed event on the synchronization
    ''' context that was current when this method was called, for example a UI thread. A non-Nothing
    ''' userState identifies the call for CancelAsync, and it should not equal the state of a call
    ''' still pending on this proxy.
    ''' </summary>
    Public Overloads Sub fensavo_get_deviation_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused by every later call of this
        ' operation.
        If (Me.fensavo_get_deviation_statisticsOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statisticsOperationCompleted = AddressOf Me.Onfensavo_get_deviation_statisticsOperationCompleted
        End If
        ' Uses the same operation name and argument order as the blocking form, so all three forms
        ' reach the same server operation and read the same attribute.
        Me.InvokeAsync("fensavo_get_deviation_statistics", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_deviation_statisticsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the plain deviation statistics call. It is reached only through the
    ''' delegate cached in the field above.
    ''' </summary>
    Private Sub Onfensavo_get_deviation_statisticsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_deviation_statisticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statisticsCompleted(Me, New fensavo_get_deviation_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name with suffix _3_0_S is a separate server operation from
    ''' fensavo_get_deviation_statistics, even though the parameters match. Which one is called
    ''' depends only on this action URI and the name passed to Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
        ' The argument list matches the plain operation's exactly, so a wrong name string here
        ' would compile and silently call the other operation.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics_3_0_S", New Object() {company_id, company_key, machine_id, intervall})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_deviation_statistics_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four values in the same order as the blocking form, and the result is collected by
        ' the End method below.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics_3_0_S", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_deviation_statistics_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The result layout is as in the other End methods: the DataSet, or Nothing, at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_deviation_statistics_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
        Me.fensavo_get_deviation_statistics_3_0_SAsync(company_id, company_key, machine_id, intervall, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_deviation_statistics_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
        ' This operation has its own delegate field. Sharing the plain operation's field would
        ' send completions to the plain operation's Completed event.
        If (Me.fensavo_get_deviation_statistics_3_0_SOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statistics_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_deviation_statistics_3_0_SOperationCompleted
        End If
        ' Both the name string and the delegate must be the _3_0_S ones for the completion to
        ' reach the matching event.
        Me.InvokeAsync("fensavo_get_deviation_statistics_3_0_S", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_deviation_statistics_3_0_SOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_deviation_statistics_3_0_SOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the completed call's DataSet and any error are dropped.
        If (Not (Me.fensavo_get_deviation_statistics_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statistics_3_0_SCompleted(Me, New fensavo_get_deviation_statistics_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal shifts_back As Integer) As System.Data.DataSet
        ' Five values, with shifts_back last to match the parameter list. Because intervall and
        ' shifts_back are both Integer, swapping them in the array would compile and send each
        ' value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics_3_0", New Object() {company_id, company_key, machine_id, intervall, shifts_back})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_deviation_statistics_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal shifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form builds its own five-value array, so a change to the parameter list must
        ' be repeated here and in the Async overload.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics_3_0", New Object() {company_id, company_key, machine_id, intervall, shifts_back}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_deviation_statistics_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' As with the other operations, a Nothing result is possible when the response holds no
        ' DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_deviation_statistics_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal shifts_back As Integer)
        ' shifts_back is forwarded with the other arguments, and only userState is defaulted to
        ' Nothing.
        Me.fensavo_get_deviation_statistics_3_0Async(company_id, company_key, machine_id, intervall, shifts_back, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_deviation_statistics_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal shifts_back As Integer, ByVal userState As Object)
        If (Me.fensavo_get_deviation_statistics_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statistics_3_0OperationCompleted = AddressOf Me.Onfensavo_get_deviation_statistics_3_0OperationCompleted
        End If
        ' The array length must equal the parameter count of the attributed blocking method,
        ' because that method's metadata drives serialization.
        Me.InvokeAsync("fensavo_get_deviation_statistics_3_0", New Object() {company_id, company_key, machine_id, intervall, shifts_back}, Me.fensavo_get_deviation_statistics_3_0OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_deviation_statistics_3_0OperationCompleted(ByVal arg As Object)
        ' Raises the _3_0 event only when a handler is attached, and otherwise drops the outcome.
        If (Not (Me.fensavo_get_deviation_statistics_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statistics_3_0Completed(Me, New fensavo_get_deviation_statistics_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics_today", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics_today(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        ' Only the three identifying strings are sent, and no time range or interval comes from
        ' the client.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics_today", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_deviation_statistics_today(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Three values plus callback and state, following the parameter order of the blocking
        ' form.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics_today", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_deviation_statistics_today(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_deviation_statistics_todayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        ' Defaults userState to Nothing and relies on the shared delegate set up in the overload
        ' below.
        Me.fensavo_get_deviation_statistics_todayAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_deviation_statistics_todayAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        If (Me.fensavo_get_deviation_statistics_todayOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statistics_todayOperationCompleted = AddressOf Me.Onfensavo_get_deviation_statistics_todayOperationCompleted
        End If
        ' Completion is reported through the cached delegate, which raises the today Completed
        ' event.
        Me.InvokeAsync("fensavo_get_deviation_statistics_today", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_deviation_statistics_todayOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_deviation_statistics_todayOperationCompleted(ByVal arg As Object)
        ' As with the other relays, the outcome is dropped when no handler is attached.
        If (Not (Me.fensavo_get_deviation_statistics_todayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statistics_todayCompleted(Me, New fensavo_get_deviation_statistics_todayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics_from_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics_from_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date) As System.Data.DataSet
        ' dtDate is sent as a typed XML date-time value serialized by the framework, not as text
        ' formatted by this code.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics_from_date", New Object() {company_id, company_key, machine_id, dtDate})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_deviation_statistics_from_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Date value goes in the fourth slot, matching its position in the blocking method's
        ' parameters.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics_from_date", New Object() {company_id, company_key, machine_id, dtDate}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_deviation_statistics_from_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_deviation_statistics_from_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date)
        ' Forwards dtDate unchanged and supplies Nothing as the user state.
        Me.fensavo_get_deviation_statistics_from_dateAsync(company_id, company_key, machine_id, dtDate, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_deviation_statistics_from_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtDate As Date, ByVal userState As Object)
        If (Me.fensavo_get_deviation_statistics_from_dateOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statistics_from_dateOperationCompleted = AddressOf Me.Onfensavo_get_deviation_statistics_from_dateOperationCompleted
        End If
        ' The array must stay in step with the blocking method's four parameters, or the request
        ' is built from the wrong metadata.
        Me.InvokeAsync("fensavo_get_deviation_statistics_from_date", New Object() {company_id, company_key, machine_id, dtDate}, Me.fensavo_get_deviation_statistics_from_dateOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_deviation_statistics_from_dateOperationCompleted(ByVal arg As Object)
        ' Skips raising the from-date event when no handler is attached.
        If (Not (Me.fensavo_get_deviation_statistics_from_dateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statistics_from_dateCompleted(Me, New fensavo_get_deviation_statistics_from_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_deviation_statistics_from_to_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_deviation_statistics_from_to_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As System.Data.DataSet
        ' dtFromDate comes before dtToDate, and both are Date, so swapping them compiles without
        ' complaint. Nothing here checks that the from date is not later than the to date, and the
        ' server receives whatever range is given.
        Dim results() As Object = Me.Invoke("fensavo_get_deviation_statistics_from_to_date", New Object() {company_id, company_key, machine_id, dtFromDate, dtToDate})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_deviation_statistics_from_to_date(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two dates in the same order as the blocking form.
        Return Me.BeginInvoke("fensavo_get_deviation_statistics_from_to_date", New Object() {company_id, company_key, machine_id, dtFromDate, dtToDate}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_deviation_statistics_from_to_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_deviation_statistics_from_to_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtFromDate As Date, ByVal dtToDate As Date)
        ' Both dates are forwarded in order, with Nothing as userState.
        Me.fensavo_get_deviation_statistics_from_to_dateAsync(company_id, company_key, machine_id, dtFromDate, dtToDate, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_deviation_statistics_from_to_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal userState As Object)
        If (Me.fensavo_get_deviation_statistics_from_to_dateOperationCompleted Is Nothing) Then
            Me.fensavo_get_deviation_statistics_from_to_dateOperationCompleted = AddressOf Me.Onfensavo_get_deviation_statistics_from_to_dateOperationCompleted
        End If
        ' The delegate field is specific to this operation and is shared by every call on this
        ' proxy.
        Me.InvokeAsync("fensavo_get_deviation_statistics_from_to_date", New Object() {company_id, company_key, machine_id, dtFromDate, dtToDate}, Me.fensavo_get_deviation_statistics_from_to_dateOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_deviation_statistics_from_to_dateOperationCompleted(ByVal arg As Object)
        ' Drops the outcome when the from-to-date event has no subscriber.
        If (Not (Me.fensavo_get_deviation_statistics_from_to_dateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_deviation_statistics_from_to_dateCompleted(Me, New fensavo_get_deviation_statistics_from_to_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_deviation_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_deviation_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
        ' Sixteen values: the two identifiers, then from/to bound pairs per field, then the start
        ' and stop dates. Many neighbouring values share the String type, so a misplaced pair
        ' compiles and is sent under the wrong element names. No range is checked on the client,
        ' so shift_from 3 with shift_to 1 goes out exactly as given.
        Dim results() As Object = Me.Invoke("fensavo_report_deviation_statistics", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_report_deviation_statistics(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array repeats the blocking form's sixteen values in the same order. A change to the
        ' report's parameters must be made here, in the blocking form and in the Async overload
        ' alike.
        Return Me.BeginInvoke("fensavo_report_deviation_statistics", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_report_deviation_statistics(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The result is read from index 0, as in the blocking report method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_report_deviation_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As Date, ByVal stop_date As Date)
        ' Forwards all sixteen report arguments in order and adds Nothing as userState.
        Me.fensavo_report_deviation_statisticsAsync(company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_deviation_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
        If (Me.fensavo_report_deviation_statisticsOperationCompleted Is Nothing) Then
            Me.fensavo_report_deviation_statisticsOperationCompleted = AddressOf Me.Onfensavo_report_deviation_statisticsOperationCompleted
        End If
        ' Same sixteen-value layout, with completion routed through the report's own cached
        ' delegate.
        Me.InvokeAsync("fensavo_report_deviation_statistics", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date}, Me.fensavo_report_deviation_statisticsOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_deviation_statisticsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the report DataSet and any fault are discarded.
        If (Not (Me.fensavo_report_deviation_statisticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_deviation_statisticsCompleted(Me, New fensavo_report_deviation_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike fensavo_report_deviation_statistics, this operation takes start_date and stop_date as
    ''' strings. No date formatting or validation happens on the client. Whatever text the caller
    ''' builds is sent unchanged, and the server alone decides whether it parses.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_deviation_statistics_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_deviation_statistics_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
        ' The layout is identical to the Date-typed report except that start_date and stop_date
        ' are String. Element types come from the attributed parameters, so these two go out as
        ' plain text.
        Dim results() As Object = Me.Invoke("fensavo_report_deviation_statistics_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_report_deviation_statistics_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the two dates as the same unformatted strings as the blocking form.
        Return Me.BeginInvoke("fensavo_report_deviation_statistics_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_report_deviation_statistics_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the DataSet at index 0, which is Nothing if the response has none.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_report_deviation_statistics_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As String, ByVal stop_date As String)
        ' Forwards both date strings untouched, together with the fourteen filter values.
        Me.fensavo_report_deviation_statistics_15_2_15Async(company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_deviation_statistics_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_no_from As String, ByVal part_no_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
        If (Me.fensavo_report_deviation_statistics_15_2_15OperationCompleted Is Nothing) Then
            Me.fensavo_report_deviation_statistics_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_deviation_statistics_15_2_15OperationCompleted
        End If
        ' Same layout as the blocking form, with the string dates in the last two slots before the
        ' completion delegate.
        Me.InvokeAsync("fensavo_report_deviation_statistics_15_2_15", New Object() {company_id, company_key, machine_id_from, machine_id_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, part_no_from, part_no_to, start_date, stop_date}, Me.fensavo_report_deviation_statistics_15_2_15OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_deviation_statistics_15_2_15OperationCompleted(ByVal arg As Object)
        ' Raises the _15_2_15 event only when a handler is attached.
        If (Not (Me.fensavo_report_deviation_statistics_15_2_15CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_deviation_statistics_15_2_15Completed(Me, New fensavo_report_deviation_statistics_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pickinglist_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_pickinglist_Monitor(ByVal erp_resource As String) As System.Data.DataSet
        ' Only erp_resource is sent. Unlike the statistics operations, no company id or key goes
        ' with this request.
        Dim results() As Object = Me.Invoke("fensavo_get_pickinglist_Monitor", New Object() {erp_resource})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function Beginfensavo_get_pickinglist_Monitor(ByVal erp_resource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' A single-element array matching the one parameter of the blocking form.
        Return Me.BeginInvoke("fensavo_get_pickinglist_Monitor", New Object() {erp_resource}, callback, asyncState)
    End Function
    
    Public Function Endfensavo_get_pickinglist_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' As elsewhere, a response without a DataSet yields Nothing here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub fensavo_get_pickinglist_MonitorAsync(ByVal erp_resource As String)
        ' Supplies Nothing as userState for the single-argument form.
        Me.fensavo_get_pickinglist_MonitorAsync(erp_resource, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_pickinglist_MonitorAsync(ByVal erp_resource As String, ByVal userState As Object)
        If (Me.fensavo_get_pickinglist_MonitorOperationCompleted Is Nothing) Then
            Me.fensavo_get_pickinglist_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_pickinglist_MonitorOperationCompleted
        End If
        ' Completion is reported through the picking-list delegate, which is created on first use.
        Me.InvokeAsync("fensavo_get_pickinglist_Monitor", New Object() {erp_resource}, Me.fensavo_get_pickinglist_MonitorOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_pickinglist_MonitorOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the picking-list outcome is dropped.
        If (Not (Me.fensavo_get_pickinglist_MonitorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_pickinglist_MonitorCompleted(Me, New fensavo_get_pickinglist_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pickinglist_fensavo", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_pickinglist_fensavo(ByVal company_id As String) As System.Data.DataSet
        ' Sends company_id alone, with no key. The blocking call throws on a SOAP fault and
        ' returns Nothing when the response has no DataSet.
        Dim results() As Object = Me.Invoke("fensavo_get_pickinglist_fensavo", New Object() {company_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
