' Wraps remote SOAP operations on machine performance, ERP mail timing, manually linked files,
' running orders and saved report settings as methods of a web service client proxy. Most
' operations come in three call styles, and each style sends the same positional argument array
' under the same operation name. The styles are a blocking call through Invoke, a Begin/End pair
' on the IAsyncResult pattern, and Async overloads that finish by raising a matching Completed
' event. On the Async path, each operation keeps a delegate field that is filled on first use.
' That delegate routes the finished call to a private On...OperationCompleted handler, which wraps
' the outcome in a typed event-args object. Every request sends company_id and company_key first,
' and every result is read from index 0 of the returned Object array and cast to the declared
' return type.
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
        ''' Receives the completion data for the fensavo_get_performance_deveiations asynchronous
        ''' call and republishes it as that operation's own typed event, so subscribers never handle
        ''' the base class's generic arguments directly.
        ''' </summary>
        Private Sub Onfensavo_get_performance_deveiationsOperationCompleted(ByVal arg As Object)
            ' fensavo_get_performance_deveiationsCompletedEvent is the backing field Visual Basic
            ' creates for the event, and it is Nothing while no handler is attached; in that case
            ' the reply, and any error it carries, is dropped here without being thrown.
            If (Not (Me.fensavo_get_performance_deveiationsCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because the completion delegate is a
                ' SendOrPostCallback. The base class hands in an InvokeCompletedEventArgs, and
                ' CType would throw InvalidCastException for anything else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged and in that
                ' order; UserState is the object the caller supplied when starting the call, which
                ' is how a subscriber matches overlapping calls to their replies.
                RaiseEvent fensavo_get_performance_deveiationsCompleted(Me, New fensavo_get_performance_deveiationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_specific_performan"& _ 
            "ce_codes", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_specific_performance_codes(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Blocks until the server replies. Invoke looks up this method's SOAP metadata by the
            ' name string, so the string must equal the method name exactly. The array is mapped
            ' onto the parameters by position, so its order must follow the signature. In the
            ' wrapped literal style each parameter is sent as a child element named after it, so
            ' renaming strMachine_id would change the request the server receives.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_specific_performance_codes", New Object() {company_id, company_key, strMachine_id})
            ' Index 0 holds the operation's return value. CType only retypes the reference here,
            ' so a Nothing in that slot reaches the caller as Nothing, not as an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_specific_performance_codes(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three values without blocking and returns at once. The reply can be
            ' read only by passing the returned IAsyncResult to
            ' Endfensavo_get_machine_specific_performance_codes; callback runs when the reply
            ' arrives, and asyncState is handed back through IAsyncResult.AsyncState.
            Return Me.BeginInvoke("fensavo_get_machine_specific_performance_codes", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_specific_performance_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet, and it is here, not in the
            ' Begin call, that an exception raised by the request, such as a SOAP fault, is thrown
            ' to the caller.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index-0 read as the blocking method, so both call styles give identical
            ' results for the same reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_specific_performance_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            ' Passes Nothing as userState, so completion events from several calls started through
            ' this overload carry no UserState to tell them apart.
            Me.fensavo_get_machine_specific_performance_codesAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_specific_performance_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and kept on the proxy
            ' instance, so later calls reuse one delegate instead of building a new one each time.
            If (Me.fensavo_get_machine_specific_performance_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_specific_performance_codesOperationCompleted = AddressOf Me.Onfensavo_get_machine_specific_performance_codesOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply arrives, the cached delegate is
            ' invoked with an InvokeCompletedEventArgs through the synchronization context
            ' captured by this call, so a caller on a UI thread receives the event on that thread.
            Me.InvokeAsync("fensavo_get_machine_specific_performance_codes", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_machine_specific_performance_codesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_specific_performance_codesOperationCompleted(ByVal arg As Object)
            ' A handler attached only after the reply has arrived never sees that result, so
            ' subscribe to fensavo_get_machine_specific_performance_codesCompleted before calling
            ' the Async method.
            If (Not (Me.fensavo_get_machine_specific_performance_codesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure is not thrown on this path; it travels in invokeArgs.Error, and
                ' Cancelled is True for a cancelled call, so subscribers have to inspect both
                ' before trusting Results.
                RaiseEvent fensavo_get_machine_specific_performance_codesCompleted(Me, New fensavo_get_machine_specific_performance_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_with_expired_perform"& _ 
            "ance_calculations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_with_expired_performance_calculations(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent and no machine filter is passed, so which
            ' machines appear in the reply is decided entirely on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_with_expired_performance_calculations", New Object() {company_id, company_key})
            ' A DataSet may hold several tables; the proxy passes it through untouched, so the
            ' table and column layout is whatever the server returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machines_with_expired_performance_calculations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form adds callback and asyncState after the service arguments; only the
            ' two-element array goes to the server.
            Return Me.BeginInvoke("fensavo_get_machines_with_expired_performance_calculations", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machines_with_expired_performance_calculations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be called exactly once with the IAsyncResult from the matching Begin call, and
            ' it rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_with_expired_performance_calculationsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.fensavo_get_machines_with_expired_performance_calculationsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_with_expired_performance_calculationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Built at most once per proxy instance; the field then stays set for the life of the
            ' object.
            If (Me.fensavo_get_machines_with_expired_performance_calculationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_with_expired_performance_calculationsOperationCompleted = AddressOf Me.Onfensavo_get_machines_with_expired_performance_calculationsOperationCompleted
            End If
            ' The delegate passed here decides which private handler, and thus which Completed
            ' event, receives this reply.
            Me.InvokeAsync("fensavo_get_machines_with_expired_performance_calculations", New Object() {company_id, company_key}, Me.fensavo_get_machines_with_expired_performance_calculationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machines_with_expired_performance_calculationsOperationCompleted(ByVal arg As Object)
            ' With no handler attached to
            ' fensavo_get_machines_with_expired_performance_calculationsCompleted, the finished
            ' call raises nothing.
            If (Not (Me.fensavo_get_machines_with_expired_performance_calculationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event-args receive the raw Results array, so the DataSet is still at
                ' index 0 inside it.
                RaiseEvent fensavo_get_machines_with_expired_performance_calculationsCompleted(Me, New fensavo_get_machines_with_expired_performance_calculationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_performance_deviation_tra"& _ 
            "nsactions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_performance_deviation_transactions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal run_time_seconds As Double, ByVal stop_time_seconds As Double, ByVal earned_seconds As Double, ByVal p_order As Integer, ByVal status As Integer, ByVal performance_percent As Double, ByVal shift As Integer) As Integer
            ' Eleven values go out in signature order. run_time_seconds, stop_time_seconds,
            ' earned_seconds and performance_percent are Double, while p_order, status and shift
            ' are Integer, so swapping two arguments of the same type still compiles and is sent
            ' without complaint. trans_time is a String and is not reformatted here, so the server
            ' receives exactly the text the caller built.
            Dim results() As Object = Me.Invoke("fensavo_create_performance_deviation_transactions", New Object() {company_id, company_key, machine_id, trans_time, run_time_seconds, stop_time_seconds, earned_seconds, p_order, status, performance_percent, shift})
            ' The reply is converted with Visual Basic conversion rules, under which a Nothing in
            ' results(0) becomes 0 instead of throwing; for example, results(0) = Nothing returns
            ' 0, so that case and a genuine 0 from the server look identical to the caller.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_performance_deviation_transactions(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal run_time_seconds As Double, ByVal stop_time_seconds As Double, ByVal earned_seconds As Double, ByVal p_order As Integer, ByVal status As Integer, ByVal performance_percent As Double, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState follow the eleven service arguments and stay on the client;
            ' only the eleven-element array is serialized.
            Return Me.BeginInvoke("fensavo_create_performance_deviation_transactions", New Object() {company_id, company_key, machine_id, trans_time, run_time_seconds, stop_time_seconds, earned_seconds, p_order, status, performance_percent, shift}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_performance_deviation_transactions(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same Integer conversion as the blocking method, so Nothing from the server
            ' also becomes 0 on this path.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_performance_deviation_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal run_time_seconds As Double, ByVal stop_time_seconds As Double, ByVal earned_seconds As Double, ByVal p_order As Integer, ByVal status As Integer, ByVal performance_percent As Double, ByVal shift As Integer)
            ' Forwards all eleven values, plus Nothing as userState, to the overload that takes
            ' one.
            Me.fensavo_create_performance_deviation_transactionsAsync(company_id, company_key, machine_id, trans_time, run_time_seconds, stop_time_seconds, earned_seconds, p_order, status, performance_percent, shift, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_performance_deviation_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal run_time_seconds As Double, ByVal stop_time_seconds As Double, ByVal earned_seconds As Double, ByVal p_order As Integer, ByVal status As Integer, ByVal performance_percent As Double, ByVal shift As Integer, ByVal userState As Object)
            ' The delegate is cached on first use, so concurrent Async calls of this operation
            ' share one delegate and are told apart only by userState.
            If (Me.fensavo_create_performance_deviation_transactionsOperationCompleted Is Nothing) Then
                Me.fensavo_create_performance_deviation_transactionsOperationCompleted = AddressOf Me.Onfensavo_create_performance_deviation_transactionsOperationCompleted
            End If
            ' The array built here must list the same eleven values in the same order as the
            ' blocking and Begin forms, or the three call styles would send different requests.
            Me.InvokeAsync("fensavo_create_performance_deviation_transactions", New Object() {company_id, company_key, machine_id, trans_time, run_time_seconds, stop_time_seconds, earned_seconds, p_order, status, performance_percent, shift}, Me.fensavo_create_performance_deviation_transactionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_performance_deviation_transactionsOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to
            ' fensavo_create_performance_deviation_transactionsCompleted, the Integer result and
            ' any error are discarded.
            If (Not (Me.fensavo_create_performance_deviation_transactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer return value is still boxed as an Object at index 0 of Results when
                ' it is handed to the event-args.
                RaiseEvent fensavo_create_performance_deviation_transactionsCompleted(Me, New fensavo_create_performance_deviation_transactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_initialize_fensavo_erp_mail_time"& _ 
            "_setting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_initialize_fensavo_erp_mail_time_setting(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company values and returns the server's DataSet as is; nothing
            ' from the reply is stored on the proxy.
            Dim results() As Object = Me.Invoke("fensavo_initialize_fensavo_erp_mail_time_setting", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_initialize_fensavo_erp_mail_time_setting(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same two-argument request; the matching End method must be called to
            ' obtain the DataSet or see a failure.
            Return Me.BeginInvoke("fensavo_initialize_fensavo_erp_mail_time_setting", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_initialize_fensavo_erp_mail_time_setting(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is cast to DataSet just as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_initialize_fensavo_erp_mail_time_settingAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the userState overload with Nothing.
            Me.fensavo_initialize_fensavo_erp_mail_time_settingAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_initialize_fensavo_erp_mail_time_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is filled lazily on the first Async call and reused afterwards.
            If (Me.fensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted Is Nothing) Then
                Me.fensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted = AddressOf Me.Onfensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted
            End If
            ' The reply is delivered only through
            ' fensavo_initialize_fensavo_erp_mail_time_settingCompleted, never as a return value.
            Me.InvokeAsync("fensavo_initialize_fensavo_erp_mail_time_setting", New Object() {company_id, company_key}, Me.fensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completed call raises nothing.
            If (Not (Me.fensavo_initialize_fensavo_erp_mail_time_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_initialize_fensavo_erp_mail_time_settingCompleted(Me, New fensavo_initialize_fensavo_erp_mail_time_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_erp_set_last_mail_sent", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_erp_set_last_mail_sent(ByVal company_id As String, ByVal company_key As String) As Boolean
            ' Sends the two company values and waits for a Boolean reply from the server.
            Dim results() As Object = Me.Invoke("fensavo_erp_set_last_mail_sent", New Object() {company_id, company_key})
            ' The Boolean is converted with Visual Basic rules, so a Nothing in results(0) becomes
            ' False; the caller therefore cannot tell that case apart from a False sent by the
            ' server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_erp_set_last_mail_sent(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking; the Boolean is available only from
            ' Endfensavo_erp_set_last_mail_sent.
            Return Me.BeginInvoke("fensavo_erp_set_last_mail_sent", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_erp_set_last_mail_sent(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same Nothing-to-False conversion as the blocking method.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_erp_set_last_mail_sentAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_erp_set_last_mail_sentAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_erp_set_last_mail_sentAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One delegate per proxy instance, created on first use.
            If (Me.fensavo_erp_set_last_mail_sentOperationCompleted Is Nothing) Then
                Me.fensavo_erp_set_last_mail_sentOperationCompleted = AddressOf Me.Onfensavo_erp_set_last_mail_sentOperationCompleted
            End If
            ' Completion goes to Onfensavo_erp_set_last_mail_sentOperationCompleted through the
            ' cached delegate.
            Me.InvokeAsync("fensavo_erp_set_last_mail_sent", New Object() {company_id, company_key}, Me.fensavo_erp_set_last_mail_sentOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_erp_set_last_mail_sentOperationCompleted(ByVal arg As Object)
            ' Without subscribers the Boolean result and any error are discarded.
            If (Not (Me.fensavo_erp_set_last_mail_sentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_erp_set_last_mail_sentCompleted(Me, New fensavo_erp_set_last_mail_sentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_calculate_performance_review", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_calculate_performance_review(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String) As System.Data.DataSet
            ' start_time and stop_time are Strings, not Date values, so no parsing or time-zone
            ' conversion happens on the client. Their positions in the array decide which is which
            ' on the server, so swapping them compiles and is still sent.
            Dim results() As Object = Me.Invoke("fensavo_calculate_performance_review", New Object() {company_id, company_key, machine_id, start_time, stop_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_calculate_performance_review(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five service values are followed by the client-only callback and asyncState.
            Return Me.BeginInvoke("fensavo_calculate_performance_review", New Object() {company_id, company_key, machine_id, start_time, stop_time}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_calculate_performance_review(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is cast to DataSet exactly as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_calculate_performance_reviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String)
            ' Forwards the five values with Nothing as userState.
            Me.fensavo_calculate_performance_reviewAsync(company_id, company_key, machine_id, start_time, stop_time, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_calculate_performance_reviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal userState As Object)
            ' Cached once per instance; later Async calls reuse this delegate.
            If (Me.fensavo_calculate_performance_reviewOperationCompleted Is Nothing) Then
                Me.fensavo_calculate_performance_reviewOperationCompleted = AddressOf Me.Onfensavo_calculate_performance_reviewOperationCompleted
            End If
            ' The array order matches the blocking and Begin forms, so all three styles send the
            ' same request.
            Me.InvokeAsync("fensavo_calculate_performance_review", New Object() {company_id, company_key, machine_id, start_time, stop_time}, Me.fensavo_calculate_performance_reviewOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_calculate_performance_reviewOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when fensavo_calculate_performance_reviewCompleted has no handler.
            If (Not (Me.fensavo_calculate_performance_reviewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_calculate_performance_reviewCompleted(Me, New fensavo_calculate_performance_reviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_manually_linked_files", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_manually_linked_files(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String) As System.Data.DataSet
            ' Sends five strings: the two company values, then machine_id, part_no and tool_id in
            ' that order. Because they share one type, a misordered argument is not caught at
            ' compile time.
            Dim results() As Object = Me.Invoke("fensavo_get_manually_linked_files", New Object() {company_id, company_key, machine_id, part_no, tool_id})
            ' Returns the reply DataSet unchanged; a Nothing stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_manually_linked_files(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values as the blocking call; the reply is read through the matching End
            ' method.
            Return Me.BeginInvoke("fensavo_get_manually_linked_files", New Object() {company_id, company_key, machine_id, part_no, tool_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_manually_linked_files(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrown failures surface in the EndInvoke call on the line above, before this cast
            ' runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_manually_linked_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_manually_linked_filesAsync(company_id, company_key, machine_id, part_no, tool_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_manually_linked_filesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal userState As Object)
            ' This operation has its own cached delegate, created on first use.
            If (Me.fensavo_get_manually_linked_filesOperationCompleted Is Nothing) Then
                Me.fensavo_get_manually_linked_filesOperationCompleted = AddressOf Me.Onfensavo_get_manually_linked_filesOperationCompleted
            End If
            ' The completion is routed to Onfensavo_get_manually_linked_filesOperationCompleted.
            Me.InvokeAsync("fensavo_get_manually_linked_files", New Object() {company_id, company_key, machine_id, part_no, tool_id}, Me.fensavo_get_manually_linked_filesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_manually_linked_filesOperationCompleted(ByVal arg As Object)
            ' No subscribers means nothing is raised for this call.
            If (Not (Me.fensavo_get_manually_linked_filesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_manually_linked_filesCompleted(Me, New fensavo_get_manually_linked_filesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_manually_linked_files_16_1_1"& _ 
            "02", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_manually_linked_files_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_id As String) As System.Data.DataSet
            ' This is a separate service operation from fensavo_get_manually_linked_files, with
            ' part_type_id added at the end. Calling one never falls back to the other, and each
            ' has its own cached delegate and Completed event.
            Dim results() As Object = Me.Invoke("fensavo_get_manually_linked_files_16_1_102", New Object() {company_id, company_key, machine_id, part_no, tool_id, part_type_id})
            ' The reply is cast the same way as for the five-argument operation, but it comes from
            ' a different server operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_manually_linked_files_16_1_102(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six service values, ending with part_type_id, precede the client-only callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_get_manually_linked_files_16_1_102", New Object() {company_id, company_key, machine_id, part_no, tool_id, part_type_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_manually_linked_files_16_1_102(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is cast to DataSet as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_manually_linked_files_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_id As String)
            ' Forwards the six values with Nothing as userState.
            Me.fensavo_get_manually_linked_files_16_1_102Async(company_id, company_key, machine_id, part_no, tool_id, part_type_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_manually_linked_files_16_1_102Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_id As String, ByVal userState As Object)
            ' The delegate is cached on first use and is separate from the one for
            ' fensavo_get_manually_linked_files.
            If (Me.fensavo_get_manually_linked_files_16_1_102OperationCompleted Is Nothing) Then
                ' Only this operation's handler is wired here, so its replies raise
                ' fensavo_get_manually_linked_files_16_1_102Completed and not the five-argument
                ' operation's event.
                Me.fensavo_get_manually_linked_files_16_1_102OperationCompleted = AddressOf Me.Onfensavo_get_manually_linked_files_16_1_102OperationCompleted
            End If
            ' The six-element array must keep the same order as the blocking and Begin forms.
            Me.InvokeAsync("fensavo_get_manually_linked_files_16_1_102", New Object() {company_id, company_key, machine_id, part_no, tool_id, part_type_id}, Me.fensavo_get_manually_linked_files_16_1_102OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_manually_linked_files_16_1_102OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no handler.
            If (Not (Me.fensavo_get_manually_linked_files_16_1_102CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_manually_linked_files_16_1_102Completed(Me, New fensavo_get_manually_linked_files_16_1_102CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machines_running_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machines_running_orders(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company values and returns the server's DataSet untouched.
            Dim results() As Object = Me.Invoke("fensavo_get_machines_running_orders", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machines_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same two-argument request.
            Return Me.BeginInvoke("fensavo_get_machines_running_orders", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machines_running_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index-0 cast as the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_running_ordersAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_machines_running_ordersAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machines_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One delegate per instance, created on the first Async call.
            If (Me.fensavo_get_machines_running_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_machines_running_ordersOperationCompleted = AddressOf Me.Onfensavo_get_machines_running_ordersOperationCompleted
            End If
            ' The reply is delivered only through fensavo_get_machines_running_ordersCompleted.
            Me.InvokeAsync("fensavo_get_machines_running_orders", New Object() {company_id, company_key}, Me.fensavo_get_machines_running_ordersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machines_running_ordersOperationCompleted(ByVal arg As Object)
            ' Without a handler the result is dropped.
            If (Not (Me.fensavo_get_machines_running_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machines_running_ordersCompleted(Me, New fensavo_get_machines_running_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_report_settings_data_16_1_9"& _ 
            "5", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_report_settings_data_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean) As System.Data.DataSet
            ' Eighteen values are sent in signature order. Five of them are Boolean flags:
            ' available_for_all, quick_report, to_printer, bolIn_eTouch and bolUse_custom_xml. Any
            ' two of these can be swapped without a compile error. xml_data is a String, so the
            ' serializer escapes it as element text rather than embedding it as markup.
            Dim results() As Object = Me.Invoke("fensavo_save_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml})
            ' The reply is a DataSet rather than a success flag; what it contains is defined by
            ' the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_report_settings_data_16_1_95(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same eighteen values in the same order, followed by the client-only callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_save_report_settings_data_16_1_95", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_report_settings_data_16_1_95(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is cast to DataSet exactly as in the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_report_settings_data_16_1_95Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean)
            ' Forwards all eighteen values with Nothing as userState to the overload that takes
            ' one.
            Me.fensavo_save_report_settings_data_16_1_95Async(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml, Nothing)
        End Sub
        
    End Class
    
End Namespace
