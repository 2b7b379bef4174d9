' Client-side proxy methods that call remote SOAP report operations and return each report as a
' DataSet. Service1 inherits the HTTP transport and XML serialization from SoapHttpClientProtocol.
' Most operations here have three forms: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async call through InvokeAsync. The Async form's
' completion is routed to a private On...OperationCompleted handler, which raises the matching
' Completed event. Each Async path creates its completion delegate once, stores it in a
' per-operation OperationCompleted field and reuses it. In every form the argument array is built
' in exactly the order of the declared parameters, and the first element of the returned array is
' cast to DataSet.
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
        ''' Starts the 20_0_23 machine-hour call without blocking and returns an IAsyncResult, which
        ''' must later be passed to Endfensavo_report_machine_hour_20_0_23. callback runs when the
        ''' response arrives, and asyncState comes back as the IAsyncResult's AsyncState. start_date
        ''' and stop_date are strings, so this class sends whatever date text the caller supplies,
        ''' without formatting or checking it.
        ''' </summary>
        Public Function Beginfensavo_report_machine_hour_20_0_23(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The 14 values follow the parameter order exactly: company_id at index 0, company_key
            ' at 1, the five from/to pairs at indexes 2 to 11, start_date at 12 and stop_date at
            ' 13. Values are bound to request elements by position, so swapping two same-typed
            ' entries would raise no error and would send each value under the wrong element.
            ' Nothing here checks that a from value sorts before its to value.
            Return Me.BeginInvoke("fensavo_report_machine_hour_20_0_23", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by Beginfensavo_report_machine_hour_20_0_23. It waits for the
        ''' response if it has not yet arrived, and a failed request is rethrown here rather than at
        ''' Begin.
        ''' </summary>
        Public Function Endfensavo_report_machine_hour_20_0_23(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the deserialized return and out values. This operation has no
            ' ByRef parameters, so the array holds only the return value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType only converts the reference. If results(0) is Nothing, the method returns
            ' Nothing, not an empty DataSet, so callers must handle a null result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Completions of several calls started through this overload
        ''' all carry the same UserState, so a Completed handler cannot use it to tell them apart.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_hour_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_machine_hour_20_0_23Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: it returns at once and reports the outcome only through
        ''' fensavo_report_machine_hour_20_0_23Completed. userState is handed back unchanged in the
        ''' event args, and it is also the value the inherited CancelAsync takes to identify which
        ''' pending call to cancel.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_hour_20_0_23Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The delegate is created on the first Async call and kept in
            ' fensavo_report_machine_hour_20_0_23OperationCompleted. Later calls reuse that one
            ' instance instead of allocating a new delegate each time.
            If (Me.fensavo_report_machine_hour_20_0_23OperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_hour_20_0_23OperationCompleted = AddressOf Me.Onfensavo_report_machine_hour_20_0_23OperationCompleted
            End If
            ' InvokeAsync records the caller's synchronization context, so the completion
            ' callback, and with it the Completed event, is posted back to that context. From a UI
            ' thread this means handlers can touch controls directly.
            Me.InvokeAsync("fensavo_report_machine_hour_20_0_23", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_hour_20_0_23OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class builds when the request ends.
        ''' It carries the results array, any exception, the cancelled flag and the caller's
        ''' userState.
        ''' </summary>
        Private Sub Onfensavo_report_machine_hour_20_0_23OperationCompleted(ByVal arg As Object)
            ' fensavo_report_machine_hour_20_0_23CompletedEvent is the implicit backing field of
            ' the event. Not applies to the whole Is test, so the body runs only when at least one
            ' handler is attached; otherwise the result is discarded and no event args are
            ' allocated.
            If (Not (Me.fensavo_report_machine_hour_20_0_23CompletedEvent) Is Nothing) Then
                ' The cast always succeeds on this path, because InvokeAsync passes this exact
                ' type to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific args type. A handler should check Error and Cancelled before
                ' it reads the report.
                RaiseEvent fensavo_report_machine_hour_20_0_23Completed(Me, New fensavo_report_machine_hour_20_0_23CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking 3_0_C machine-hour report. The attribute fixes the SOAP action and the request
        ''' and response namespaces. Literal use with Wrapped style puts all parameters as child
        ''' elements of one element named after the operation, in declaration order. start_date and
        ''' stop_date are Date here, so XmlSerializer writes them as xs:dateTime text instead of
        ''' passing caller-formatted strings as the 20_0_23 call does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_machine_hour_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_machine_hour_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Invoke sends the request and blocks the calling thread until the reply is parsed. A
            ' SOAP fault returned by the server is thrown as a SoapException and an HTTP failure
            ' as a WebException, in both cases before results is assigned.
            Dim results() As Object = Me.Invoke("fensavo_report_machine_hour_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' The single return value is element 0; the cast gives Nothing if the reply carried no
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern for 3_0_C. The same 14 values go in the same
        ''' order as in the blocking call. Only the IAsyncResult returned here can be used with
        ''' Endfensavo_report_machine_hour_3_0_C to collect the DataSet.
        ''' </summary>
        Public Function Beginfensavo_report_machine_hour_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_machine_hour_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the 3_0_C request to finish, then returns its DataSet. Exceptions raised while
        ''' the request ran, such as a SOAP fault, are rethrown here.
        ''' </summary>
        Public Function Endfensavo_report_machine_hour_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_hour_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_machine_hour_3_0_CAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of 3_0_C. The Date arguments are boxed into the Object array, so the request
        ''' uses copies of them; a later change to the caller's variables does not alter the pending
        ''' call.
        ''' </summary>
        Public Overloads Sub fensavo_report_machine_hour_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Same lazy binding as the other Async methods: the delegate is assigned once and then
            ' reused.
            If (Me.fensavo_report_machine_hour_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_report_machine_hour_3_0_COperationCompleted = AddressOf Me.Onfensavo_report_machine_hour_3_0_COperationCompleted
            End If
            ' The stored delegate routes completion to
            ' Onfensavo_report_machine_hour_3_0_COperationCompleted, which turns it into the
            ' public event.
            Me.InvokeAsync("fensavo_report_machine_hour_3_0_C", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_machine_hour_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_machine_hour_3_0_COperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached; otherwise the outcome of the
            ' call is dropped silently.
            If (Not (Me.fensavo_report_machine_hour_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' fensavo_report_machine_hour_3_0_CCompletedEventArgs receives the raw results
                ' array; extracting the DataSet from it is left to that args type.
                RaiseEvent fensavo_report_machine_hour_3_0_CCompleted(Me, New fensavo_report_machine_hour_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking man-hour report. It takes the machine-hour filters plus an emp_from/emp_to
        ''' pair, 16 values in all, and its start and stop dates are Date-typed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_man_hour", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_man_hour(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' The employee pair sits between the shift range and the dates: emp_from at index 12
            ' and emp_to at 13, after shift_to at 11. start_date is at 14 and stop_date is last at
            ' 15. A new parameter must be added to both the declaration and this array at the same
            ' position.
            Dim results() As Object = Me.Invoke("fensavo_report_man_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date})
            ' As with the other operations, element 0 is the only return value, and a missing
            ' DataSet comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the man-hour call. callback and asyncState are not part of the request;
        ''' they go to BeginInvoke separately from the 16 values.
        ''' </summary>
        Public Function Beginfensavo_report_man_hour( _
                    ByVal company_id As String,  _
                    ByVal company_key As String,  _
                    ByVal department_from As String,  _
                    ByVal department_to As String,  _
                    ByVal category_from As String,  _
                    ByVal category_to As String,  _
                    ByVal zone_from As String,  _
                    ByVal zone_to As String,  _
                    ByVal machine_from As String,  _
                    ByVal machine_to As String,  _
                    ByVal shift_from As String,  _
                    ByVal shift_to As String,  _
                    ByVal emp_from As String,  _
                    ByVal emp_to As String,  _
                    ByVal start_date As Date,  _
                    ByVal stop_date As Date,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object _
                 ) As System.IAsyncResult
            ' This array must match the blocking fensavo_report_man_hour call element for element,
            ' because values are mapped to the operation's parameters by position.
            Return Me.BeginInvoke("fensavo_report_man_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with Beginfensavo_report_man_hour and waits if the reply is still pending; a
        ''' failed request surfaces here as an exception.
        ''' </summary>
        Public Function Endfensavo_report_man_hour(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast returns Nothing when the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so UserState in the resulting Completed event is
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_man_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_man_hourAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based man-hour call. It returns immediately, and the DataSet or the error arrives
        ''' later through fensavo_report_man_hourCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_man_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created only once and then kept in
            ' fensavo_report_man_hourOperationCompleted.
            If (Me.fensavo_report_man_hourOperationCompleted Is Nothing) Then
                Me.fensavo_report_man_hourOperationCompleted = AddressOf Me.Onfensavo_report_man_hourOperationCompleted
            End If
            ' The 16 values are packed in the same order as the blocking and Begin forms, with
            ' userState passed alongside so it comes back in the event.
            Me.InvokeAsync("fensavo_report_man_hour", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date}, Me.fensavo_report_man_hourOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_man_hourOperationCompleted(ByVal arg As Object)
            ' The event args are built only when a subscriber exists, which avoids work for calls
            ' nobody listens to.
            If (Not (Me.fensavo_report_man_hourCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base-class args are translated into the man-hour-specific args, with Error
                ' and Cancelled preserved for the handler to inspect.
                RaiseEvent fensavo_report_man_hourCompleted(Me, New fensavo_report_man_hourCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking 15_2_15 man-hour report, reached through its own SOAP action. Apart from that
        ''' and the type of the date parameters, its filters match those of fensavo_report_man_hour
        ''' position for position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_man_hour_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_man_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' The dates go as raw strings, like the 20_0_23 machine-hour call, whereas
            ' fensavo_report_man_hour sends Date values. The two man-hour operations are not
            ' interchangeable for the same input.
            Dim results() As Object = Me.Invoke("fensavo_report_man_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date})
            ' Element 0 is the DataSet returned by the server, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for 15_2_15, whose dates are strings as in the blocking form. Collect the
        ''' result with Endfensavo_report_man_hour_15_2_15.
        ''' </summary>
        Public Function Beginfensavo_report_man_hour_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same 16-element order as the blocking 15_2_15 call: emp_from at 12, emp_to at 13,
            ' then the two date strings at 14 and 15.
            Return Me.BeginInvoke("fensavo_report_man_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the 15_2_15 reply arrives, then rethrows any failure or returns the
        ''' DataSet.
        ''' </summary>
        Public Function Endfensavo_report_man_hour_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_man_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_man_hour_15_2_15Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 15_2_15 call. Its completion is reported through
        ''' fensavo_report_man_hour_15_2_15Completed on the caller's synchronization context.
        ''' </summary>
        Public Overloads Sub fensavo_report_man_hour_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal emp_from As String, ByVal emp_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' Creates the completion delegate on first use and reuses it on later calls.
            If (Me.fensavo_report_man_hour_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_man_hour_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_man_hour_15_2_15OperationCompleted
            End If
            ' The string dates are passed unchanged, exactly as they are in the blocking form.
            Me.InvokeAsync("fensavo_report_man_hour_15_2_15", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, emp_from, emp_to, start_date, stop_date}, Me.fensavo_report_man_hour_15_2_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_man_hour_15_2_15OperationCompleted(ByVal arg As Object)
            ' Raises the event only if a handler is attached.
            If (Not (Me.fensavo_report_man_hour_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results, error, cancelled flag and userState into the 15_2_15-specific
                ' args.
                RaiseEvent fensavo_report_man_hour_15_2_15Completed(Me, New fensavo_report_man_hour_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking production report for a single department instead of from/to ranges. shift_from
        ''' and shift_to are Integer, so they are serialized as numbers, unlike the string shift
        ''' ranges of the machine-hour and man-hour calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_department", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_department(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer) As System.Data.DataSet
            ' The order differs from the range reports: the dates come before the shifts.
            ' start_date is at index 3, stop_date at 4, shift_from at 5 and shift_to at 6. The two
            ' Integer shift bounds are boxed into the array.
            Dim results() As Object = Me.Invoke("fensavo_report_production_department", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to})
            ' Returns element 0 cast to DataSet, which is Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the department report, with the same seven values in the same order as
        ''' the blocking call.
        ''' </summary>
        Public Function Beginfensavo_report_production_department(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_production_department", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the department report to finish; failures of the request are rethrown here.
        ''' </summary>
        Public Function Endfensavo_report_production_department(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer)
            Me.fensavo_report_production_departmentAsync(company_id, company_key, department, start_date, stop_date, shift_from, shift_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based department report; the call returns immediately after the request is queued.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_departmentAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal userState As Object)
            ' The completion delegate is bound lazily and kept for later calls.
            If (Me.fensavo_report_production_departmentOperationCompleted Is Nothing) Then
                Me.fensavo_report_production_departmentOperationCompleted = AddressOf Me.Onfensavo_report_production_departmentOperationCompleted
            End If
            ' The completion of this call is reported only through
            ' fensavo_report_production_departmentCompleted.
            Me.InvokeAsync("fensavo_report_production_department", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to}, Me.fensavo_report_production_departmentOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_production_departmentOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is ignored, so any error from the call goes
            ' unseen.
            If (Not (Me.fensavo_report_production_departmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args passed on keep Error and Cancelled, which a handler should check before
                ' reading the DataSet.
                RaiseEvent fensavo_report_production_departmentCompleted(Me, New fensavo_report_production_departmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking 2_6_C department report, sent under its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_department_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_department_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer) As System.Data.DataSet
            ' Same parameter list and order as fensavo_report_production_department, but a
            ' different operation name. The name string alone selects which server operation runs.
            Dim results() As Object = Me.Invoke("fensavo_report_production_department_2_6_C", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to})
            ' Element 0 holds the DataSet; the cast gives Nothing when none was returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for 2_6_C; its result must be collected with
        ''' Endfensavo_report_production_department_2_6_C.
        ''' </summary>
        Public Function Beginfensavo_report_production_department_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order matches the synchronous 2_6_C call. Its values are identical in shape to
            ' fensavo_report_production_department.
            Return Me.BeginInvoke("fensavo_report_production_department_2_6_C", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the 2_6_C request and rethrows any exception it raised.
        ''' </summary>
        Public Function Endfensavo_report_production_department_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer)
            Me.fensavo_report_production_department_2_6_CAsync(company_id, company_key, department, start_date, stop_date, shift_from, shift_to, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 2_6_C call; its completion is reported only through
        ''' fensavo_report_production_department_2_6_CCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal userState As Object)
            ' Binds the completion delegate on the first call only.
            If (Me.fensavo_report_production_department_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_report_production_department_2_6_COperationCompleted = AddressOf Me.Onfensavo_report_production_department_2_6_COperationCompleted
            End If
            ' The seven values are packed in the same order as the blocking and Begin forms: shift
            ' bounds last, after the dates.
            Me.InvokeAsync("fensavo_report_production_department_2_6_C", New Object() {company_id, company_key, department, start_date, stop_date, shift_from, shift_to}, Me.fensavo_report_production_department_2_6_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_production_department_2_6_COperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_report_production_department_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancelled flag and userState unchanged.
                RaiseEvent fensavo_report_production_department_2_6_CCompleted(Me, New fensavo_report_production_department_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Range form of the production report. It takes from/to pairs for department, category,
        ''' zone and machine, Integer shift bounds, and the dates last, and it has no single
        ''' department argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_department_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_department_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Index layout: department_from at 2 through machine_to at 9, shift_from at 10,
            ' shift_to at 11, start_date at 12 and stop_date at 13. Unlike the single-department
            ' call, the shifts here come before the dates.
            Dim results() As Object = Me.Invoke("fensavo_report_production_department_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Returns element 0 cast to DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for 2_6_I, using the same 14-value order as the blocking call.
        ''' </summary>
        Public Function Beginfensavo_report_production_department_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_production_department_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the 2_6_I reply and rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_report_production_department_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_production_department_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 2_6_I call; it returns at once, and the result arrives in
        ''' fensavo_report_production_department_2_6_ICompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.fensavo_report_production_department_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_production_department_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_production_department_2_6_IOperationCompleted
            End If
            ' Same order as the blocking form, with Integer shift bounds boxed at indexes 10 and
            ' 11.
            Me.InvokeAsync("fensavo_report_production_department_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_production_department_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_production_department_2_6_IOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when nobody has subscribed.
            If (Not (Me.fensavo_report_production_department_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome on in the 2_6_I-specific args type.
                RaiseEvent fensavo_report_production_department_2_6_ICompleted(Me, New fensavo_report_production_department_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Production range report that also sends username, 15 values in all. Apart from username,
        ''' its filters, shift types and date types match the 2_6_I call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_production_department_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_production_department_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' username is inserted at index 2, so every later argument sits one place further
            ' along than in 2_6_I: department_from moves from index 2 to 3, shift_from from 10 to
            ' 11 and stop_date from 13 to 14.
            Dim results() As Object = Me.Invoke("fensavo_report_production_department_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date})
            ' Element 0 is the DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for 3_0_B; username keeps index 2 here as well.
        ''' </summary>
        Public Function Beginfensavo_report_production_department_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must stay in step with the blocking 3_0_B array, because values are mapped to
            ' parameters by position.
            Return Me.BeginInvoke("fensavo_report_production_department_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the 3_0_B reply and rethrows any failure from the request.
        ''' </summary>
        Public Function Endfensavo_report_production_department_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_production_department_3_0_BAsync(company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based 3_0_B call; its completion arrives through
        ''' fensavo_report_production_department_3_0_BCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_production_department_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' Binds the completion delegate lazily, as the other Async methods do.
            If (Me.fensavo_report_production_department_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_report_production_department_3_0_BOperationCompleted = AddressOf Me.Onfensavo_report_production_department_3_0_BOperationCompleted
            End If
            ' Same 15-value order as the blocking form, with username third.
            Me.InvokeAsync("fensavo_report_production_department_3_0_B", New Object() {company_id, company_key, username, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date}, Me.fensavo_report_production_department_3_0_BOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_production_department_3_0_BOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_report_production_department_3_0_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancelled flag and userState unchanged.
                RaiseEvent fensavo_report_production_department_3_0_BCompleted(Me, New fensavo_report_production_department_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Report with its own parameter shape: choice is an Integer passed straight through at
        ''' index 2, followed by a single department, the two Date values, and username last at
        ''' index 6. No range check is made on choice here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_MDT", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_MDT(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String) As System.Data.DataSet
            ' Seven values, in the order company_id, company_key, choice, department, start_date,
            ' stop_date, username. Placing username last here differs from 3_0_B, where it comes
            ' third.
            Dim results() As Object = Me.Invoke("fensavo_report_MDT", New Object() {company_id, company_key, choice, department, start_date, stop_date, username})
            ' Returns element 0 cast to DataSet, which is Nothing when the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin half for the MDT report, with the same seven values and order as the blocking
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_report_MDT(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_MDT", New Object() {company_id, company_key, choice, department, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_MDT(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures of the MDT call are rethrown here rather than at Beginfensavo_report_MDT.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single return value is element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the MDT report asynchronously with userState set to Nothing; the result is
        ''' delivered through the matching Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_report_MDTAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal username As String)
            Me.fensavo_report_MDTAsync(company_id, company_key, choice, department, start_date, stop_date, username, Nothing)
        End Sub
        
    End Class
    
End Namespace
