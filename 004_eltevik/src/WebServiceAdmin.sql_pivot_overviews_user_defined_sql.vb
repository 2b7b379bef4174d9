' Wraps remote SOAP operations as client methods on a partial web-service proxy class, so callers
' can read, update and delete stored SQL and pivot-graph overview records and user-defined SQL,
' and list ODBC data sources. Each operation can be called four ways: a blocking call, a Begin/End
' pair built on IAsyncResult, and a pair of event-based Async overloads in which the shorter one
' forwards with a null user state. Every path goes through the inherited Invoke, BeginInvoke,
' EndInvoke or InvokeAsync. These look up the attributed method that has the given name and
' serialize the object array in that method's parameter order. Event-based calls share one
' completion delegate per operation, cached on first use; the matching private handler converts
' the raw completion data into typed event args and raises the public Completed event only when a
' handler is attached. Results come back as a Boolean or a DataSet read from the first slot of the
' results array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the seven-argument SQL overview update without blocking. Here username is third
        ''' and record_no sixth, unlike the pivot-graph updates further down. The array must follow
        ''' the parameter order of the attributed method named in the string, because the SOAP body
        ''' is built from that method's signature and not from the names used here.
        ''' </summary>
        Public Overloads Sub fensavo_update_sql_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal record_no As Integer, ByVal update_frequency As Integer, ByVal userState As Object)
            ' The completion delegate is created once and kept on the instance, so later calls
            ' reuse it instead of allocating a new one. The null test is what makes only the first
            ' call do this setup.
            If (Me.fensavo_update_sql_overview_20_0_27OperationCompleted Is Nothing) Then
                Me.fensavo_update_sql_overview_20_0_27OperationCompleted = AddressOf Me.Onfensavo_update_sql_overview_20_0_27OperationCompleted
            End If
            ' The string must equal the name of an attributed method in this class, because the
            ' base class finds that method by name at run time; a renamed method with a stale
            ' string fails only when called. userState comes back unchanged in the Completed event
            ' and can be passed to CancelAsync to abandon this call.
            Me.InvokeAsync("fensavo_update_sql_overview_20_0_27", New Object() {company_id, company_key, username, sql_query_id, name, record_no, update_frequency}, Me.fensavo_update_sql_overview_20_0_27OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the asynchronous call ends. It is posted to the synchronization context that
        ''' was current when InvokeAsync was called, so a UI caller gets it on its own thread.
        ''' </summary>
        Private Sub Onfensavo_update_sql_overview_20_0_27OperationCompleted(ByVal arg As Object)
            ' VB keeps the event's delegate in a hidden field named after the event with Event
            ' appended. With no subscriber, the outcome, including any error or cancellation, is
            ' dropped without a trace.
            If (Not (Me.fensavo_update_sql_overview_20_0_27CompletedEvent) Is Nothing) Then
                ' The base class hands its completion data to this callback as an
                ' InvokeCompletedEventArgs, so the cast holds. Results is the same array that the
                ' blocking path reads at index zero.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the results, error, cancelled flag and user state into the
                ' operation's own args type, so handlers read a typed result instead of casting
                ' the raw array.
                RaiseEvent fensavo_update_sql_overview_20_0_27Completed(Me, New fensavo_update_sql_overview_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the arguments travel as child elements of one wrapper
        ''' element named after the operation, each element named after its parameter. Renaming a
        ''' parameter here therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String) As Boolean
            ' Blocks until the response arrives. A server fault surfaces as a SoapException and a
            ' transport failure as a WebException; in both cases nothing is returned.
            Dim results() As Object = Me.Invoke("fensavo_update_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name})
            ' The Boolean return value sits in the first slot of the results array; later slots
            ' would hold out or ByRef values, and this operation declares none.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same six-argument pivot-graph update for callers using the IAsyncResult
        ''' pattern. callback may be Nothing, in which case the caller waits on or polls the
        ''' returned IAsyncResult, and must still call the End method to get the result.
        ''' </summary>
        Public Function Beginfensavo_update_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match the blocking method exactly: record_no third, ahead of
            ' username.
            Return Me.BeginInvoke("fensavo_update_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. EndInvoke blocks
        ''' until completion and rethrows any fault or transport error here, not in the callback.
        ''' </summary>
        Public Function Endfensavo_update_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state. Concurrent calls started this
        ''' way cannot be told apart by userState in the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_update_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String)
            Me.fensavo_update_pivot_graph_overviewAsync(company_id, company_key, record_no, username, sql_query_id, name, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal userState As Object)
            ' Same lazy, once-per-instance delegate caching as the other Async starters, each
            ' using its own field.
            If (Me.fensavo_update_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_update_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_update_pivot_graph_overviewOperationCompleted
            End If
            ' Uses the same argument order as the blocking pivot-graph update; placing record_no
            ' after username here would serialize values under the wrong element names.
            Me.InvokeAsync("fensavo_update_pivot_graph_overview", New Object() {company_id, company_key, record_no, username, sql_query_id, name}, Me.fensavo_update_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the pivot-graph update's Boolean result and any error are
            ' discarded.
            If (Not (Me.fensavo_update_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for this operation only; each operation raises its own
                ' event, so a handler on one never sees another's results.
                RaiseEvent fensavo_update_pivot_graph_overviewCompleted(Me, New fensavo_update_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation with its own action and element name, not an overload of the
        ''' six-argument update: it adds update_frequency as a seventh, final argument. Callers
        ''' choose between the two by method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_pivot_graph_overview_20_0_27", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_pivot_graph_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer) As Boolean
            ' For example, record_no 12, username "u", sql_query_id 4, name "Sales" and
            ' update_frequency 60 produce {company_id, company_key, 12, "u", 4, "Sales", 60},
            ' written as elements in exactly that order inside the wrapper.
            Dim results() As Object = Me.Invoke("fensavo_update_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency})
            ' With Option Strict Off, CType converts the boxed Boolean at run time.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_pivot_graph_overview_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value array as the blocking call; the Begin/End pair shares nothing with
            ' the event-based path, so no cached delegate is involved.
            Return Me.BeginInvoke("fensavo_update_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_pivot_graph_overview_20_0_27(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Failures raised by the server come out of EndInvoke as exceptions rather than as a
            ' False result.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_pivot_graph_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer)
            ' Forwards with a null user state.
            Me.fensavo_update_pivot_graph_overview_20_0_27Async(company_id, company_key, record_no, username, sql_query_id, name, update_frequency, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_pivot_graph_overview_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal sql_query_id As Integer, ByVal name As String, ByVal update_frequency As Integer, ByVal userState As Object)
            If (Me.fensavo_update_pivot_graph_overview_20_0_27OperationCompleted Is Nothing) Then
                ' Points at this operation's own handler; sharing a handler across operations
                ' would raise the wrong Completed event.
                Me.fensavo_update_pivot_graph_overview_20_0_27OperationCompleted = AddressOf Me.Onfensavo_update_pivot_graph_overview_20_0_27OperationCompleted
            End If
            ' The order of update_frequency last must stay in step with the blocking method's
            ' signature.
            Me.InvokeAsync("fensavo_update_pivot_graph_overview_20_0_27", New Object() {company_id, company_key, record_no, username, sql_query_id, name, update_frequency}, Me.fensavo_update_pivot_graph_overview_20_0_27OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_pivot_graph_overview_20_0_27OperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber before casting, so calls with no listener do no further
            ' work.
            If (Not (Me.fensavo_update_pivot_graph_overview_20_0_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_pivot_graph_overview_20_0_27Completed(Me, New fensavo_update_pivot_graph_overview_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one SQL overview record selected by record_no for the given user. The reply is a
        ''' DataSet rebuilt on the client from the response XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_sql_overview_record_no", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sql_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Argument order is company_id, company_key, username, record_no, with the identity
            ' values first and the record number last.
            Dim results() As Object = Me.Invoke("fensavo_get_sql_overview_record_no", New Object() {company_id, company_key, username, record_no})
            ' CType passes a null reference through as Nothing instead of throwing, so callers
            ' should check the DataSet before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_sql_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the same four-value array as the blocking read.
            Return Me.BeginInvoke("fensavo_get_sql_overview_record_no", New Object() {company_id, company_key, username, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_sql_overview_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the call; the DataSet is taken only when the call
            ' succeeded.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_sql_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer)
            ' Forwards with a null user state, matching the other short Async overloads.
            Me.fensavo_get_sql_overview_record_noAsync(company_id, company_key, username, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_sql_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_sql_overview_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_sql_overview_record_noOperationCompleted = AddressOf Me.Onfensavo_get_sql_overview_record_noOperationCompleted
            End If
            ' The Completed args carry the same results array; the DataSet is in slot zero, just
            ' as in the blocking path.
            Me.InvokeAsync("fensavo_get_sql_overview_record_no", New Object() {company_id, company_key, username, record_no}, Me.fensavo_get_sql_overview_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sql_overview_record_noOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the fetched DataSet is dropped.
            If (Not (Me.fensavo_get_sql_overview_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sql_overview_record_noCompleted(Me, New fensavo_get_sql_overview_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pivot-graph counterpart of the record read above, with the same four parameters in the
        ''' same order but a different operation name, so it reaches a different server method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_pivot_graph_overview_record_no", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pivot_graph_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer) As System.Data.DataSet
            ' A record_no that matches nothing yields whatever the server sends for it; this
            ' method adds no check of its own.
            Dim results() As Object = Me.Invoke("fensavo_get_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_pivot_graph_overview_record_no(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the blocking call's array exactly.
            Return Me.BeginInvoke("fensavo_get_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_pivot_graph_overview_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_pivot_graph_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer)
            ' Forwards with a null user state.
            Me.fensavo_get_pivot_graph_overview_record_noAsync(company_id, company_key, username, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_pivot_graph_overview_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_pivot_graph_overview_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_pivot_graph_overview_record_noOperationCompleted = AddressOf Me.Onfensavo_get_pivot_graph_overview_record_noOperationCompleted
            End If
            ' Uses its own cached delegate field, separate from the SQL overview read's field, so
            ' both reads can be in flight at once.
            Me.InvokeAsync("fensavo_get_pivot_graph_overview_record_no", New Object() {company_id, company_key, username, record_no}, Me.fensavo_get_pivot_graph_overview_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_pivot_graph_overview_record_noOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the result and any error are discarded.
            If (Not (Me.fensavo_get_pivot_graph_overview_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pivot_graph_overview_record_noCompleted(Me, New fensavo_get_pivot_graph_overview_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists the SQL overview entries for one user; there is no record_no, so the request body
        ''' has only three child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_sql_overview_16_1_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sql_overview_16_1_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' A three-value array; passing record_no here as well would not match the signature
            ' the serializer reads.
            Dim results() As Object = Me.Invoke("fensavo_get_sql_overview_16_1_0", New Object() {company_id, company_key, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_sql_overview_16_1_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the three-argument listing.
            Return Me.BeginInvoke("fensavo_get_sql_overview_16_1_0", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_sql_overview_16_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result slot to DataSet; a null slot comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_sql_overview_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Forwards with a null user state.
            Me.fensavo_get_sql_overview_16_1_0Async(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_sql_overview_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_get_sql_overview_16_1_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_sql_overview_16_1_0OperationCompleted = AddressOf Me.Onfensavo_get_sql_overview_16_1_0OperationCompleted
            End If
            ' Shares nothing with the single-record read except the base-class plumbing; the two
            ' have separate delegate fields and events.
            Me.InvokeAsync("fensavo_get_sql_overview_16_1_0", New Object() {company_id, company_key, username}, Me.fensavo_get_sql_overview_16_1_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_sql_overview_16_1_0OperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_get_sql_overview_16_1_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_sql_overview_16_1_0Completed(Me, New fensavo_get_sql_overview_16_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pivot-graph listing counterpart of the SQL overview listing, with the same three
        ''' arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_pivot_graph_overview_16_1_0", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pivot_graph_overview_16_1_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' Identity and username only; filtering, if any, happens on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_pivot_graph_overview_16_1_0", New Object() {company_id, company_key, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_pivot_graph_overview_16_1_0(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array as the blocking listing.
            Return Me.BeginInvoke("fensavo_get_pivot_graph_overview_16_1_0", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_pivot_graph_overview_16_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_pivot_graph_overview_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Forwards with a null user state.
            Me.fensavo_get_pivot_graph_overview_16_1_0Async(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_pivot_graph_overview_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_get_pivot_graph_overview_16_1_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_pivot_graph_overview_16_1_0OperationCompleted = AddressOf Me.Onfensavo_get_pivot_graph_overview_16_1_0OperationCompleted
            End If
            ' Completion is routed through this operation's own cached delegate.
            Me.InvokeAsync("fensavo_get_pivot_graph_overview_16_1_0", New Object() {company_id, company_key, username}, Me.fensavo_get_pivot_graph_overview_16_1_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_pivot_graph_overview_16_1_0OperationCompleted(ByVal arg As Object)
            ' Without a subscriber the listing is dropped.
            If (Not (Me.fensavo_get_pivot_graph_overview_16_1_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pivot_graph_overview_16_1_0Completed(Me, New fensavo_get_pivot_graph_overview_16_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments as the two listings above but is a distinct operation
        ''' name, so the server decides what the combined DataSet contains.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_pivot_plus_pivot_graph_overview", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pivot_plus_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String) As System.Data.DataSet
            ' The result shape is defined only by the server's DataSet; client code must look up
            ' tables by what the server returns.
            Dim results() As Object = Me.Invoke("fensavo_get_pivot_plus_pivot_graph_overview", New Object() {company_id, company_key, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_pivot_plus_pivot_graph_overview(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the caller must pair it with the End method below to obtain the DataSet.
            Return Me.BeginInvoke("fensavo_get_pivot_plus_pivot_graph_overview", New Object() {company_id, company_key, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_pivot_plus_pivot_graph_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_pivot_plus_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String)
            ' Forwards with a null user state.
            Me.fensavo_get_pivot_plus_pivot_graph_overviewAsync(company_id, company_key, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_pivot_plus_pivot_graph_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal userState As Object)
            If (Me.fensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted Is Nothing) Then
                Me.fensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted = AddressOf Me.Onfensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted
            End If
            ' Each Async start uses the delegate cached in this operation's field.
            Me.InvokeAsync("fensavo_get_pivot_plus_pivot_graph_overview", New Object() {company_id, company_key, username}, Me.fensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_pivot_plus_pivot_graph_overviewOperationCompleted(ByVal arg As Object)
            ' No subscriber means the DataSet is discarded.
            If (Not (Me.fensavo_get_pivot_plus_pivot_graph_overviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pivot_plus_pivot_graph_overviewCompleted(Me, New fensavo_get_pivot_plus_pivot_graph_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes a user-defined SQL entry identified by record_no, with eight arguments. It
        ''' returns a DataSet rather than a Boolean, so whatever signals success is in the returned
        ''' tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_user_defined_sql_16_1_91", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_user_defined_sql_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String) As System.Data.DataSet
            ' sql_query travels as an ordinary string element, and the serializer escapes
            ' characters such as < and &, so callers pass the raw query text. The array order
            ' follows the parameter list: record_no third, then description, query text, type,
            ' information and target.
            Dim results() As Object = Me.Invoke("fensavo_update_user_defined_sql_16_1_91", New Object() {company_id, company_key, record_no, description, sql_query, query_type, query_information, query_target})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_update_user_defined_sql_16_1_91(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight-value array; the callback and asyncState are not part of the SOAP body.
            Return Me.BeginInvoke("fensavo_update_user_defined_sql_16_1_91", New Object() {company_id, company_key, record_no, description, sql_query, query_type, query_information, query_target}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_user_defined_sql_16_1_91(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults surface here as exceptions.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_update_user_defined_sql_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String)
            ' Forwards with a null user state.
            Me.fensavo_update_user_defined_sql_16_1_91Async(company_id, company_key, record_no, description, sql_query, query_type, query_information, query_target, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_user_defined_sql_16_1_91Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal sql_query As String, ByVal query_type As String, ByVal query_information As String, ByVal query_target As String, ByVal userState As Object)
            If (Me.fensavo_update_user_defined_sql_16_1_91OperationCompleted Is Nothing) Then
                Me.fensavo_update_user_defined_sql_16_1_91OperationCompleted = AddressOf Me.Onfensavo_update_user_defined_sql_16_1_91OperationCompleted
            End If
            ' A mismatch in this long argument list would put values under the wrong element names
            ' without any compile-time error, because the array is untyped Object.
            Me.InvokeAsync("fensavo_update_user_defined_sql_16_1_91", New Object() {company_id, company_key, record_no, description, sql_query, query_type, query_information, query_target}, Me.fensavo_update_user_defined_sql_16_1_91OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_user_defined_sql_16_1_91OperationCompleted(ByVal arg As Object)
            ' The update's DataSet reaches callers only through this event when the Async path is
            ' used.
            If (Not (Me.fensavo_update_user_defined_sql_16_1_91CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_user_defined_sql_16_1_91Completed(Me, New fensavo_update_user_defined_sql_16_1_91CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes the user-defined SQL entry with the given record_no. It is keyed only by company
        ''' identity and record number, with no username.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_user_defined_sql", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Returns a DataSet rather than a flag, so the outcome must be read from the returned
            ' data.
            Dim results() As Object = Me.Invoke("fensavo_delete_user_defined_sql", New Object() {company_id, company_key, record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_delete_user_defined_sql(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three-value array, identical to the blocking delete.
            Return Me.BeginInvoke("fensavo_delete_user_defined_sql", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_user_defined_sql(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any failure from the delete.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_delete_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with a null user state.
            Me.fensavo_delete_user_defined_sqlAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_user_defined_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_user_defined_sqlOperationCompleted Is Nothing) Then
                Me.fensavo_delete_user_defined_sqlOperationCompleted = AddressOf Me.Onfensavo_delete_user_defined_sqlOperationCompleted
            End If
            ' Starts the delete without blocking; the result arrives through this operation's
            ' Completed event.
            Me.InvokeAsync("fensavo_delete_user_defined_sql", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_user_defined_sqlOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_user_defined_sqlOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the DataSet returned by the delete is discarded.
            If (Not (Me.fensavo_delete_user_defined_sqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_user_defined_sqlCompleted(Me, New fensavo_delete_user_defined_sqlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists ODBC data sources using only the two company identity values, with no user or
        ''' record argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_odbc_data_source", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_odbc_data_source(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' A two-value array; the request body has only company_id and company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_odbc_data_source", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the data-source listing.
            Return Me.BeginInvoke("fensavo_get_odbc_data_source", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_odbc_data_source(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A null first slot comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a null user state.
            Me.fensavo_get_odbc_data_sourceAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Caches this operation's completion delegate on first use, as the other Async
            ' starters do.
            If (Me.fensavo_get_odbc_data_sourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_odbc_data_sourceOperationCompleted = AddressOf Me.Onfensavo_get_odbc_data_sourceOperationCompleted
            End If
            ' The listing's DataSet reaches callers through the completion delegate stored in the
            ' field just checked.
            Me.InvokeAsync("fensavo_get_odbc_data_source", New Object() {company_id, company_key}, Me.fensavo_get_odbc_data_sourceOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
