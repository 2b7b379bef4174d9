' Calls remote SOAP operations that return statistics as DataSets. Some operations filter by
' department, zone or category over a start and stop date. Others take a machine id and fetch stop
' reasons for one day, the current shift, an integer interval or a count of shifts back. Each
' operation can be reached three ways over one wire format: a blocking call through Invoke, a
' Begin/End pair over IAsyncResult, or an event-based Async call whose lazily created callback
' delegate leads to a private handler that raises the matching Completed event. In all three, the
' method name string and the order of the argument array must match the attributed synchronous
' method, because the base proxy reads the action, namespaces and parameter layout from that
' method's metadata.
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
        ''' The two string pieces join into one SOAPAction header value. Wrapped literal style makes
        ''' the request a single element named after the method, in the request namespace, with one
        ''' child element per parameter. Renaming a parameter therefore changes the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_department_date_3_0_I"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_department_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the string name, serializes the array by
            ' position against the parameter list, posts it and blocks until the reply. A SOAP
            ' fault surfaces as a SoapException and a transport failure as a WebException.
            ' Example: department "A" gives a five-item array in signature order, with both dates
            ' written as xs:dateTime.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_department_date_3_0_I", New Object() {company_id, company_key, department, start_date, stop_date})
            ' The reply carries only the return value, so index 0 holds the DataSet. A nil result
            ' leaves Nothing there, which CType passes through instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The argument array must stay identical to the
        ''' synchronous one, because both are encoded from the same attributed method.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_department_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback runs once the reply or failure is ready, possibly on another thread.
            ' asyncState comes back as AsyncState on the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_statistics_department_date_3_0_I", New Object() {company_id, company_key, department, start_date, stop_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that the matching Begin call returned.
        ''' </summary>
        Public Function Endfensavo_get_statistics_department_date_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any fault or network error captured during the call, so failures
            ' surface here rather than inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Behaves exactly like passing Nothing as userState, so concurrent calls started this way
        ''' cannot be told apart by UserState in the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_department_date_3_0_IAsync(company_id, company_key, department, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result comes back through the Completed event, not a return value, so a handler must
        ''' be attached before calling or the reply is lost.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_department_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls
            ' reuse one instance instead of allocating a new delegate each time.
            If (Me.fensavo_get_statistics_department_date_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_department_date_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_department_date_3_0_IOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the handler below, and
            ' with it the event, runs on that context, such as a UI thread, once the reply
            ' arrives. userState is carried through unchanged and is the same object the base
            ' class CancelAsync takes.
            Me.InvokeAsync("fensavo_get_statistics_department_date_3_0_I", New Object() {company_id, company_key, department, start_date, stop_date}, Me.fensavo_get_statistics_department_date_3_0_IOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion arguments and adapts them to this operation's own
        ''' event argument type.
        ''' </summary>
        Private Sub Onfensavo_get_statistics_department_date_3_0_IOperationCompleted(ByVal arg As Object)
            ' The event is tested through its backing field, which VB names as the event plus
            ' "Event". With no handler attached, the outcome, including any error, is dropped and
            ' nothing is rethrown.
            If (Not (Me.fensavo_get_statistics_department_date_3_0_ICompletedEvent) Is Nothing) Then
                ' The cast holds because the base class hands InvokeCompletedEventArgs to
                ' callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across one to one. Error is
                ' set for a fault or network failure and Cancelled after CancelAsync, so a handler
                ' checks both before using the result.
                RaiseEvent fensavo_get_statistics_department_date_3_0_ICompleted(Me, New fensavo_get_statistics_department_date_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameters as the department call, with a zone filter in third place. It
        ''' is a separate action from the suffixed zone operation below, so choosing one decides
        ''' which server operation answers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_date(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' No client-side range check is made. A start later than the stop, or two equal dates,
            ' is sent as is and the server decides the outcome.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_date", New Object() {company_id, company_key, zone, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This path never touches the completion delegate field, which belongs only to the
        ''' event-based calls.
        ''' </summary>
        Public Function Beginfensavo_get_statistics_zone_date(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_zone_date", New Object() {company_id, company_key, zone, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_zone_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the call has not finished, EndInvoke waits for it, so calling End straight after
            ' Begin turns the call back into a blocking one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing. Both overloads share the single completion
        ''' delegate field for this operation.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_zone_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_zone_dateAsync(company_id, company_key, zone, start_date, stop_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation keeps its own delegate field and handler, so a zone completion never
        ''' raises another operation's event.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_zone_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_zone_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zone_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_dateOperationCompleted
            End If
            ' zone must stay third in the array, matching the attributed method's signature; a
            ' swap would send values under the wrong element names.
            Me.InvokeAsync("fensavo_get_statistics_zone_date", New Object() {company_id, company_key, zone, start_date, stop_date}, Me.fensavo_get_statistics_zone_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_zone_dateOperationCompleted(ByVal arg As Object)
            ' Checking for Nothing first avoids building event arguments nobody will read.
            If (Not (Me.fensavo_get_statistics_zone_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new argument object is built for each completion, so a handler may keep it
                ' after returning.
                RaiseEvent fensavo_get_statistics_zone_dateCompleted(Me, New fensavo_get_statistics_zone_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same request and response namespace as the other operations; only the action
        ''' and the method element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_zone_date_3_0_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_zone_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Example: zone "Z1" from one Monday to the next Sunday gives {company_id,
            ' company_key, "Z1", Monday, Sunday}. Each Date is sent with its time part, which is
            ' midnight when none was set.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_zone_date_3_0_I", New Object() {company_id, company_key, zone, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_zone_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are not part of the SOAP message; they stay on the client
            ' and come back with the IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_statistics_zone_date_3_0_I", New Object() {company_id, company_key, zone, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_zone_date_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The cast fails with an InvalidCastException only if the reply's first value is some
            ' type other than DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the other Async overloads: userState defaults to Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_statistics_zone_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_zone_date_3_0_IAsync(company_id, company_key, zone, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_zone_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal zone As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' The delegate field is only ever set, never cleared, so once created it lasts for the
            ' life of this proxy instance.
            If (Me.fensavo_get_statistics_zone_date_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_zone_date_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_zone_date_3_0_IOperationCompleted
            End If
            ' The delegate passed here must point at this operation's handler; pointing it at
            ' another handler would raise the wrong Completed event with this reply.
            Me.InvokeAsync("fensavo_get_statistics_zone_date_3_0_I", New Object() {company_id, company_key, zone, start_date, stop_date}, Me.fensavo_get_statistics_zone_date_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_zone_date_3_0_IOperationCompleted(ByVal arg As Object)
            ' The handler runs after the reply arrives, so a handler attached at that point still
            ' receives the result.
            If (Not (Me.fensavo_get_statistics_zone_date_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_zone_date_3_0_ICompleted(Me, New fensavo_get_statistics_zone_date_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Category filter over a date span; the parameter layout matches the department and zone
        ''' calls, and only the third value's element name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_category_date(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' category is sent as a string as given. Nothing is trimmed or validated here, and
            ' Nothing is serialized as an absent or nil element by the XML serializer.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_date", New Object() {company_id, company_key, category, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_category_date(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each Begin call builds its own argument array, so several category requests may be
            ' in flight on one proxy at once.
            Return Me.BeginInvoke("fensavo_get_statistics_category_date", New Object() {company_id, company_key, category, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_category_date(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only an IAsyncResult produced by the category Begin call above, since the reply
            ' is decoded with that operation's metadata.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_category_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date)
            Me.fensavo_get_statistics_category_dateAsync(company_id, company_key, category, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_category_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            ' A race between two first calls can at worst create the delegate twice; both copies
            ' point at the same handler, so the result is the same.
            If (Me.fensavo_get_statistics_category_dateOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_category_dateOperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_dateOperationCompleted
            End If
            ' The operation name string must match the attributed method's name exactly, because
            ' the base class looks up the serialization metadata by it.
            Me.InvokeAsync("fensavo_get_statistics_category_date", New Object() {company_id, company_key, category, start_date, stop_date}, Me.fensavo_get_statistics_category_dateOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_category_dateOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_category_dateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler converts the shared completion data into the category-specific
                ' argument type its subscribers expect.
                RaiseEvent fensavo_get_statistics_category_dateCompleted(Me, New fensavo_get_statistics_category_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as the unsuffixed category operation, but a separate action on the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_category_date_3_0_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_category_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date) As System.Data.DataSet
            ' Example: category "C" with equal start and stop dates sends a five-item array whose
            ' two dates are identical; any meaning of that span is up to the server.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_category_date_3_0_I", New Object() {company_id, company_key, category, start_date, stop_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_category_date_3_0_I(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_category_date_3_0_I", New Object() {company_id, company_key, category, start_date, stop_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_category_date_3_0_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_category_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date)
            ' Callers that need to tell concurrent calls apart should use the overload below with
            ' a distinct userState for each call.
            Me.fensavo_get_statistics_category_date_3_0_IAsync(company_id, company_key, category, start_date, stop_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_category_date_3_0_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal start_date As Date, ByVal stop_date As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_category_date_3_0_IOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_category_date_3_0_IOperationCompleted = AddressOf Me.Onfensavo_get_statistics_category_date_3_0_IOperationCompleted
            End If
            ' userState is stored with the pending operation and returned in the event arguments,
            ' even when the call fails or is cancelled.
            Me.InvokeAsync("fensavo_get_statistics_category_date_3_0_I", New Object() {company_id, company_key, category, start_date, stop_date}, Me.fensavo_get_statistics_category_date_3_0_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_category_date_3_0_IOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_category_date_3_0_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_category_date_3_0_ICompleted(Me, New fensavo_get_statistics_category_date_3_0_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a machine id and a single date instead of a filter and a span, so the argument
        ''' array has four items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_today_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_today_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As Date) As System.Data.DataSet
            ' Example: machine "M7" with chart_today at midnight gives {company_id, company_key,
            ' "M7", chart_today}. The response is one DataSet, read from index 0 below.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_today_3_0_C", New Object() {company_id, company_key, machine_id, chart_today})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_today_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The four-item array here must mirror the synchronous call exactly, including
            ' chart_today's position at the end.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_today_3_0_C", New Object() {company_id, company_key, machine_id, chart_today}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reason_today_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As Date)
            Me.fensavo_get_statistics_stop_reason_today_3_0_CAsync(company_id, company_key, machine_id, chart_today, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_today_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal chart_today As Date, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_today_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_today_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_today_3_0_COperationCompleted
            End If
            ' No date is added on the client; chart_today is sent exactly as passed, time part
            ' included.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_today_3_0_C", New Object() {company_id, company_key, machine_id, chart_today}, Me.fensavo_get_statistics_stop_reason_today_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_today_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_today_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This event fires only for today-based stop reason calls, since each operation
                ' keeps its own delegate and handler.
                RaiseEvent fensavo_get_statistics_stop_reason_today_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_today_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no date at all, so the array holds only three items and no time range is sent from
        ''' the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_shift_3_0_R", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_shift_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' With only the three strings sent, two calls with the same arguments can return
            ' different DataSets if the server's data changes between them.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_shift_3_0_R", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_shift_3_0_R(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_shift_3_0_R", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reason_shift_3_0_R(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_shift_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_statistics_stop_reason_shift_3_0_RAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_shift_3_0_RAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted
            End If
            ' The three-item array and the action name must stay in step with the attributed
            ' method above, or the request will not match the server operation.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_shift_3_0_R", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_shift_3_0_RCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error in the event arguments reports the same failures the synchronous call
                ' would throw.
                RaiseEvent fensavo_get_statistics_stop_reason_shift_3_0_RCompleted(Me, New fensavo_get_statistics_stop_reason_shift_3_0_RCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intervall is an Integer serialized as xs:int; zero or negative values are not rejected
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_3_0_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer) As System.Data.DataSet
            ' Example: intervall 5 for machine "M7" sends {company_id, company_key, "M7", 5}; the
            ' Integer is boxed into the Object array.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, intervall})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_3_0_C(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, intervall}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reason_3_0_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer)
            ' Forwards with Nothing, so CancelAsync cannot target this particular call.
            Me.fensavo_get_statistics_stop_reason_3_0_CAsync(company_id, company_key, machine_id, intervall, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_3_0_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal intervall As Integer, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_3_0_COperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_3_0_COperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_3_0_COperationCompleted
            End If
            ' intervall keeps its fourth position; reordering it would mismatch the parameter
            ' layout the base class reads from the attributed method.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_3_0_C", New Object() {company_id, company_key, machine_id, intervall}, Me.fensavo_get_statistics_stop_reason_3_0_COperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_3_0_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_3_0_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_statistics_stop_reason_3_0_CCompleted(Me, New fensavo_get_statistics_stop_reason_3_0_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action literal is split across two lines and joined with &amp;; the pieces must join
        ''' with no added characters, or the SOAPAction header no longer matches the server
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_historical_s"& _ 
            "hift", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_historical_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer) As System.Data.DataSet
            ' shifts_back is sent unchanged: 3 is serialized as 3, and a negative count reaches
            ' the server with no local bounds check.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_historical_shift(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' As with the other Begin methods, the request starts at once and the IAsyncResult is
            ' the only handle to its outcome.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reason_historical_shift(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Throws here if the server faulted, since EndInvoke rethrows the stored exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer)
            Me.fensavo_get_statistics_stop_reason_historical_shiftAsync(company_id, company_key, machine_id, shifts_back, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shiftAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal userState As Object)
            If (Me.fensavo_get_statistics_stop_reason_historical_shiftOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_historical_shiftOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_historical_shiftOperationCompleted
            End If
            ' Shares nothing with the _3_0_N variant below; each keeps its own delegate field,
            ' action and event.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_historical_shift", New Object() {company_id, company_key, machine_id, shifts_back}, Me.fensavo_get_statistics_stop_reason_historical_shiftOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_statistics_stop_reason_historical_shiftOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_statistics_stop_reason_historical_shiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet through the event arguments built from
                ' invokeArgs.Results.
                RaiseEvent fensavo_get_statistics_stop_reason_historical_shiftCompleted(Me, New fensavo_get_statistics_stop_reason_historical_shiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four parameters as the operation above but is a distinct action, so
        ''' swapping the two changes only which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_statistics_stop_reason_historical_s"& _ 
            "hift_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_statistics_stop_reason_historical_shift_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer) As System.Data.DataSet
            ' Example: machine "M7" with shifts_back 2 sends {company_id, company_key, "M7", 2}
            ' under this operation's element name.
            Dim results() As Object = Me.Invoke("fensavo_get_statistics_stop_reason_historical_shift_3_0_N", New Object() {company_id, company_key, machine_id, shifts_back})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_statistics_stop_reason_historical_shift_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback may run before BeginInvoke returns if the request completes at once, so
            ' callback code must not rely on the returned IAsyncResult already being stored.
            Return Me.BeginInvoke("fensavo_get_statistics_stop_reason_historical_shift_3_0_N", New Object() {company_id, company_key, machine_id, shifts_back}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_statistics_stop_reason_historical_shift_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The result array again has a single entry, the DataSet at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shift_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer)
            ' userState defaults to Nothing, as in every parameterless Async overload.
            Me.fensavo_get_statistics_stop_reason_historical_shift_3_0_NAsync(company_id, company_key, machine_id, shifts_back, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_statistics_stop_reason_historical_shift_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal shifts_back As Integer, ByVal userState As Object)
            ' The delegate is created lazily here, as for every other operation, and kept for
            ' later calls.
            If (Me.fensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted
            End If
            ' The completion delegate leads to this operation's handler, and userState again
            ' travels into the Completed event arguments.
            Me.InvokeAsync("fensavo_get_statistics_stop_reason_historical_shift_3_0_N", New Object() {company_id, company_key, machine_id, shifts_back}, Me.fensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
