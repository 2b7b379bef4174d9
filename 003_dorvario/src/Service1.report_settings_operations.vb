' Client-side SOAP proxy methods that call remote report and settings operations and return each
' answer as a DataSet. Each operation comes in three shapes, all built on the inherited
' SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based call through InvokeAsync that ends in a private handler raising a
' completed event. All shapes of one operation pass the same operation name string and the same
' ordered argument array. That name must match the blocking method that carries the SOAP
' attribute, because the base class reads the wire settings from that method. Each event-based
' call stores its completion delegate in a field on first use and reuses it afterwards.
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
        ''' The action string is sent with the request, and the two namespaces qualify the request
        ''' and response wrapper elements. Literal use with Wrapped style puts the four arguments as
        ''' child elements inside one element named after the operation, and each child element
        ''' takes its name from the matching parameter. The action is split over two source lines by
        ''' string concatenation, so its value is the joined text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_function_settings_by_system_funct"& _ 
            "ion_and_username", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_function_settings_by_system_function_and_username(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String) As System.Data.DataSet
            ' Invoke looks this method up by the name string to read the attribute above. It then
            ' serializes the array into the request body in the order given and blocks until the
            ' reply arrives. Array positions map to parameters by position: swapping username and
            ' system_function here would send each value under the other's element name. A SOAP
            ' fault or a transport error comes back as an exception thrown from Invoke, not as a
            ' return value.
            Dim results() As Object = Me.Invoke("fensavo_get_function_settings_by_system_function_and_username", New Object() {company_id, company_key, username, system_function})
            ' Element 0 of the reply array holds the deserialized return value, and the cast gives
            ' it its DataSet type. If the reply carries no DataSet, CType yields Nothing and the
            ' caller receives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult at once. callback
        ''' is invoked when the exchange ends, and asyncState travels on the IAsyncResult so the
        ''' callback can read it back.
        ''' </summary>
        Public Function Beginfensavo_get_function_settings_by_system_function_and_username(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same operation name, so BeginInvoke picks up the attribute of the blocking
            ' method. The argument array must be built in exactly the same order as in the
            ' blocking method.
            Return Me.BeginInvoke("fensavo_get_function_settings_by_system_function_and_username", New Object() {company_id, company_key, username, system_function}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. It waits if the reply
        ''' has not arrived yet, and any error from the exchange is thrown here rather than from the
        ''' Begin call.
        ''' </summary>
        Public Function Endfensavo_get_function_settings_by_system_function_and_username(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking call, element 0 is the return value, and Nothing in the reply
            ' becomes a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so completed-event handlers receive Nothing in UserState
        ''' and cannot use it to tell several outstanding calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_function_settings_by_system_function_and_usernameAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String)
            Me.fensavo_get_function_settings_by_system_function_and_usernameAsync(company_id, company_key, username, system_function, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: it returns at once, and the DataSet arrives through the completed
        ''' event together with the userState passed here.
        ''' </summary>
        Public Overloads Sub fensavo_get_function_settings_by_system_function_and_usernameAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal system_function As String, ByVal userState As Object)
            ' The completion delegate is created only on the first call on this proxy instance and
            ' kept in the field. Every later call reuses that same delegate instead of allocating
            ' a new one.
            If (Me.fensavo_get_function_settings_by_system_function_and_usernameOperationCompleted Is Nothing) Then
                Me.fensavo_get_function_settings_by_system_function_and_usernameOperationCompleted = AddressOf Me.Onfensavo_get_function_settings_by_system_function_and_usernameOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the exchange finishes, whether it succeeds,
            ' fails or is cancelled, the base class calls the stored delegate with an
            ' InvokeCompletedEventArgs. That call is posted through the synchronization context
            ' captured here, so in a UI application the handler runs on the UI thread.
            Me.InvokeAsync("fensavo_get_function_settings_by_system_function_and_username", New Object() {company_id, company_key, username, system_function}, Me.fensavo_get_function_settings_by_system_function_and_usernameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data typed as Object, as the SendOrPostCallback delegate
        ''' signature requires, and turns it into this operation's own event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_function_settings_by_system_function_and_usernameOperationCompleted(ByVal arg As Object)
            ' The parenthesised name is the event's backing delegate. Because Not applies to the
            ' whole Is test, the event is raised only when at least one handler is attached, and
            ' otherwise the result is dropped.
            If (Not (Me.fensavo_get_function_settings_by_system_function_and_usernameCompletedEvent) Is Nothing) Then
                ' The object handed to this callback by InvokeAsync is an
                ' InvokeCompletedEventArgs, so the cast matches what the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. When the call
                ' failed, Error holds the exception, so handlers need to check it before reading
                ' the result.
                RaiseEvent fensavo_get_function_settings_by_system_function_and_usernameCompleted(Me, New fensavo_get_function_settings_by_system_function_and_usernameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire layout as the function settings call, with two differences: the third element
        ''' is named user_name rather than username, and the fourth is report_name. Because Wrapped
        ''' style takes element names from the parameters, renaming a parameter changes what is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal report_name As String) As System.Data.DataSet
            ' Array order is company_id, company_key, user_name, report_name, matching the
            ' parameter list position by position.
            Dim results() As Object = Me.Invoke("fensavo_get_report_settings", New Object() {company_id, company_key, user_name, report_name})
            ' A reply without a DataSet becomes Nothing here rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the report settings request. The IAsyncResult it returns must
        ''' later be passed to the matching End method to obtain the DataSet or the error.
        ''' </summary>
        Public Function Beginfensavo_get_report_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal report_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string and the argument order must stay identical to the blocking method,
            ' or the base class would look up the wrong attribute or misplace the values.
            Return Me.BeginInvoke("fensavo_get_report_settings", New Object() {company_id, company_key, user_name, report_name}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_report_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed and rethrows any exception raised during the
            ' exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal report_name As String)
            ' Forwards with Nothing as user state to the overload below, which does the actual
            ' work.
            Me.fensavo_get_report_settingsAsync(company_id, company_key, user_name, report_name, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_report_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal report_name As String, ByVal userState As Object)
            ' Lazily creates the completion delegate once per proxy instance; later calls skip
            ' this assignment.
            If (Me.fensavo_get_report_settingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_settingsOperationCompleted = AddressOf Me.Onfensavo_get_report_settingsOperationCompleted
            End If
            ' Starts the exchange and returns at once. The stored delegate later receives the
            ' outcome along with userState.
            Me.InvokeAsync("fensavo_get_report_settings", New Object() {company_id, company_key, user_name, report_name}, Me.fensavo_get_report_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_report_settingsOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached. The backing delegate is tested
            ' rather than the event itself.
            If (Not (Me.fensavo_get_report_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancellation flag and user state unchanged into the
                ' operation-specific event arguments.
                RaiseEvent fensavo_get_report_settingsCompleted(Me, New fensavo_get_report_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and company_key, so the request wrapper holds just two child
        ''' elements, and no user or report name is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scheduled_reports", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scheduled_reports(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array keeps the same order as the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_scheduled_reports", New Object() {company_id, company_key})
            ' Element 0 is the returned DataSet, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scheduled_reports(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the scheduled reports request. callback and asyncState are not part of
            ' the request body; they are only used to report completion.
            Return Me.BeginInvoke("fensavo_get_scheduled_reports", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scheduled_reports(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be given the IAsyncResult from the matching Begin call, and rethrows any
            ' failure of the exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scheduled_reportsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Passes Nothing as user state, so handlers see no user state for this call.
            Me.fensavo_get_scheduled_reportsAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_scheduled_reportsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate field is filled only on first use and reused afterwards.
            If (Me.fensavo_get_scheduled_reportsOperationCompleted Is Nothing) Then
                Me.fensavo_get_scheduled_reportsOperationCompleted = AddressOf Me.Onfensavo_get_scheduled_reportsOperationCompleted
            End If
            ' Returns at once. Completion comes back through the stored delegate and then the
            ' private handler below.
            Me.InvokeAsync("fensavo_get_scheduled_reports", New Object() {company_id, company_key}, Me.fensavo_get_scheduled_reportsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_scheduled_reportsOperationCompleted(ByVal arg As Object)
            ' No event is raised, and the outcome is discarded, if no handler is attached.
            If (Not (Me.fensavo_get_scheduled_reportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, if any, travels in the event arguments rather than being thrown.
                RaiseEvent fensavo_get_scheduled_reportsCompleted(Me, New fensavo_get_scheduled_reportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string elements are sent. setting_name comes before report_name in both the
        ''' parameter list and the array, and moving either one would pair values with the wrong
        ''' element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_settings_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String) As System.Data.DataSet
            ' Array order: company_id, company_key, user_name, setting_name, report_name.
            Dim results() As Object = Me.Invoke("fensavo_get_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_report_settings_data(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must mirror the blocking method's order exactly, since the base
            ' class maps values to parameters by position.
            Return Me.BeginInvoke("fensavo_get_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_report_settings_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the reply arrives if it has not yet, and rethrows any exchange error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String)
            ' Convenience overload that supplies Nothing as user state.
            Me.fensavo_get_report_settings_dataAsync(company_id, company_key, user_name, setting_name, report_name, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_report_settings_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for every later call on this
            ' instance.
            If (Me.fensavo_get_report_settings_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_settings_dataOperationCompleted = AddressOf Me.Onfensavo_get_report_settings_dataOperationCompleted
            End If
            ' Starts the five-argument request asynchronously. The result reaches the private
            ' handler below through the stored delegate.
            Me.InvokeAsync("fensavo_get_report_settings_data", New Object() {company_id, company_key, user_name, setting_name, report_name}, Me.fensavo_get_report_settings_dataOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_report_settings_dataOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_get_report_settings_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base class's completion fields unchanged into the operation-specific
                ' event arguments.
                RaiseEvent fensavo_get_report_settings_dataCompleted(Me, New fensavo_get_report_settings_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is built by concatenating an empty string to the first line, which
        ''' leaves its value unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_settings_data_by_record_no"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_settings_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is an Integer. It is boxed into the Object array and serialized as an
            ' xs:int element, so any Int32 value is sent; there is no range check on the client.
            Dim results() As Object = Me.Invoke("fensavo_get_report_settings_data_by_record_no", New Object() {company_id, company_key, record_no})
            ' Element 0 of the reply is the DataSet for that record number, or Nothing if the
            ' reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_report_settings_data_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer is boxed here just as in the blocking call, and the order company_id,
            ' company_key, record_no must stay the same.
            Return Me.BeginInvoke("fensavo_get_report_settings_data_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_report_settings_data_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the Begin call and rethrows any exception from the exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_report_settings_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards to the overload below with Nothing as user state.
            Me.fensavo_get_report_settings_data_by_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_report_settings_data_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and reused
            ' after that.
            If (Me.fensavo_get_report_settings_data_by_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_settings_data_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_report_settings_data_by_record_noOperationCompleted
            End If
            ' Starts the request and returns immediately. The outcome comes back through the
            ' stored delegate with userState attached.
            Me.InvokeAsync("fensavo_get_report_settings_data_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_report_settings_data_by_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_report_settings_data_by_record_noOperationCompleted(ByVal arg As Object)
            ' The event fires only when at least one handler is attached.
            If (Not (Me.fensavo_get_report_settings_data_by_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the results, error, cancellation flag and user state exactly as
                ' the base class reported them.
                RaiseEvent fensavo_get_report_settings_data_by_record_noCompleted(Me, New fensavo_get_report_settings_data_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Thirteen string parameters: company_id and company_key, four from/to pairs for
        ''' department, category, zone and machine id, then start_date, stop_date and username. The
        ''' dates travel as plain strings, so their format is whatever the caller supplies; nothing
        ''' parses or checks them before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_follow_up_setup_per_week_2_6_I"& _ 
            "", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_follow_up_setup_per_week_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' Each from value directly precedes its to value in the array. Swapping a pair here
            ' would send each bound under the other's element name without any error on the
            ' client.
            Dim results() As Object = Me.Invoke("fensavo_report_follow_up_setup_per_week_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
            ' The report comes back as element 0, typed as a DataSet, or Nothing if the reply
            ' carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_follow_up_setup_per_week_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The thirteen values must appear in the same order as in the blocking method,
            ' followed only by callback and asyncState.
            Return Me.BeginInvoke("fensavo_report_follow_up_setup_per_week_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_follow_up_setup_per_week_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the reply if needed, and throws here any error the exchange produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_follow_up_setup_per_week_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            ' Supplies Nothing as user state and delegates to the full overload.
            Me.fensavo_report_follow_up_setup_per_week_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_follow_up_setup_per_week_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is assigned once per proxy instance and then reused.
            If (Me.fensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted
            End If
            ' Sends the thirteen-element request asynchronously. The outcome reaches the handler
            ' below through the stored delegate.
            Me.InvokeAsync("fensavo_report_follow_up_setup_per_week_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted(ByVal arg As Object)
            ' Without attached handlers, the completed result is discarded and no event is raised.
            If (Not (Me.fensavo_report_follow_up_setup_per_week_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class's completion data into this operation's event arguments
                ' without changing it.
                RaiseEvent fensavo_report_follow_up_setup_per_week_2_6_ICompleted(Me, New fensavo_report_follow_up_setup_per_week_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven strings are sent. This operation names its department range from_department and
        ''' to_department, so those names, not department_from and department_to, become the element
        ''' names on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_average_time(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' Array order: credentials pair, department range, start_date, stop_date, then
            ' username.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_setup_average_time(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must keep the same seven-value order as the blocking call.
            Return Me.BeginInvoke("fensavo_report_setup_average_time", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_setup_average_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the asynchronous call, rethrowing any exchange error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_setup_average_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            ' Passes Nothing as user state to the overload below.
            Me.fensavo_report_setup_average_timeAsync(company_id, company_key, from_department, to_department, start_date, stop_date, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_setup_average_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' Creates the completion delegate only when the field is still empty.
            If (Me.fensavo_report_setup_average_timeOperationCompleted Is Nothing) Then
                Me.fensavo_report_setup_average_timeOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_timeOperationCompleted
            End If
            ' Returns at once; completion is posted back through the stored delegate.
            Me.InvokeAsync("fensavo_report_setup_average_time", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username}, Me.fensavo_report_setup_average_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_setup_average_timeOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.fensavo_report_setup_average_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check the error carried in these arguments before reading the
                ' result.
                RaiseEvent fensavo_report_setup_average_timeCompleted(Me, New fensavo_report_setup_average_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter names and order as the average time operation above. The two differ only
        ''' in operation name and action string, so their request bodies have the same layout under
        ''' different wrapper element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_2_6_E", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_average_time_2_6_E(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' The operation name string is what makes this request differ from the previous one,
            ' so it must match both this method's name and the intended remote operation.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_2_6_E", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_setup_average_time_2_6_E(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_report_setup_average_time_2_6_E", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_setup_average_time_2_6_E(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure from the exchange and otherwise returns element 0 as the
            ' DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_setup_average_time_2_6_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            ' Forwards with Nothing as user state.
            Me.fensavo_report_setup_average_time_2_6_EAsync(company_id, company_key, from_department, to_department, start_date, stop_date, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_setup_average_time_2_6_EAsync(ByVal company_id As String, ByVal company_key As String, ByVal from_department As String, ByVal to_department As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created once per instance and reused for later calls.
            If (Me.fensavo_report_setup_average_time_2_6_EOperationCompleted Is Nothing) Then
                Me.fensavo_report_setup_average_time_2_6_EOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_2_6_EOperationCompleted
            End If
            ' Starts the exchange. The result is delivered later through the stored delegate.
            Me.InvokeAsync("fensavo_report_setup_average_time_2_6_E", New Object() {company_id, company_key, from_department, to_department, start_date, stop_date, username}, Me.fensavo_report_setup_average_time_2_6_EOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_setup_average_time_2_6_EOperationCompleted(ByVal arg As Object)
            ' No handlers attached means no event and no result delivered.
            If (Not (Me.fensavo_report_setup_average_time_2_6_ECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the base class's completion fields unchanged.
                RaiseEvent fensavo_report_setup_average_time_2_6_ECompleted(Me, New fensavo_report_setup_average_time_2_6_ECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same thirteen parameters, in the same order and with the same names, as the
        ''' follow-up operation above, but is sent under its own operation name and action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_2_6_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_average_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' Pairs stay adjacent in the array (from then to), followed by start_date, stop_date
            ' and username.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_setup_average_time_2_6_I(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form carries the identical thirteen-value array, with callback and
            ' asyncState added only as separate arguments.
            Return Me.BeginInvoke("fensavo_report_setup_average_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_setup_average_time_2_6_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the Begin call and rethrows any error from the exchange.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_setup_average_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            ' Convenience overload that passes Nothing as user state.
            Me.fensavo_report_setup_average_time_2_6_IAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_report_setup_average_time_2_6_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call.
            If (Me.fensavo_report_setup_average_time_2_6_IOperationCompleted Is Nothing) Then
                Me.fensavo_report_setup_average_time_2_6_IOperationCompleted = AddressOf Me.Onfensavo_report_setup_average_time_2_6_IOperationCompleted
            End If
            ' Returns immediately. The stored delegate receives the outcome when the exchange
            ' ends.
            Me.InvokeAsync("fensavo_report_setup_average_time_2_6_I", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, start_date, stop_date, username}, Me.fensavo_report_setup_average_time_2_6_IOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_setup_average_time_2_6_IOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.fensavo_report_setup_average_time_2_6_ICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state unchanged.
                RaiseEvent fensavo_report_setup_average_time_2_6_ICompleted(Me, New fensavo_report_setup_average_time_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fifteen parameters: the four from/to string pairs, then shift_from and shift_to as
        ''' Integers, then start_date, stop_date and username. The two Integers are serialized as
        ''' xs:int elements between machine_id_to and start_date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_setup_average_time_3_0_K", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_average_time_3_0_K(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String) As System.Data.DataSet
            ' The Integers are boxed into the Object array at positions 10 and 11 (zero-based),
            ' and their place in the array must match their place in the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_average_time_3_0_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username})
            ' Element 0 of the reply is the DataSet, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_report_setup_average_time_3_0_K(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same fifteen values in the same order, including the two boxed
            ' Integers.
            Return Me.BeginInvoke("fensavo_report_setup_average_time_3_0_K", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_report_setup_average_time_3_0_K(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks if the reply is still pending, and rethrows any exchange error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_report_setup_average_time_3_0_KAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_id_from As String, ByVal machine_id_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal username As String)
            ' Forwards all fifteen values to the overload that also takes userState, passing
            ' Nothing, so completed-event handlers see no user state for this call.
            Me.fensavo_report_setup_average_time_3_0_KAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_id_from, machine_id_to, shift_from, shift_to, start_date, stop_date, username, Nothing)
        End Sub
        
    End Class
    
End Namespace
