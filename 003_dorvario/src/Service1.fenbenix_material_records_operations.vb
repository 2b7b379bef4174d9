' Client calls to a remote SOAP service covering machine statistics, stop reasons, recalculation
' values, material records and batch checks, built on the inherited SoapHttpClientProtocol. Most
' operations come in three styles: a blocking function that calls Invoke and casts the first
' result slot, a Begin/End pair that splits the same request around an IAsyncResult, and ...Async
' subs that call InvokeAsync. The Async subs finish in a private handler that wraps the
' framework's InvokeCompletedEventArgs in an operation-specific args type and raises that
' operation's Completed event. All styles of one operation pass the same operation-name string and
' the same ordered argument array, because the framework uses that name to find the serialization
' metadata declared by the SoapDocumentMethod attribute.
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
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_machine_divided_new_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and stored in a field, so
            ' later calls reuse one delegate that always points at this operation's private
            ' handler.
            If (Me.fensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted
            End If
            ' The array order must match the parameter order of the attributed method, since the
            ' framework maps entries by position; for example, swapping start_date and stop_date
            ' would still serialize but would send each date under the other's element name.
            Me.InvokeAsync("fensavo_get_statistics_machine_divided_new_15_2_37", New Object() {company_id, company_key, choice, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the context the framework captured when the call
        ''' started, such as a UI thread. It only converts the framework's args into the typed args
        ''' for this operation.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing when nobody has subscribed, so the args
            ' are neither cast nor built for a result that no one will read.
            If (Not (Me.fensavo_get_statistics_machine_divided_new_15_2_37CompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this handler an InvokeCompletedEventArgs, so the cast
                ' from Object is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' failed or cancelled call still raises the event and subscribers must check Error
                ' and Cancelled before reading the result.
                RaiseEvent fensavo_get_statistics_machine_divided_new_15_2_37Completed(Me, New fensavo_get_statistics_machine_divided_new_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_today_15_2" & _ 
            "_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_today_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws if the server returns a fault or
            ' the transport fails, so nothing is returned on failure. The two leading values,
            ' company_id then company_key, start the argument array of every operation in this
            ' class.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_today_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' Slot 0 of the results array holds the return value, deserialized as a DataSet; if
            ' the reply carries no value, the cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_statistics_stop_reason_today_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only starts the request and returns at once. The callback, if given, runs when the
            ' call completes, and asyncState travels back on the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_today_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_statistics_stop_reason_today_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and rethrows any error the call hit. It
            ' must receive the IAsyncResult from the matching Begin call, otherwise the cast below
            ' gets another operation's result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking function, so both paths return identical results for
            ' the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            ' Passing Nothing as userState means concurrent calls started through this overload
            ' can't be told apart by UserState in the Completed event, nor cancelled one by one.
            Me.fensavo_get_statistics_stop_reason_today_15_2_37Async(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' Same lazy set-up as the other operations; the field is shared by every Async call of
            ' this stop-reason query on this proxy instance.
            If (Me.fensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted
            End If
            ' The five values are sent in the same order as in the blocking and Begin variants,
            ' with no choice argument, unlike the divided-statistics call above.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_today_15_2_37", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the result for the stop-reason Completed event; the DataSet is not extracted here
        ''' but left inside Results for the typed args.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted(ByVal arg As Object)
            ' No subscribers means the reply is dropped silently, including any Error it carries.
            If (Not (Me.fensavo_get_statistics_stop_reason_today_15_2_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the Async overload, or Nothing when the short
                ' overload was used.
                RaiseEvent fensavo_get_statistics_stop_reason_today_15_2_37Completed(Me, New fensavo_get_statistics_stop_reason_today_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_per_machine_department_1" & _ 
            "5_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_department_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String) As System.Data.DataSet
            ' Two Integer values, choice and intervall, are boxed into the Object array and
            ' serialized as numbers. For example, choice 1 and intervall 7 send (company_id,
            ' company_key, 1, department, stop_reason, 7, start_date).
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_department_15_2_37", New Object() {company_id, company_key, choice, department, stop_reason, intervall, start_date})
            ' The DataSet comes back from XML; a reply without a value gives Nothing, so callers
            ' that read Tables directly should test for that first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_per_machine_department_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array is built the same way as in the blocking call; only the callback
            ' and asyncState are added for the asynchronous round trip.
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_department_15_2_37", New Object() {company_id, company_key, choice, department, stop_reason, intervall, start_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_per_machine_department_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any server fault raised during the background call surfaces here, not in the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A non-DataSet value in slot 0 would throw InvalidCastException here instead of
            ' returning.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_department_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String)
            ' The convenience overload forwards to the full one with Nothing as userState, so both
            ' share one completion path.
            Me.fensavo_get_stop_reason_per_machine_department_15_2_37Async(company_id, company_key, choice, department, stop_reason, intervall, start_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_department_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal userState As Object)
            ' Checking the field before assigning keeps one delegate per proxy instance instead of
            ' a new one for each request.
            If (Me.fensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted
            End If
            ' The department value sits fourth in the array; the zone and category variants below
            ' keep the same layout with their own string in that slot.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_department_15_2_37", New Object() {company_id, company_key, choice, department, stop_reason, intervall, start_date}, Me.fensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into the typed department-query event.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted(ByVal arg As Object)
            ' As in every handler here, the Nothing test is on the event's backing field, which VB
            ' creates for each declared event.
            If (Not (Me.fensavo_get_stop_reason_per_machine_department_15_2_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four framework properties are copied in constructor order: results, error,
                ' cancelled flag, user state.
                RaiseEvent fensavo_get_stop_reason_per_machine_department_15_2_37Completed(Me, New fensavo_get_stop_reason_per_machine_department_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_per_machine_zone_15_2_" & _ 
            "37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_zone_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String) As System.Data.DataSet
            ' Same argument shape as the department query, with zone in the fourth slot and the
            ' same boxing of choice and intervall.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_zone_15_2_37", New Object() {company_id, company_key, choice, zone, stop_reason, intervall, start_date})
            ' Slot 0 is cast to DataSet exactly as in the other table-returning calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_per_machine_zone_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starting the zone query this way leaves thread handling to the caller, who must call
            ' the End function to get the DataSet or the error.
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_zone_15_2_37", New Object() {company_id, company_key, choice, zone, stop_reason, intervall, start_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_per_machine_zone_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks the calling thread if the request is still running.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns Nothing when the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_zone_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String)
            ' Use the overload with userState when more than one zone query may be pending at once
            ' and the results must be matched to their requests.
            Me.fensavo_get_stop_reason_per_machine_zone_15_2_37Async(company_id, company_key, choice, zone, stop_reason, intervall, start_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_zone_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal zone As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal userState As Object)
            ' The first Async zone call stores the delegate; later ones find it already set.
            If (Me.fensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted
            End If
            ' The operation name string must match the attributed blocking method, or the
            ' framework can't find the metadata for serializing this array.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_zone_15_2_37", New Object() {company_id, company_key, choice, zone, stop_reason, intervall, start_date}, Me.fensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the zone query; called once per completed InvokeAsync call.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted(ByVal arg As Object)
            ' Without subscribers the args object is never built.
            If (Not (Me.fensavo_get_stop_reason_per_machine_zone_15_2_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context the framework captured when the call started, which lets
                ' UI handlers touch controls directly.
                RaiseEvent fensavo_get_stop_reason_per_machine_zone_15_2_37Completed(Me, New fensavo_get_stop_reason_per_machine_zone_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stop_reason_per_machine_category_1" & _ 
            "5_2_37", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stop_reason_per_machine_category_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String) As System.Data.DataSet
            ' Category replaces department or zone in the fourth slot; the other six values keep
            ' the same order and types.
            Dim results() As Object = Me.Invoke("fensavo_get_stop_reason_per_machine_category_15_2_37", New Object() {company_id, company_key, choice, category, stop_reason, intervall, start_date})
            ' A missing value gives Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_stop_reason_per_machine_category_15_2_37(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument array as the blocking category call, followed by the callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_get_stop_reason_per_machine_category_15_2_37", New Object() {company_id, company_key, choice, category, stop_reason, intervall, start_date}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_stop_reason_per_machine_category_15_2_37(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Exceptions from the remote call are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts slot 0 to DataSet, matching the blocking variant.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_category_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_stop_reason_per_machine_category_15_2_37Async(company_id, company_key, choice, category, stop_reason, intervall, start_date, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_stop_reason_per_machine_category_15_2_37Async(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal category As String, ByVal stop_reason As String, ByVal intervall As Integer, ByVal start_date As String, ByVal userState As Object)
            ' Lazy creation of the category completion delegate, reused by later calls.
            If (Me.fensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted Is Nothing) Then
                Me.fensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted = AddressOf Me.Onfensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted
            End If
            ' Sent with the same seven values as the blocking category call.
            Me.InvokeAsync("fensavo_get_stop_reason_per_machine_category_15_2_37", New Object() {company_id, company_key, choice, category, stop_reason, intervall, start_date}, Me.fensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed args for the category Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing listens.
            If (Not (Me.fensavo_get_stop_reason_per_machine_category_15_2_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get Error set instead of a result when the call failed.
                RaiseEvent fensavo_get_stop_reason_per_machine_category_15_2_37Completed(Me, New fensavo_get_stop_reason_per_machine_category_15_2_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_recalc_factor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_recalc_factor(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As Double
            ' Takes a part number after the company pair and returns one number instead of a
            ' DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_recalc_factor", New Object() {company_id, company_key, strPart_no})
            ' CType of a boxed Double returns its value, so a reply of 1.5 returns 1.5; if slot 0
            ' is Nothing the VB conversion returns 0.0, which callers can't tell apart from a real
            ' zero factor.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_monitor_recalc_factor(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three values as the blocking call.
            Return Me.BeginInvoke("fensavo_get_monitor_recalc_factor", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_monitor_recalc_factor(ByVal asyncResult As System.IAsyncResult) As Double
            ' Rethrows any failure of the background call before the conversion is tried.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking call, so a missing value also comes back as 0.0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_recalc_factorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_monitor_recalc_factorAsync(company_id, company_key, strPart_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_recalc_factorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
            ' The delegate is created once and then shared by every factor request on this
            ' instance.
            If (Me.fensavo_get_monitor_recalc_factorOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_recalc_factorOperationCompleted = AddressOf Me.Onfensavo_get_monitor_recalc_factorOperationCompleted
            End If
            ' This event-based variant ends in fensavo_get_monitor_recalc_factorCompleted. The
            ' conversion to Double happens in its event args, not here.
            Me.InvokeAsync("fensavo_get_monitor_recalc_factor", New Object() {company_id, company_key, strPart_no}, Me.fensavo_get_monitor_recalc_factorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the raw results to the factor args type, which holds the value still boxed in
        ''' Results.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_recalc_factorOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler has been added.
            If (Not (Me.fensavo_get_monitor_recalc_factorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the framework args.
                RaiseEvent fensavo_get_monitor_recalc_factorCompleted(Me, New fensavo_get_monitor_recalc_factorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_monitor_recalc_unit", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_monitor_recalc_unit(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String) As System.Data.DataSet
            ' Uses the same part-number request as the factor call, but the reply is a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_monitor_recalc_unit", New Object() {company_id, company_key, strPart_no})
            ' Gives Nothing when the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_monitor_recalc_unit(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the unit lookup without blocking.
            Return Me.BeginInvoke("fensavo_get_monitor_recalc_unit", New Object() {company_id, company_key, strPart_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_monitor_recalc_unit(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any server or transport error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the unit reply to DataSet the same way as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_recalc_unitAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_monitor_recalc_unitAsync(company_id, company_key, strPart_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_monitor_recalc_unitAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal userState As Object)
            ' Stores the unit handler delegate on first use.
            If (Me.fensavo_get_monitor_recalc_unitOperationCompleted Is Nothing) Then
                Me.fensavo_get_monitor_recalc_unitOperationCompleted = AddressOf Me.Onfensavo_get_monitor_recalc_unitOperationCompleted
            End If
            ' Sent with the company pair and the part number, as in the blocking call.
            Me.InvokeAsync("fensavo_get_monitor_recalc_unit", New Object() {company_id, company_key, strPart_no}, Me.fensavo_get_monitor_recalc_unitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unit lookup.
        ''' </summary>
        Private Sub Onfensavo_get_monitor_recalc_unitOperationCompleted(ByVal arg As Object)
            ' Returns at once when no handler is registered.
            If (Not (Me.fensavo_get_monitor_recalc_unitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the unit Completed event with the framework's values.
                RaiseEvent fensavo_get_monitor_recalc_unitCompleted(Me, New fensavo_get_monitor_recalc_unitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_unprocessed_FENBENIX_material_records", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_unprocessed_FENBENIX_material_records(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes only the company pair; the unprocessed records come back as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key})
            ' A reply without a value yields Nothing, which differs from a DataSet with empty
            ' tables, so callers should handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_unprocessed_FENBENIX_material_records(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two-value array matches the blocking call.
            Return Me.BeginInvoke("fensavo_get_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_unprocessed_FENBENIX_material_records(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the fetch.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same DataSet cast as the blocking variant.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unprocessed_FENBENIX_material_recordsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_unprocessed_FENBENIX_material_recordsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_unprocessed_FENBENIX_material_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the fetch delegate once per proxy instance.
            If (Me.fensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted Is Nothing) Then
                Me.fensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted = AddressOf Me.Onfensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted
            End If
            ' Only the company pair is sent.
            Me.InvokeAsync("fensavo_get_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key}, Me.fensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unprocessed-records fetch.
        ''' </summary>
        Private Sub Onfensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.fensavo_get_unprocessed_FENBENIX_material_recordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the DataSet inside Results, or Error when the fetch failed.
                RaiseEvent fensavo_get_unprocessed_FENBENIX_material_recordsCompleted(Me, New fensavo_get_unprocessed_FENBENIX_material_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_unprocessed_FENBENIX_material_reco" & _ 
            "rds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_unprocessed_FENBENIX_material_records(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String) As Boolean
            ' p_order is boxed as an Integer and strCard_no as a String, in that order after the
            ' company pair; swapping them in the array would fail serialization because the types
            ' differ.
            Dim results() As Object = Me.Invoke("fensavo_update_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key, p_order, strCard_no})
            ' Returns the server's Boolean; if slot 0 is Nothing the VB conversion yields False,
            ' so a missing value looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_unprocessed_FENBENIX_material_records(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the update without blocking; the same four values are sent.
            Return Me.BeginInvoke("fensavo_update_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key, p_order, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_unprocessed_FENBENIX_material_records(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows server faults, which are separate from a False return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts slot 0 the same way as the blocking call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_unprocessed_FENBENIX_material_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_unprocessed_FENBENIX_material_recordsAsync(company_id, company_key, p_order, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_unprocessed_FENBENIX_material_recordsAsync(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer, ByVal strCard_no As String, ByVal userState As Object)
            ' The update's completion delegate is created once.
            If (Me.fensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted Is Nothing) Then
                Me.fensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted = AddressOf Me.Onfensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted
            End If
            ' Sends the four update values in the order of the blocking call.
            Me.InvokeAsync("fensavo_update_unprocessed_FENBENIX_material_records", New Object() {company_id, company_key, p_order, strCard_no}, Me.fensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update call.
        ''' </summary>
        Private Sub Onfensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result, including any error, is dropped.
            If (Not (Me.fensavo_update_unprocessed_FENBENIX_material_recordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays boxed in Results for the typed args to convert.
                RaiseEvent fensavo_update_unprocessed_FENBENIX_material_recordsCompleted(Me, New fensavo_update_unprocessed_FENBENIX_material_recordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_FENBENIX_material_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_FENBENIX_material_reportings(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Takes only the company pair and returns a Boolean from the server.
            Dim results() As Object = Me.Invoke("fensavo_create_FENBENIX_material_reportings", New Object() {company_id, company_key})
            ' A missing value converts to False, as in the update call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_FENBENIX_material_reportings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two values as the blocking call.
            Return Me.BeginInvoke("fensavo_create_FENBENIX_material_reportings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_FENBENIX_material_reportings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Errors raised during the call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts slot 0 to Boolean, matching the blocking variant.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_FENBENIX_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_create_FENBENIX_material_reportingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_FENBENIX_material_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_create_FENBENIX_material_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_create_FENBENIX_material_reportingsOperationCompleted = AddressOf Me.Onfensavo_create_FENBENIX_material_reportingsOperationCompleted
            End If
            ' The completion delegate is cached like the others, and the result reaches
            ' fensavo_create_FENBENIX_material_reportingsCompleted subscribers.
            Me.InvokeAsync("fensavo_create_FENBENIX_material_reportings", New Object() {company_id, company_key}, Me.fensavo_create_FENBENIX_material_reportingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the reporting call.
        ''' </summary>
        Private Sub Onfensavo_create_FENBENIX_material_reportingsOperationCompleted(ByVal arg As Object)
            ' Skips building the args when nothing listens.
            If (Not (Me.fensavo_create_FENBENIX_material_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args.
                RaiseEvent fensavo_create_FENBENIX_material_reportingsCompleted(Me, New fensavo_create_FENBENIX_material_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_validate_batch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_validate_batch(ByVal company_id As String, ByVal company_key As String, ByVal strBatch_code As String, ByVal strWO_card_no As String, ByVal strErp_connection_type As String) As Boolean
            ' Five strings follow the company pair: batch code, work-order card number and
            ' connection type, in that order; all are sent exactly as given, with no checks on the
            ' client side.
            Dim results() As Object = Me.Invoke("fensavo_validate_batch", New Object() {company_id, company_key, strBatch_code, strWO_card_no, strErp_connection_type})
            ' Slot 0 is converted to Boolean, so a reply with no value returns False, the same as
            ' a batch the server rejects.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
