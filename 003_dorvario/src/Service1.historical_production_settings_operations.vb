' Client-side SOAP proxy calls that fetch historical tool and machine production settings,
' saved-point settings, planned-order monitor data, material, input-group settings and order
' documents from a remote web service. Most operations are exposed in three styles that all funnel
' into the base SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async overload through InvokeAsync. The
' event-based path keeps a lazily created callback delegate per operation in a field, and that
' callback turns the framework's InvokeCompletedEventArgs into an operation-specific Completed
' event. Every style sends its arguments as a positional object array whose order must match the
' method's parameter list, and reads the answer from element 0 of the returned array. Option
' Strict Off permits late binding and implicit narrowing conversions in this file, while Option
' Explicit On still requires every variable to be declared.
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
        ''' Completion callback that the base protocol runs when an event-based request finishes; it
        ''' forwards the outcome to the matching Completed event and does nothing else.
        ''' </summary>
        Private Sub Onfensavo_get_historical_production_settings_toolOperationCompleted(ByVal arg As Object)
            ' The compiler-generated backing field of the event stays Nothing while no handler is
            ' subscribed, so with no subscribers the result is dropped and no event arguments are
            ' allocated.
            If (Not (Me.fensavo_get_historical_production_settings_toolCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, and the base protocol passes
                ' InvokeCompletedEventArgs here, so the cast recovers the results, error, cancel
                ' flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should test Error and Cancelled before using the result, because
                ' InvokeAsync catches failures of the request and stores them in Error instead of
                ' throwing them on any caller's thread.
                RaiseEvent fensavo_get_historical_production_settings_toolCompleted(Me, New fensavo_get_historical_production_settings_toolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_production_settings_tool_machin"& _ 
            "e", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_production_settings_tool_machine(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer) As System.Data.DataSet
            ' Blocking call: Invoke serializes the array in order into a wrapped, literal SOAP
            ' body, posts it to Url and waits, so a SOAP fault surfaces as SoapException and a
            ' transport failure as WebException. The string must equal this method's own name,
            ' because Invoke finds the SOAP metadata by looking up the method of that name on this
            ' class. Element i binds to the i-th parameter, so index 5 carries
            ' tool_type_record_link as a boxed Integer; reordering the array without the signature
            ' would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_tool_machine", New Object() {company_id, company_key, tool_id, machine_id, timestamp, tool_type_record_link})
            ' Index 0 of the result array holds the return value; a nil response leaves Nothing,
            ' which CType passes through, while an object of another type would raise
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_production_settings_tool_machine(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once; callback, if given,
            ' runs when the request completes, and asyncState is handed back through the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_tool_machine", New Object() {company_id, company_key, tool_id, machine_id, timestamp, tool_type_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_production_settings_tool_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' error here rather than in the callback; it needs the IAsyncResult that the matching
            ' Begin method returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the result exactly as the blocking call does, taking the DataSet from the
            ' first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_tool_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer)
            ' Convenience overload that passes Nothing as userState, so completed events from
            ' overlapping calls of this operation carry no tag to tell them apart.
            Me.fensavo_get_historical_production_settings_tool_machineAsync(company_id, company_key, tool_id, machine_id, timestamp, tool_type_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_tool_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal machine_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' event-based calls reuse it instead of allocating a new delegate each time.
            If (Me.fensavo_get_historical_production_settings_tool_machineOperationCompleted Is Nothing) Then
                ' Points the framework at the private handler below, which translates the raw
                ' completion into this operation's Completed event.
                Me.fensavo_get_historical_production_settings_tool_machineOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_tool_machineOperationCompleted
            End If
            ' Queues the request and returns immediately; the completion is posted through the
            ' synchronization context captured at this call, so a caller on a UI thread receives
            ' its Completed event on that thread.
            Me.InvokeAsync("fensavo_get_historical_production_settings_tool_machine", New Object() {company_id, company_key, tool_id, machine_id, timestamp, tool_type_record_link}, Me.fensavo_get_historical_production_settings_tool_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other completion handlers: nothing happens unless the
        ''' Completed event has subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_historical_production_settings_tool_machineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_historical_production_settings_tool_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wrapping the raw Results array in the operation's own event-args type lets
                ' subscribers read a typed result; UserState is the object given to the long Async
                ' overload, or Nothing from the short one.
                RaiseEvent fensavo_get_historical_production_settings_tool_machineCompleted(Me, New fensavo_get_historical_production_settings_tool_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_production_settings_machine"& _ 
            "_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_production_settings_machine_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer) As System.Data.DataSet
            ' Five arguments here versus six in the tool-and-machine call: there is no tool_id, so
            ' machine_id moves to slot 2 and machine_type_record_link takes the last slot, index
            ' 4.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_machine_machine", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link})
            ' The DataSet is read from the first result element, as in the other DataSet
            ' operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_production_settings_machine_machine(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the pattern; each Begin should be paired with one call to the End
            ' method below, which is where the DataSet and any error are obtained.
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_machine_machine", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_production_settings_machine_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the response arrives if the caller has not already waited on the
            ' IAsyncResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_machine_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer)
            ' Forwards with a Nothing userState to the full overload.
            Me.fensavo_get_historical_production_settings_machine_machineAsync(company_id, company_key, machine_id, timestamp, machine_type_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_machine_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal userState As Object)
            ' Checked on every call, so only the first event-based request of this operation
            ' builds the delegate.
            If (Me.fensavo_get_historical_production_settings_machine_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_production_settings_machine_machineOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_machine_machineOperationCompleted
            End If
            ' The array must hold the same five values, in the same order, as the blocking
            ' overload sends, since all three styles target one service operation.
            Me.InvokeAsync("fensavo_get_historical_production_settings_machine_machine", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link}, Me.fensavo_get_historical_production_settings_machine_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_production_settings_machine_machineOperationCompleted(ByVal arg As Object)
            ' When no handler is attached the completion is simply dropped, so a caller that needs
            ' the result should subscribe to the Completed event before starting the request.
            If (Not (Me.fensavo_get_historical_production_settings_machine_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this proxy as sender, so one handler shared by several proxies can
                ' tell which one finished.
                RaiseEvent fensavo_get_historical_production_settings_machine_machineCompleted(Me, New fensavo_get_historical_production_settings_machine_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_production_settings_machin"& _ 
            "e_machine_for_specific_setting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_production_settings_machine_machine_for_specific_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal machine_machine_property_record_link As Integer) As String
            ' Sends both record links as Integers in slots 4 and 5 and, unlike the DataSet
            ' operations above, expects a single string value back.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_machine_machine_for_specific_setting", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link, machine_machine_property_record_link})
            ' CType from Object to String goes through the VB runtime conversion, so Nothing stays
            ' Nothing and a boxed primitive would be turned into its text rather than rejected.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_production_settings_machine_machine_for_specific_setting(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal machine_machine_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the string-returning request; asyncState travels with the
            ' IAsyncResult for the callback to read back.
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_machine_machine_for_specific_setting", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link, machine_machine_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_production_settings_machine_machine_for_specific_setting(ByVal asyncResult As System.IAsyncResult) As String
            ' Same EndInvoke contract as the other End methods: pass the IAsyncResult from the
            ' matching Begin call and expect failures to be thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the first result element to String in the same way as the blocking call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_machine_machine_for_specific_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal machine_machine_property_record_link As Integer)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_historical_production_settings_machine_machine_for_specific_settingAsync(company_id, company_key, machine_id, timestamp, machine_type_record_link, machine_machine_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_machine_machine_for_specific_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal timestamp As String, ByVal machine_type_record_link As Integer, ByVal machine_machine_property_record_link As Integer, ByVal userState As Object)
            ' First event-based call of this operation creates the cached completion delegate;
            ' later calls skip this branch.
            If (Me.fensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted
            End If
            ' Six positional values, matching the blocking overload; the Completed event later
            ' carries the string result inside its typed arguments.
            Me.InvokeAsync("fensavo_get_historical_production_settings_machine_machine_for_specific_setting", New Object() {company_id, company_key, machine_id, timestamp, machine_type_record_link, machine_machine_property_record_link}, Me.fensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing is subscribed to this operation's Completed event.
            If (Not (Me.fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw Results array, whose first element is the
                ' string the service returned.
                RaiseEvent fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompleted(Me, New fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_production_settings_tool_f"& _ 
            "or_specific_setting", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_production_settings_tool_for_specific_setting(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal tool_property_record_link As Integer) As String
            ' Tool counterpart of the specific-setting query: tool_id replaces machine_id in slot
            ' 2, and tool_property_record_link fills the last slot, index 5; the answer is again a
            ' single string.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_production_settings_tool_for_specific_setting", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link, tool_property_record_link})
            ' The VB string conversion keeps a nil result as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_production_settings_tool_for_specific_setting(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal tool_property_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the tool specific-setting request asynchronously; the string result is only
            ' available through the End method below.
            Return Me.BeginInvoke("fensavo_get_historical_production_settings_tool_for_specific_setting", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link, tool_property_record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_production_settings_tool_for_specific_setting(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion if needed and rethrows any error raised by the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_tool_for_specific_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal tool_property_record_link As Integer)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_historical_production_settings_tool_for_specific_settingAsync(company_id, company_key, tool_id, timestamp, tool_type_record_link, tool_property_record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_production_settings_tool_for_specific_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal timestamp As String, ByVal tool_type_record_link As Integer, ByVal tool_property_record_link As Integer, ByVal userState As Object)
            ' The completion delegate is built once and reused for every later event-based call of
            ' this operation.
            If (Me.fensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted = AddressOf Me.Onfensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted
            End If
            ' Argument order matches the blocking overload exactly, so any change to the parameter
            ' list has to be made in all three styles together.
            Me.InvokeAsync("fensavo_get_historical_production_settings_tool_for_specific_setting", New Object() {company_id, company_key, tool_id, timestamp, tool_type_record_link, tool_property_record_link}, Me.fensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completed result is discarded silently.
            If (Not (Me.fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the framework's completion data into this operation's own event-args
                ' type before raising the event.
                RaiseEvent fensavo_get_historical_production_settings_tool_for_specific_settingCompleted(Me, New fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_settings_for_saved_point", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_production_settings_for_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Smallest signature in this group: record_no alone picks the saved point, sent as a
            ' boxed Integer in slot 2 after the two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_production_settings_for_saved_point", New Object() {company_id, company_key, record_no})
            ' A nil response yields Nothing, so callers should check for Nothing before reading
            ' tables from the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_production_settings_for_saved_point(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns a DataSet through the End call, so the callback must call
            ' Endfensavo_get_production_settings_for_saved_point to obtain it.
            Return Me.BeginInvoke("fensavo_get_production_settings_for_saved_point", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_production_settings_for_saved_point(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the request that the Begin method above started, waiting if it is still
            ' running and rethrowing any fault here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Takes the DataSet from the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_production_settings_for_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_production_settings_for_saved_pointAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_production_settings_for_saved_pointAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Lazy creation of the completion delegate, done only on the first event-based call of
            ' this operation.
            If (Me.fensavo_get_production_settings_for_saved_pointOperationCompleted Is Nothing) Then
                Me.fensavo_get_production_settings_for_saved_pointOperationCompleted = AddressOf Me.Onfensavo_get_production_settings_for_saved_pointOperationCompleted
            End If
            ' Three positional values, in the same order as the blocking overload.
            Me.InvokeAsync("fensavo_get_production_settings_for_saved_point", New Object() {company_id, company_key, record_no}, Me.fensavo_get_production_settings_for_saved_pointOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_production_settings_for_saved_pointOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion produces no event and its result is lost.
            If (Not (Me.fensavo_get_production_settings_for_saved_pointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a caller that started several saved-point requests match each
                ' completion to its own record_no.
                RaiseEvent fensavo_get_production_settings_for_saved_pointCompleted(Me, New fensavo_get_production_settings_for_saved_pointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_monitor_machine_id", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_monitor_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Queries by machine_id only, beside the two company values that each operation here
            ' sends first.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_monitor_machine_id", New Object() {company_id, company_key, machine_id})
            ' Returns the first result element as a DataSet, or Nothing if the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_planned_orders_monitor_machine_id(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the machine query; the result is read later through the End
            ' method.
            Return Me.BeginInvoke("fensavo_get_planned_orders_monitor_machine_id", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_planned_orders_monitor_machine_id(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows request errors here, so the End call should sit inside the caller's error
            ' handling.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_monitor_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_planned_orders_monitor_machine_idAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_planned_orders_monitor_machine_idAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            ' The completion delegate is created on first use and cached for later calls.
            If (Me.fensavo_get_planned_orders_monitor_machine_idOperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_monitor_machine_idOperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_monitor_machine_idOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through this operation's Completed event.
            Me.InvokeAsync("fensavo_get_planned_orders_monitor_machine_id", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_planned_orders_monitor_machine_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_planned_orders_monitor_machine_idOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler has been attached.
            If (Not (Me.fensavo_get_planned_orders_monitor_machine_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_monitor_machine_idCompleted(Me, New fensavo_get_planned_orders_monitor_machine_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_material_for_planned_orders_monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_material_for_planned_orders_monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Needs only the two company values, so the argument array has just two elements.
            Dim results() As Object = Me.Invoke("fensavo_get_material_for_planned_orders_monitor", New Object() {company_id, company_key})
            ' The DataSet comes from the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_material_for_planned_orders_monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the two-argument request without blocking.
            Return Me.BeginInvoke("fensavo_get_material_for_planned_orders_monitor", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_material_for_planned_orders_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any fault from the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_material_for_planned_orders_monitorAsync(ByVal company_id As String, ByVal company_key As String)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_material_for_planned_orders_monitorAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_material_for_planned_orders_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Builds the completion delegate only once per proxy instance.
            If (Me.fensavo_get_material_for_planned_orders_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_material_for_planned_orders_monitorOperationCompleted = AddressOf Me.Onfensavo_get_material_for_planned_orders_monitorOperationCompleted
            End If
            ' The two company values are sent in the same order as in the blocking overload.
            Me.InvokeAsync("fensavo_get_material_for_planned_orders_monitor", New Object() {company_id, company_key}, Me.fensavo_get_material_for_planned_orders_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_material_for_planned_orders_monitorOperationCompleted(ByVal arg As Object)
            ' Drops the result when nobody listens to the Completed event.
            If (Not (Me.fensavo_get_material_for_planned_orders_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_material_for_planned_orders_monitorCompleted(Me, New fensavo_get_material_for_planned_orders_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_historical_input_group_settings_with_v"& _ 
            "alue", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_historical_input_group_settings_with_value(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal timestamp As String) As System.Data.DataSet
            ' Largest argument list in this file: eight values whose types alternate, with
            ' Integers at slots 2 and 6 and strings elsewhere, so the array order must track the
            ' signature exactly. timestamp is sent as a plain string, and the proxy does not check
            ' its format before sending.
            Dim results() As Object = Me.Invoke("fensavo_get_historical_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no, timestamp})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_historical_input_group_settings_with_value(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal timestamp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order, plus callback and asyncState for the Begin/End
            ' pattern.
            Return Me.BeginInvoke("fensavo_get_historical_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no, timestamp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_historical_input_group_settings_with_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the eight-argument request and surfaces any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_input_group_settings_with_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal timestamp As String)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_historical_input_group_settings_with_valueAsync(company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no, timestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_historical_input_group_settings_with_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal input_group_record_link As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal tool_id As String, ByVal part_type_record_no As Integer, ByVal timestamp As String, ByVal userState As Object)
            ' The completion delegate is created once and then reused.
            If (Me.fensavo_get_historical_input_group_settings_with_valueOperationCompleted Is Nothing) Then
                Me.fensavo_get_historical_input_group_settings_with_valueOperationCompleted = AddressOf Me.Onfensavo_get_historical_input_group_settings_with_valueOperationCompleted
            End If
            ' The array here must stay in step with the blocking and Begin overloads, since all
            ' three send to one service operation.
            Me.InvokeAsync("fensavo_get_historical_input_group_settings_with_value", New Object() {company_id, company_key, input_group_record_link, machine_id, part_no, tool_id, part_type_record_no, timestamp}, Me.fensavo_get_historical_input_group_settings_with_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_historical_input_group_settings_with_valueOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is subscribed.
            If (Not (Me.fensavo_get_historical_input_group_settings_with_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_historical_input_group_settings_with_valueCompleted(Me, New fensavo_get_historical_input_group_settings_with_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_order_document_for_planned_orders_fr"& _ 
            "om_monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_document_for_planned_orders_from_monitor(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company values and returns the DataSet from the response.
            Dim results() As Object = Me.Invoke("fensavo_get_order_document_for_planned_orders_from_monitor", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_order_document_for_planned_orders_from_monitor(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with the End method below to obtain the DataSet.
            Return Me.BeginInvoke("fensavo_get_order_document_for_planned_orders_from_monitor", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_order_document_for_planned_orders_from_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits if needed and rethrows any fault from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_order_document_for_planned_orders_from_monitorAsync(ByVal company_id As String, ByVal company_key As String)
            ' Short overload; passes Nothing as userState.
            Me.fensavo_get_order_document_for_planned_orders_from_monitorAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_order_document_for_planned_orders_from_monitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate on the first event-based call only.
            If (Me.fensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted = AddressOf Me.Onfensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted
            End If
            ' Returns immediately; errors are reported later through the Completed event's Error
            ' property rather than thrown here.
            Me.InvokeAsync("fensavo_get_order_document_for_planned_orders_from_monitor", New Object() {company_id, company_key}, Me.fensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is ignored.
            If (Not (Me.fensavo_get_order_document_for_planned_orders_from_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_document_for_planned_orders_from_monitorCompleted(Me, New fensavo_get_order_document_for_planned_orders_from_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_order_documents", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_order_documents(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocking call that sends just the two company values and waits for the response.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_order_documents", New Object() {company_id, company_key})
            ' Returns the first result element as a DataSet, or Nothing if the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
