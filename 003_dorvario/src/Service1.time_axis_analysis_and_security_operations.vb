' Client proxy calls for a remote SOAP web service over HTTP, covering time-axis analysis reports,
' security page and site lookups, stop reason reporting and a tool consumption check. Most
' operations here come in three styles. A blocking call goes through Invoke. A Begin/End pair uses
' BeginInvoke and EndInvoke for the IAsyncResult pattern. An event-based XxxAsync method runs
' InvokeAsync and later raises a matching Completed event through a private
' OnXxxOperationCompleted handler. The styles are tied together by the operation name string, the
' order of the argument array and a per-operation callback field that the Async method fills on
' first use. Each operation sends company_id and company_key as its first two arguments, and the
' result is element 0 of the base class's object array, cast to DataSet, String or Boolean.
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
        ''' Starts the call with no user state, so the completed event's UserState is Nothing and
        ''' callers running several of these calls at once cannot tell the results apart by state.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_time_axis_analysisAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking. The base class handles the reply, which comes
        ''' back through the fensavo_report_time_axis_analysisCompleted event rather than as a
        ''' return value. userState passes unchanged into the event args and is the token
        ''' CancelAsync takes to cancel this particular call.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            ' The callback delegate is built only on the first call and is then reused by every
            ' later call of this operation, so it is not rebuilt per request.
            If (Me.fensavo_report_time_axis_analysisOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_axis_analysisOperationCompleted = AddressOf Me.Onfensavo_report_time_axis_analysisOperationCompleted
            End If
            ' The operation string names the remote method, and the array is matched to that
            ' method's parameters by position, so the five values must stay in this order.
            ' InvokeAsync returns at once and calls the cached callback when the reply or a
            ' failure arrives.
            Me.InvokeAsync("fensavo_report_time_axis_analysis", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_report_time_axis_analysisOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler shared by every call of this operation. The base class posts it
        ''' through the synchronization context captured when the call started, so in a UI
        ''' application it runs on the thread that owns that context.
        ''' </summary>
        Private Sub Onfensavo_report_time_axis_analysisOperationCompleted(ByVal arg As Object)
            ' fensavo_report_time_axis_analysisCompletedEvent is the delegate field Visual Basic
            ' keeps behind the event. When no handler is attached it is Nothing, and the outcome
            ' is dropped without building event args.
            If (Not (Me.fensavo_report_time_axis_analysisCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, which is why
                ' the cast holds. Results is the reply array and Error holds any exception raised
                ' by the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
                ' cancelled call still raises this event, so a handler must check Error and
                ' Cancelled before reading any result.
                RaiseEvent fensavo_report_time_axis_analysisCompleted(Me, New fensavo_report_time_axis_analysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call. Invoke writes the five string arguments as child elements of a wrapper
        ''' element named after the operation (Wrapped, Literal), posts them over HTTP and waits for
        ''' the reply. Invoke finds this attribute by the method name to get the SOAPAction and
        ''' namespaces, so the Begin and Async variants that use the same operation string depend on
        ''' it. A SOAP fault or HTTP failure surfaces as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_axis_analysis_new", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_axis_analysis_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String) As System.Data.DataSet
            ' start_date and stop_date are sent exactly as given, as plain strings. The client
            ' does no parsing or checking, so their format is whatever the service accepts.
            Dim results() As Object = Me.Invoke("fensavo_report_time_axis_analysis_new", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' Element 0 of the returned array is the operation's return value. If the reply
            ' carries no data set, this cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' First half of the IAsyncResult pattern: it sends the request and returns at once.
        ''' callback, if given, runs when the reply arrives and may run on a different thread from
        ''' the caller.
        ''' </summary>
        Public Function Beginfensavo_report_time_axis_analysis_new(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState comes back as AsyncState on the returned IAsyncResult and is never sent.
            ' The argument array must keep the same order as the blocking method's parameters.
            Return Me.BeginInvoke("fensavo_report_time_axis_analysis_new", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_report_time_axis_analysis_new. EndInvoke
        ''' blocks until the reply is in and rethrows any failure of the call here, not in Begin.
        ''' </summary>
        Public Function Endfensavo_report_time_axis_analysis_new(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the blocking call: a missing return value becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so only one such call can be told apart from others by its
        ''' state at a time.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysis_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String)
            Me.fensavo_report_time_axis_analysis_newAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same event-based flow as fensavo_report_time_axis_analysisAsync, with its own cached
        ''' callback field, and it reports through fensavo_report_time_axis_analysis_newCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysis_newAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal userState As Object)
            If (Me.fensavo_report_time_axis_analysis_newOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_axis_analysis_newOperationCompleted = AddressOf Me.Onfensavo_report_time_axis_analysis_newOperationCompleted
            End If
            ' The array order matches the blocking fensavo_report_time_axis_analysis_new method,
            ' whose attribute InvokeAsync looks up by this name.
            Me.InvokeAsync("fensavo_report_time_axis_analysis_new", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_report_time_axis_analysis_newOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_time_axis_analysis_newOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed to
            ' fensavo_report_time_axis_analysis_newCompleted.
            If (Not (Me.fensavo_report_time_axis_analysis_newCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the reply array, so reading a result from a failed call
                ' cannot give a DataSet. Callers check Error first.
                RaiseEvent fensavo_report_time_axis_analysis_newCompleted(Me, New fensavo_report_time_axis_analysis_newCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as fensavo_report_time_axis_analysis_new, but start_date and
        ''' stop_date are Date values, so XmlSerializer writes them as xs:dateTime. Whether an
        ''' offset or Z is added follows each value's DateTime.Kind, so Local, Utc and Unspecified
        ''' values with the same clock time can reach the service differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_axis_analysis_2_6_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_axis_analysis_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' A Date cannot be Nothing in the array. Passing Nothing for a Date parameter gives
            ' Date.MinValue, which is sent like any other date.
            Dim results() As Object = Me.Invoke("fensavo_report_time_axis_analysis_2_6_H", New Object() {company_id, company_key, machine_id, start_date, stop_date})
            ' The reply is handled the same way as in the string-date variant, so the Date
            ' parameters change only the request, not the DataSet extraction.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' callback and asyncState stay on the client. Only the five operation arguments go into
        ''' the request.
        ''' </summary>
        Public Function Beginfensavo_report_time_axis_analysis_2_6_H(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_time_axis_analysis_2_6_H", New Object() {company_id, company_key, machine_id, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the request started by
        ''' Beginfensavo_report_time_axis_analysis_2_6_H, so callers wrap this call, not the Begin
        ''' call, in error handling.
        ''' </summary>
        Public Function Endfensavo_report_time_axis_analysis_2_6_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_time_axis_analysis_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_report_time_axis_analysis_2_6_HAsync(company_id, company_key, machine_id, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant with Date arguments. The result arrives through
        ''' fensavo_report_time_axis_analysis_2_6_HCompleted, and the same DateTime.Kind rules as
        ''' the blocking call apply.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysis_2_6_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_report_time_axis_analysis_2_6_HOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_axis_analysis_2_6_HOperationCompleted = AddressOf Me.Onfensavo_report_time_axis_analysis_2_6_HOperationCompleted
            End If
            Me.InvokeAsync("fensavo_report_time_axis_analysis_2_6_H", New Object() {company_id, company_key, machine_id, start_date, stop_date}, Me.fensavo_report_time_axis_analysis_2_6_HOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_time_axis_analysis_2_6_HOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion handlers: nothing is raised if no handler is
            ' attached.
            If (Not (Me.fensavo_report_time_axis_analysis_2_6_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_time_axis_analysis_2_6_HCompleted(Me, New fensavo_report_time_axis_analysis_2_6_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date-typed call like the 2_6_H variant, with one more string, strSort_order, sent last.
        ''' The proxy passes strSort_order through untouched, and the service alone decides which
        ''' values it accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_axis_analysis_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_axis_analysis_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal strSort_order As String) As System.Data.DataSet
            ' strSort_order must stay sixth, after stop_date, to match this method's parameter
            ' list, because Invoke maps array positions onto those parameters.
            Dim results() As Object = Me.Invoke("fensavo_report_time_axis_analysis_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strSort_order comes before callback and asyncState. BeginInvoke takes those two
        ''' separately and does not send them.
        ''' </summary>
        Public Function Beginfensavo_report_time_axis_analysis_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal strSort_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_time_axis_analysis_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke returns the same reply array the blocking call would have received, so element
        ''' 0 is again the DataSet or Nothing.
        ''' </summary>
        Public Function Endfensavo_report_time_axis_analysis_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_time_axis_analysis_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal strSort_order As String)
            Me.fensavo_report_time_axis_analysis_3_0_NAsync(company_id, company_key, machine_id, start_date, stop_date, strSort_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Six operation arguments plus userState. The callback field is specific to this
        ''' operation, so completions never land on another operation's event.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysis_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal strSort_order As String, ByVal userState As Object)
            If (Me.fensavo_report_time_axis_analysis_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_report_time_axis_analysis_3_0_NOperationCompleted = AddressOf Me.Onfensavo_report_time_axis_analysis_3_0_NOperationCompleted
            End If
            Me.InvokeAsync("fensavo_report_time_axis_analysis_3_0_N", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order}, Me.fensavo_report_time_axis_analysis_3_0_NOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_time_axis_analysis_3_0_NOperationCompleted(ByVal arg As Object)
            ' The backing field of fensavo_report_time_axis_analysis_3_0_NCompleted is checked
            ' before the args are cast and wrapped.
            If (Not (Me.fensavo_report_time_axis_analysis_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_report_time_axis_analysis_3_0_NCompleted(Me, New fensavo_report_time_axis_analysis_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six arguments as the 3_0_N variant, but both dates are strings again, so
        ''' the caller formats them. The two variants differ only in how the dates reach the
        ''' service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_time_axis_analysis_15_2_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_axis_analysis_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal strSort_order As String) As System.Data.DataSet
            ' The array order is company_id, company_key, machine_id, start_date, stop_date,
            ' strSort_order, the same as the Date-typed variant.
            Dim results() As Object = Me.Invoke("fensavo_report_time_axis_analysis_15_2_15", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_time_axis_analysis_15_2_15(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal strSort_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is sent at once and the reply is collected with
            ' Endfensavo_report_time_axis_analysis_15_2_15.
            Return Me.BeginInvoke("fensavo_report_time_axis_analysis_15_2_15", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_time_axis_analysis_15_2_15(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_time_axis_analysis_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal strSort_order As String)
            Me.fensavo_report_time_axis_analysis_15_2_15Async(company_id, company_key, machine_id, start_date, stop_date, strSort_order, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based variant. Results come through
        ''' fensavo_report_time_axis_analysis_15_2_15Completed, with userState echoed back.
        ''' </summary>
        Public Overloads Sub fensavo_report_time_axis_analysis_15_2_15Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal strSort_order As String, ByVal userState As Object)
            If (Me.fensavo_report_time_axis_analysis_15_2_15OperationCompleted Is Nothing) Then
                Me.fensavo_report_time_axis_analysis_15_2_15OperationCompleted = AddressOf Me.Onfensavo_report_time_axis_analysis_15_2_15OperationCompleted
            End If
            Me.InvokeAsync("fensavo_report_time_axis_analysis_15_2_15", New Object() {company_id, company_key, machine_id, start_date, stop_date, strSort_order}, Me.fensavo_report_time_axis_analysis_15_2_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_time_axis_analysis_15_2_15OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_time_axis_analysis_15_2_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures arrive in the event args' Error instead of being thrown, unlike in the
                ' blocking and End methods.
                RaiseEvent fensavo_report_time_axis_analysis_15_2_15Completed(Me, New fensavo_report_time_axis_analysis_15_2_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only company_id and company_key, so the returned DataSet depends on nothing else
        ''' the client sends. fensavo_web_security_per_site and both dratenex_ security calls use
        ''' the same two-argument request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_web_security_page_name", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_web_security_page_name(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element array matching the two parameters above. Adding a parameter means
            ' updating all four call sites of this operation string together.
            Dim results() As Object = Me.Invoke("fensavo_web_security_page_name", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_web_security_page_name(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_web_security_page_name", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_web_security_page_name(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply without a data set gives Nothing here, so callers check for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_web_security_page_nameAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_web_security_page_nameAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based call for fensavo_web_security_page_name. The result comes through
        ''' fensavo_web_security_page_nameCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_web_security_page_nameAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_web_security_page_nameOperationCompleted Is Nothing) Then
                Me.fensavo_web_security_page_nameOperationCompleted = AddressOf Me.Onfensavo_web_security_page_nameOperationCompleted
            End If
            Me.InvokeAsync("fensavo_web_security_page_name", New Object() {company_id, company_key}, Me.fensavo_web_security_page_nameOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_web_security_page_nameOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_web_security_page_nameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_web_security_page_nameCompleted(Me, New fensavo_web_security_page_nameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking two-argument call that returns a DataSet or Nothing. It is built exactly like
        ''' fensavo_web_security_page_name and differs only in the operation string and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_web_security_per_site", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_web_security_per_site(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_web_security_per_site", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_web_security_per_site(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name here must equal the blocking method's name, because BeginInvoke
            ' finds the SOAP attribute by that name.
            Return Me.BeginInvoke("fensavo_web_security_per_site", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_web_security_per_site(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_web_security_per_siteAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_web_security_per_siteAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_web_security_per_siteAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_web_security_per_siteOperationCompleted Is Nothing) Then
                Me.fensavo_web_security_per_siteOperationCompleted = AddressOf Me.Onfensavo_web_security_per_siteOperationCompleted
            End If
            ' InvokeAsync calls the cached callback whether the call succeeds, fails or is
            ' cancelled.
            Me.InvokeAsync("fensavo_web_security_per_site", New Object() {company_id, company_key}, Me.fensavo_web_security_per_siteOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_web_security_per_siteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_web_security_per_siteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_web_security_per_siteCompleted(Me, New fensavo_web_security_per_siteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument DataSet lookup in the dratenex_ group. The same company_id and company_key
        ''' pair is sent as for the fensavo_web_ security calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/dratenex_security_per_site", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dratenex_security_per_site(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("dratenex_security_per_site", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Begindratenex_security_per_site(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("dratenex_security_per_site", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Enddratenex_security_per_site(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows here any exception raised during the asynchronous request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub dratenex_security_per_siteAsync(ByVal company_id As String, ByVal company_key As String)
            Me.dratenex_security_per_siteAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub dratenex_security_per_siteAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.dratenex_security_per_siteOperationCompleted Is Nothing) Then
                Me.dratenex_security_per_siteOperationCompleted = AddressOf Me.Ondratenex_security_per_siteOperationCompleted
            End If
            ' The callback field is filled just above, so it is never Nothing when passed in.
            Me.InvokeAsync("dratenex_security_per_site", New Object() {company_id, company_key}, Me.dratenex_security_per_siteOperationCompleted, userState)
        End Sub
        
        Private Sub Ondratenex_security_per_siteOperationCompleted(ByVal arg As Object)
            If (Not (Me.dratenex_security_per_siteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dratenex_security_per_siteCompleted(Me, New dratenex_security_per_siteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument DataSet lookup. It shares its request shape with dratenex_security_per_site
        ''' but has its own operation string and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/dratenex_security_page_name", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dratenex_security_page_name(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("dratenex_security_page_name", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Begindratenex_security_page_name(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("dratenex_security_page_name", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Enddratenex_security_page_name(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub dratenex_security_page_nameAsync(ByVal company_id As String, ByVal company_key As String)
            Me.dratenex_security_page_nameAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub dratenex_security_page_nameAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.dratenex_security_page_nameOperationCompleted Is Nothing) Then
                Me.dratenex_security_page_nameOperationCompleted = AddressOf Me.Ondratenex_security_page_nameOperationCompleted
            End If
            ' userState is echoed back in dratenex_security_page_nameCompleted's args.
            Me.InvokeAsync("dratenex_security_page_name", New Object() {company_id, company_key}, Me.dratenex_security_page_nameOperationCompleted, userState)
        End Sub
        
        Private Sub Ondratenex_security_page_nameOperationCompleted(ByVal arg As Object)
            If (Not (Me.dratenex_security_page_nameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dratenex_security_page_nameCompleted(Me, New dratenex_security_page_nameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the report calls, this sends who and stop_reason for one machine_id and returns a
        ''' String instead of a DataSet. who sits third, before machine_id, so the order differs
        ''' from the report operations, where machine_id is third. The service sets the meaning of
        ''' the returned string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stopresaon_report", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stopresaon_report(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal machine_id As String, ByVal stop_reason As String) As String
            Dim results() As Object = Me.Invoke("fensavo_stopresaon_report", New Object() {company_id, company_key, who, machine_id, stop_reason})
            ' CType to String uses Visual Basic's conversion, so a missing return value gives
            ' Nothing rather than an exception.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_stopresaon_report(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_stopresaon_report", New Object() {company_id, company_key, who, machine_id, stop_reason}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_stopresaon_report(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same String conversion applies to the asynchronous reply, so Nothing is possible
            ' here too.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_stopresaon_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal machine_id As String, ByVal stop_reason As String)
            Me.fensavo_stopresaon_reportAsync(company_id, company_key, who, machine_id, stop_reason, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_stopresaon_reportAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal machine_id As String, ByVal stop_reason As String, ByVal userState As Object)
            If (Me.fensavo_stopresaon_reportOperationCompleted Is Nothing) Then
                Me.fensavo_stopresaon_reportOperationCompleted = AddressOf Me.Onfensavo_stopresaon_reportOperationCompleted
            End If
            ' Five operation arguments in the order who, machine_id, stop_reason after the company
            ' pair. Swapping who and machine_id would silently send each value in the wrong
            ' element.
            Me.InvokeAsync("fensavo_stopresaon_report", New Object() {company_id, company_key, who, machine_id, stop_reason}, Me.fensavo_stopresaon_reportOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_stopresaon_reportOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_stopresaon_reportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the string result from the event args only after checking Error
                ' and Cancelled.
                RaiseEvent fensavo_stopresaon_reportCompleted(Me, New fensavo_stopresaon_reportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one tool_id with the company pair and returns a Boolean, the only non-DataSet,
        ''' non-String result in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_consumption_tool", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_check_consumption_tool", New Object() {company_id, company_key, tool_id})
            ' If results(0) is Nothing, Visual Basic's CType to Boolean yields False, so an absent
            ' return value cannot be told apart from a real False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_check_consumption_tool(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_consumption_tool", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_check_consumption_tool(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False rule applies to the asynchronous reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_check_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            Me.fensavo_check_consumption_toolAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_consumption_toolAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            If (Me.fensavo_check_consumption_toolOperationCompleted Is Nothing) Then
                Me.fensavo_check_consumption_toolOperationCompleted = AddressOf Me.Onfensavo_check_consumption_toolOperationCompleted
            End If
            ' Three operation arguments. The Boolean result is reported through
            ' fensavo_check_consumption_toolCompleted, not returned.
            Me.InvokeAsync("fensavo_check_consumption_tool", New Object() {company_id, company_key, tool_id}, Me.fensavo_check_consumption_toolOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_check_consumption_toolOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_consumption_toolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean travels inside the reply array wrapped by the event args, so a
                ' failed call raises the event with Error set instead of delivering False.
                RaiseEvent fensavo_check_consumption_toolCompleted(Me, New fensavo_check_consumption_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
