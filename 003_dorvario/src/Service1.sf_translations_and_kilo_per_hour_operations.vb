' Wraps a set of remote SOAP operations as typed Visual Basic calls, each sent with a company id
' and key: part and machine lookups, a kilo-per-hour production report, two updates of uncoded
' stops, and reading and writing of translations and activity history. Each operation has a
' blocking function built on Invoke and a Begin/End pair built on BeginInvoke and EndInvoke. For
' most operations there is also a pair of Async overloads: they cache a callback delegate on first
' use and start InvokeAsync, and a private handler turns the raw InvokeCompletedEventArgs into a
' typed completed event. State shared across calls lives in those cached delegate fields and in
' the event backing fields of the partial class. Each operation name string handed to the base
' class must match the Visual Basic method carrying the SOAP attribute, and each End call needs
' the IAsyncResult from its own Begin call.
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
        ''' This is the completion handler for the async form of
        ''' fensavo_save_generic_file_to_db_16_1_108. Like the other handlers, it raises its event
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_save_generic_file_to_db_16_1_108OperationCompleted(ByVal arg As Object)
            ' The test reads the event's hidden backing field, which Visual Basic names by adding
            ' Event to the event name, so the cast and the typed args object are only built when a
            ' subscriber exists.
            If (Not (Me.fensavo_save_generic_file_to_db_16_1_108CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for any call started through the matching Async method; Results is the same
                ' object array the blocking Invoke would return.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This runs through the SynchronizationContext captured when InvokeAsync was
                ' called, so a caller that started the request on a UI thread receives the event
                ' back on that thread.
                RaiseEvent fensavo_save_generic_file_to_db_16_1_108Completed(Me, New fensavo_save_generic_file_to_db_16_1_108CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and Wrapped style the request body is one element named after the
        ''' operation in the request namespace, holding one child element per parameter named after
        ''' the Visual Basic parameter, so renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_from_part_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_from_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As System.Data.DataSet
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' equal the function name, and the array order must match the parameter order. The
            ' call blocks until the response arrives; a SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_part_from_part_no", New Object() {company_id, company_key, part_no})
            ' The first element of the result array is the return value; if it is Nothing, CType
            ' passes Nothing through for a DataSet, so callers should test the result before
            ' reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is started; asyncState is handed back unchanged as the
        ''' AsyncState of the returned IAsyncResult and of the one passed to callback.
        ''' </summary>
        Public Function Beginfensavo_get_part_from_part_no(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_from_part_no", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must come from Beginfensavo_get_part_from_part_no on this same instance.
        ''' EndInvoke blocks until the request is done and rethrows any failure from it.
        ''' </summary>
        Public Function Endfensavo_get_part_from_part_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the blocking form, so the two paths return identical results for
            ' the same response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the completed event carries no state to tell this
        ''' call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_from_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_part_from_part_noAsync(company_id, company_key, part_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_from_part_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The delegate is created on the first async call on this instance and reused
            ' afterwards, so later calls do not allocate a new one.
            If (Me.fensavo_get_part_from_part_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_from_part_noOperationCompleted = AddressOf Me.Onfensavo_get_part_from_part_noOperationCompleted
            End If
            ' Returns at once; userState is returned in the completed event args and is the key
            ' that CancelAsync uses to cancel this particular call.
            Me.InvokeAsync("fensavo_get_part_from_part_no", New Object() {company_id, company_key, part_no}, Me.fensavo_get_part_from_part_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the part lookup; it follows the same pattern as the handler
        ''' above, with a DataSet result in the typed args.
        ''' </summary>
        Private Sub Onfensavo_get_part_from_part_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_from_part_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw results array; Error and Cancelled are passed
                ' through so a subscriber can check them before reading the result.
                RaiseEvent fensavo_get_part_from_part_noCompleted(Me, New fensavo_get_part_from_part_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same action and namespace layout as the part lookup, but this operation returns a single
        ''' Integer instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_friend_in_setup", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_friend_in_setup(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Integer
            ' The machine id goes out as the third element, matching strMachine_id in the
            ' parameter list, and its wire element is named strMachine_id.
            Dim results() As Object = Me.Invoke("fensavo_check_friend_in_setup", New Object() {company_id, company_key, strMachine_id})
            ' CType unboxes the returned Integer; under Visual Basic conversion rules an element
            ' of Nothing would become 0 rather than raise an error.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the check without blocking; the Integer is only available through
        ''' Endfensavo_check_friend_in_setup.
        ''' </summary>
        Public Function Beginfensavo_check_friend_in_setup(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_friend_in_setup", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the request has not finished yet, then converts the first result element as
        ''' the blocking form does.
        ''' </summary>
        Public Function Endfensavo_check_friend_in_setup(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Delegates to the four-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_check_friend_in_setupAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_check_friend_in_setupAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_check_friend_in_setupAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Caches the handler delegate per instance so repeated checks share one delegate.
            If (Me.fensavo_check_friend_in_setupOperationCompleted Is Nothing) Then
                Me.fensavo_check_friend_in_setupOperationCompleted = AddressOf Me.Onfensavo_check_friend_in_setupOperationCompleted
            End If
            ' The three arguments keep the same order as in the blocking call, which the
            ' serializer depends on.
            Me.InvokeAsync("fensavo_check_friend_in_setup", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_check_friend_in_setupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completed event for the setup check only when someone has subscribed.
        ''' </summary>
        Private Sub Onfensavo_check_friend_in_setupOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_friend_in_setupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_friend_in_setupCompleted(Me, New fensavo_check_friend_in_setupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for one machine; the request shape matches the setup check, with the
        ''' same three parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF138_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF138_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Blocks until the server answers and hands back the first element of the response as
            ' the DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_SF138_data", New Object() {company_id, company_key, strMachine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The callback and asyncState follow the three request parameters and are not sent to the
        ''' server.
        ''' </summary>
        Public Function Beginfensavo_get_SF138_data(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF138_data", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the first result element to a DataSet; a failed request raises its error here
        ''' rather than in the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_SF138_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_SF138_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_get_SF138_dataAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily stores the handler delegate, then starts the request with the caller's userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF138_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_SF138_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF138_dataOperationCompleted = AddressOf Me.Onfensavo_get_SF138_dataOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_SF138_data", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_SF138_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data in the typed args for the SF138 data event.
        ''' </summary>
        Private Sub Onfensavo_get_SF138_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF138_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF138_dataCompleted(Me, New fensavo_get_SF138_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company id and key, so the request body carries two child elements and no
        ''' machine id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_parent_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_parent_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The two-element array must keep company_id before company_key to line up with the
            ' parameter list.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_parent_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same two request values as the blocking call, followed by callback and state.
        ''' </summary>
        Public Function Beginfensavo_get_machine_parent_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_machine_parent_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the completed request; Nothing if the response carried no
        ''' value.
        ''' </summary>
        Public Function Endfensavo_get_machine_parent_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_parent_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_parent_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' With only two request parameters, userState is the third argument here rather than the
        ''' fourth.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_parent_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_parent_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_parent_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_parent_listOperationCompleted
            End If
            ' Starts the request and returns; completion arrives through the cached handler.
            Me.InvokeAsync("fensavo_get_machine_parent_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_parent_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the parent list when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_get_machine_parent_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_parent_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_parent_listCompleted(Me, New fensavo_get_machine_parent_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends nine strings: the machine id, a start and stop time, and four stop reasons to
        ''' exclude. The times go as plain strings, so their format is whatever the server parses,
        ''' not a DateTime the serializer formats.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_report_kilo_per_hour", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_production_report_kilo_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal exclude_stopreason1 As String, ByVal exclude_stopreason2 As String, ByVal exclude_stopreason3 As String, ByVal exclude_stopreason4 As String) As System.Data.DataSet
            ' Position matters: start_time is index 3 and stop_time index 4, and the four exclude
            ' values fill indexes 5 through 8 in order. Swapping two arguments of the same String
            ' type would compile but send the wrong values.
            Dim results() As Object = Me.Invoke("fensavo_get_production_report_kilo_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time, exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4})
            ' The report comes back as the first result element and is cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The nine request values keep the same order as the blocking call; callback and
        ''' asyncState come last and stay on the client.
        ''' </summary>
        Public Function Beginfensavo_get_production_report_kilo_per_hour(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal exclude_stopreason1 As String, ByVal exclude_stopreason2 As String, ByVal exclude_stopreason3 As String, ByVal exclude_stopreason4 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_production_report_kilo_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time, exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_get_production_report_kilo_per_hour on
        ''' this instance.
        ''' </summary>
        Public Function Endfensavo_get_production_report_kilo_per_hour(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_production_report_kilo_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal exclude_stopreason1 As String, ByVal exclude_stopreason2 As String, ByVal exclude_stopreason3 As String, ByVal exclude_stopreason4 As String)
            ' Fills userState with Nothing and forwards all nine request values unchanged.
            Me.fensavo_get_production_report_kilo_per_hourAsync(company_id, company_key, machine_id, start_time, stop_time, exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_production_report_kilo_per_hourAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal stop_time As String, ByVal exclude_stopreason1 As String, ByVal exclude_stopreason2 As String, ByVal exclude_stopreason3 As String, ByVal exclude_stopreason4 As String, ByVal userState As Object)
            ' The delegate is stored on first use and then shared by every later report request on
            ' this instance.
            If (Me.fensavo_get_production_report_kilo_per_hourOperationCompleted Is Nothing) Then
                Me.fensavo_get_production_report_kilo_per_hourOperationCompleted = AddressOf Me.Onfensavo_get_production_report_kilo_per_hourOperationCompleted
            End If
            ' Returns at once; the nine values are serialized in the same order as in the blocking
            ' call.
            Me.InvokeAsync("fensavo_get_production_report_kilo_per_hour", New Object() {company_id, company_key, machine_id, start_time, stop_time, exclude_stopreason1, exclude_stopreason2, exclude_stopreason3, exclude_stopreason4}, Me.fensavo_get_production_report_kilo_per_hourOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed report event only when a subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_get_production_report_kilo_per_hourOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_production_report_kilo_per_hourCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_production_report_kilo_per_hourCompleted(Me, New fensavo_get_production_report_kilo_per_hourCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean from the server for one machine's uncoded stops.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_uncoded_stops", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_uncoded_stops(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Boolean
            ' The machine id is the only value besides the company credentials.
            Dim results() As Object = Me.Invoke("fensavo_update_uncoded_stops", New Object() {company_id, company_key, strMachine_id})
            ' CType turns the returned element into a Boolean; an element of Nothing would become
            ' False under Visual Basic conversion rules.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the update without blocking; the Boolean outcome is only read through the End
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_update_uncoded_stops(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_uncoded_stops", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any request failure, then converts the first result element as the blocking
        ''' form does.
        ''' </summary>
        Public Function Endfensavo_update_uncoded_stops(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_uncoded_stopsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_update_uncoded_stopsAsync(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_uncoded_stopsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' Creates and caches the completion delegate once per instance.
            If (Me.fensavo_update_uncoded_stopsOperationCompleted Is Nothing) Then
                Me.fensavo_update_uncoded_stopsOperationCompleted = AddressOf Me.Onfensavo_update_uncoded_stopsOperationCompleted
            End If
            ' Starts the update and returns; the outcome reaches subscribers through the completed
            ' event.
            Me.InvokeAsync("fensavo_update_uncoded_stops", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_update_uncoded_stopsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw Boolean result and status in the typed args for the update event.
        ''' </summary>
        Private Sub Onfensavo_update_uncoded_stopsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_uncoded_stopsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_uncoded_stopsCompleted(Me, New fensavo_update_uncoded_stopsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI differs from the plain update only in its suffix, and that suffix has to
        ''' match the server's operation for the request to be routed to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_uncoded_stops_16_1_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_uncoded_stops_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Boolean
            ' This call posts to its own SOAP action and operation name. The service handles it
            ' separately from fensavo_update_uncoded_stops even though both take the same three
            ' arguments.
            Dim results() As Object = Me.Invoke("fensavo_update_uncoded_stops_16_1_15", New Object() {company_id, company_key, strMachine_id})
            ' Converted the same way as the plain update, so a missing value would also read as
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begins the suffixed update with the same three request values as the blocking form.
        ''' </summary>
        Public Function Beginfensavo_update_uncoded_stops_16_1_15(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_uncoded_stops_16_1_15", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by the matching Begin call on this instance.
        ''' </summary>
        Public Function Endfensavo_update_uncoded_stops_16_1_15(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_uncoded_stops_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
            Me.fensavo_update_uncoded_stops_16_1_15Async(company_id, company_key, strMachine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_uncoded_stops_16_1_15Async(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
            If (Me.fensavo_update_uncoded_stops_16_1_15OperationCompleted Is Nothing) Then
                ' This uses its own cached delegate, separate from fensavo_update_uncoded_stops,
                ' so the two completed events never fire for each other's calls.
                Me.fensavo_update_uncoded_stops_16_1_15OperationCompleted = AddressOf Me.Onfensavo_update_uncoded_stops_16_1_15OperationCompleted
            End If
            ' Starts the suffixed operation under its own name, so the server receives a distinct
            ' SOAP action.
            Me.InvokeAsync("fensavo_update_uncoded_stops_16_1_15", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_update_uncoded_stops_16_1_15OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the suffixed update only when a subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_update_uncoded_stops_16_1_15OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_uncoded_stops_16_1_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_uncoded_stops_16_1_15Completed(Me, New fensavo_update_uncoded_stops_16_1_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines with &amp;, and the pieces join at compile
        ''' time into one URI ending in the full operation name. Both halves have to stay together
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_translated_specialfunction_description" & _ 
            "s", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_translated_specialfunction_descriptions(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String) As System.Data.DataSet
            ' strLang is sent as a plain string; the server decides which language the
            ' descriptions come back in.
            Dim results() As Object = Me.Invoke("fensavo_get_translated_specialfunction_descriptions", New Object() {company_id, company_key, strLang})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' strLang precedes callback and asyncState, matching the blocking call's order.
        ''' </summary>
        Public Function Beginfensavo_get_translated_specialfunction_descriptions(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_translated_specialfunction_descriptions", New Object() {company_id, company_key, strLang}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the translated descriptions as a DataSet once the request completes.
        ''' </summary>
        Public Function Endfensavo_get_translated_specialfunction_descriptions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_translated_specialfunction_descriptionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String)
            Me.fensavo_get_translated_specialfunction_descriptionsAsync(company_id, company_key, strLang, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the handler delegate, then starts the request with the given language and state.
        ''' </summary>
        Public Overloads Sub fensavo_get_translated_specialfunction_descriptionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strLang As String, ByVal userState As Object)
            If (Me.fensavo_get_translated_specialfunction_descriptionsOperationCompleted Is Nothing) Then
                Me.fensavo_get_translated_specialfunction_descriptionsOperationCompleted = AddressOf Me.Onfensavo_get_translated_specialfunction_descriptionsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_translated_specialfunction_descriptions", New Object() {company_id, company_key, strLang}, Me.fensavo_get_translated_specialfunction_descriptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the description lookup when a subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_get_translated_specialfunction_descriptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_translated_specialfunction_descriptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_translated_specialfunction_descriptionsCompleted(Me, New fensavo_get_translated_specialfunction_descriptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that sends a DataSet: it is serialized as XML with its schema,
        ''' so the server gets the table layout as well as the rows. The reply is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_SF_translations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_SF_translations(ByVal company_id As String, ByVal company_key As String, ByVal dsWith_updates As System.Data.DataSet) As String
            ' The caller's DataSet is not written back: only the returned String comes from the
            ' server, so server-side changes never reach dsWith_updates.
            Dim results() As Object = Me.Invoke("fensavo_update_SF_translations", New Object() {company_id, company_key, dsWith_updates})
            ' CType to String passes Nothing through if the response carries no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The DataSet is passed along with the company values; callback and state stay local.
        ''' </summary>
        Public Function Beginfensavo_update_SF_translations(ByVal company_id As String, ByVal company_key As String, ByVal dsWith_updates As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_SF_translations", New Object() {company_id, company_key, dsWith_updates}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's String reply once the request is done, or rethrows its failure.
        ''' </summary>
        Public Function Endfensavo_update_SF_translations(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_SF_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsWith_updates As System.Data.DataSet)
            Me.fensavo_update_SF_translationsAsync(company_id, company_key, dsWith_updates, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the handler delegate per instance before starting the request.
        ''' </summary>
        Public Overloads Sub fensavo_update_SF_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsWith_updates As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_update_SF_translationsOperationCompleted Is Nothing) Then
                Me.fensavo_update_SF_translationsOperationCompleted = AddressOf Me.Onfensavo_update_SF_translationsOperationCompleted
            End If
            ' The DataSet is handed to InvokeAsync together with the company values and is
            ' serialized into the request body.
            Me.InvokeAsync("fensavo_update_SF_translations", New Object() {company_id, company_key, dsWith_updates}, Me.fensavo_update_SF_translationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event carrying the String reply when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_update_SF_translationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_SF_translationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_SF_translationsCompleted(Me, New fensavo_update_SF_translationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company id and key and returns all translations as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF_translations", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF_translations(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array holds two elements, in the same order as the parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_SF_translations", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the read; the DataSet is only available from the matching End call.
        ''' </summary>
        Public Function Beginfensavo_get_SF_translations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF_translations", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the first result element to a DataSet after the request completes.
        ''' </summary>
        Public Function Endfensavo_get_SF_translations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_SF_translationsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_SF_translationsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the third argument here because this operation has only two request values.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF_translationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_SF_translationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF_translationsOperationCompleted = AddressOf Me.Onfensavo_get_SF_translationsOperationCompleted
            End If
            ' Returns at once; the DataSet arrives through the completed event.
            Me.InvokeAsync("fensavo_get_SF_translations", New Object() {company_id, company_key}, Me.fensavo_get_SF_translationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the translation read when a subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_get_SF_translationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF_translationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF_translationsCompleted(Me, New fensavo_get_SF_translationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameters named type and value go out as elements with exactly those names; both
        ''' are strings, so what type selects and how value is read is up to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_history(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal value As String) As System.Data.DataSet
            ' Four request values in parameter order: company id, company key, type, then value.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_history", New Object() {company_id, company_key, type, value})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_internal_activity_history(ByVal company_id As String, ByVal company_key As String, ByVal type As String, ByVal value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback is not marshalled to the caller's thread. Pair this call with
            ' Endfensavo_get_internal_activity_history to receive the DataSet or the failure.
            Return Me.BeginInvoke("fensavo_get_internal_activity_history", New Object() {company_id, company_key, type, value}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has only the blocking and Begin/End forms in this class, so a
        ''' non-blocking caller reads its DataSet here.
        ''' </summary>
        Public Function Endfensavo_get_internal_activity_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the history DataSet from the first result element, or Nothing if the
            ' response held no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
