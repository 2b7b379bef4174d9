' Wraps a set of remote SOAP operations as ordinary methods on a SoapHttpClientProtocol subclass.
' The operations cover production and scrap reports, a per-report archive setting, order-file
' import, customer orders and ERP user updates. Every operation takes company_id and company_key
' as its first two arguments. Most operations have a blocking call, a Begin/End pair, and two
' event-based Async overloads whose completion handler raises a typed Completed event. Each Begin
' call must be finished by passing its IAsyncResult to the matching End call. Async results are
' delivered only if an event handler is attached by the time the call completes.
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
        ''' The attribute fixes the SOAP action and selects document/literal wrapped style. The
        ''' eleven arguments are written, in parameter order, as child elements of a wrapper element
        ''' named after the operation in the request namespace. The action string is split with
        ''' &amp; only to keep the line short. The joined text must match the service exactly, so a
        ''' rename has to change both pieces together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_summation_production_report_m" & _ 
            "achine_24_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_summation_production_report_machine_24_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String) As System.Data.DataSet
            ' Invoke finds this method by the string name to read its attributes and parameter
            ' types, so the string must equal the method name exactly. The object array must list
            ' the arguments in the same order and count as the parameters, eleven here. The
            ' dsParts DataSet is serialized as XML together with its schema.
            Dim results() As Object = Me.Invoke("fensavo_get_part_summation_production_report_machine_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username})
            ' Index 0 of the results array is the deserialized return value. With Option Strict
            ' Off, CType accepts the Object and narrows it to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same eleven-argument request without blocking the caller. The callback may
        ''' run on a different thread from the caller's. asyncState comes back as the AsyncState of
        ''' the returned IAsyncResult, so one callback can tell several pending calls apart.
        ''' </summary>
        Public Function Beginfensavo_get_part_summation_production_report_machine_24_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_summation_production_report_machine_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass this method the IAsyncResult returned by the matching Begin call. If the call has
        ''' not finished yet, this method blocks until it does. SOAP faults and transport errors
        ''' surface as exceptions here, not in the Begin call.
        ''' </summary>
        Public Function Endfensavo_get_part_summation_production_report_machine_24_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke returns the same results array layout as Invoke, with the return value at
            ' index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' A convenience overload that forwards every argument and passes Nothing as userState.
        ''' Because all calls made this way share the same Nothing state, CancelAsync cannot target
        ''' just one of them.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_summation_production_report_machine_24_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String)
            Me.fensavo_get_part_summation_production_report_machine_24_3_0Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event-based entry point. It returns at once, and the outcome is reported later
        ''' through the Completed event, carrying userState along so the handler can match the
        ''' result to its request.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_summation_production_report_machine_24_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field, so later
            ' calls on the same instance reuse one delegate instead of allocating a new one each
            ' time.
            If (Me.fensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted = AddressOf Me.Onfensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted
            End If
            ' InvokeAsync uses the same name-based lookup and argument ordering as the blocking
            ' call. Completion is posted through the synchronization context captured when the
            ' call starts, so in a UI application the handler runs on the UI thread. userState is
            ' also the token that CancelAsync takes to cancel this request.
            Me.InvokeAsync("fensavo_get_part_summation_production_report_machine_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username}, Me.fensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives typed as Object because the completion delegate has the
        ''' SendOrPostCallback shape. At run time it holds an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onfensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the backing delegate VB keeps for the event. When it is
            ' Nothing, no handler is attached and the result, including any error, is dropped
            ' without notice.
            If (Not (Me.fensavo_get_part_summation_production_report_machine_24_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed event args. A
                ' handler should check Error and Cancelled before reading the result, because a
                ' failed or cancelled call has no usable DataSet.
                RaiseEvent fensavo_get_part_summation_production_report_machine_24_3_0Completed(Me, New fensavo_get_part_summation_production_report_machine_24_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same report query as the _24_3_0 variant further down, but with ten parameters and
        ''' no username. Both variants use the same literal wrapped style, so each argument becomes
        ''' an element named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_report_machine_shift_in" & _ 
            "formation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_production_report_machine_shift_information(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet) As System.Data.DataSet
            ' The array has ten entries, matching the ten parameters. Adding a parameter means
            ' adding its value here at the same position, or the service receives shifted values.
            Dim results() As Object = Me.Invoke("fensavo_get_production_report_machine_shift_information", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts})
            ' The returned DataSet is rebuilt from the response XML, including its schema, so its
            ' tables and columns depend entirely on the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same ten query arguments, followed by the callback and the
        ''' state object.
        ''' </summary>
        Public Function Beginfensavo_get_production_report_machine_shift_information(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_production_report_machine_shift_information", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the matching Begin call ends, then returns index 0
        ''' of the results as a DataSet. Any fault raised by the call is thrown here.
        ''' </summary>
        Public Function Endfensavo_get_production_report_machine_shift_information(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_get_production_report_machine_shift_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet)
            Me.fensavo_get_production_report_machine_shift_informationAsync(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the ten-argument query. The result reaches subscribers of the
        ''' matching Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_production_report_machine_shift_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal userState As Object)
            ' The delegate field is checked for Nothing so the bound handler is created only once
            ' per client instance.
            If (Me.fensavo_get_production_report_machine_shift_informationOperationCompleted Is Nothing) Then
                Me.fensavo_get_production_report_machine_shift_informationOperationCompleted = AddressOf Me.Onfensavo_get_production_report_machine_shift_informationOperationCompleted
            End If
            ' The argument list must stay identical to the one built in the blocking call above.
            ' Otherwise the synchronous and asynchronous forms would send different requests.
            Me.InvokeAsync("fensavo_get_production_report_machine_shift_information", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts}, Me.fensavo_get_production_report_machine_shift_informationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs in the synchronization context captured when the Async call started, and converts
        ''' the general completion data into this operation's event args.
        ''' </summary>
        Private Sub Onfensavo_get_production_report_machine_shift_informationOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, nothing is raised, so an Async caller must attach a
            ' handler first.
            If (Not (Me.fensavo_get_production_report_machine_shift_informationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw results array, so any typed access to the DataSet
                ' happens inside that args class.
                RaiseEvent fensavo_get_production_report_machine_shift_informationCompleted(Me, New fensavo_get_production_report_machine_shift_informationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This variant adds username as an eleventh parameter after dsParts. Otherwise its
        ''' parameters match the ten-argument report query above, and its action string is split
        ''' with &amp; in the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_report_machine_shift_in" & _ 
            "formation_24_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_production_report_machine_shift_information_24_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String) As System.Data.DataSet
            ' username is appended last in the array, matching its position in the parameter list.
            ' Putting it elsewhere would misalign the wrapped elements the service reads by name
            ' and order.
            Dim results() As Object = Me.Invoke("fensavo_get_production_report_machine_shift_information_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username})
            ' Index 0 is the report DataSet. A response with no content yields Nothing, which
            ' CType passes through unchanged for a reference type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form sends the same eleven arguments, including username, and returns the
        ''' IAsyncResult the caller needs for the End call.
        ''' </summary>
        Public Function Beginfensavo_get_production_report_machine_shift_information_24_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_production_report_machine_shift_information_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call above. Call it exactly once with that IAsyncResult; errors from
        ''' the request are thrown here.
        ''' </summary>
        Public Function Endfensavo_get_production_report_machine_shift_information_24_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_get_production_report_machine_shift_information_24_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String)
            Me.fensavo_get_production_report_machine_shift_information_24_3_0Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the username-carrying report query.
        ''' </summary>
        Public Overloads Sub fensavo_get_production_report_machine_shift_information_24_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal dsParts As System.Data.DataSet, ByVal username As String, ByVal userState As Object)
            ' The handler delegate for this operation is created lazily and kept in its own field,
            ' separate from the ten-argument variant's field.
            If (Me.fensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted = AddressOf Me.Onfensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted
            End If
            ' Builds the same eleven-element array as the blocking call and routes completion to
            ' this operation's handler.
            Me.InvokeAsync("fensavo_get_production_report_machine_shift_information_24_3_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, dsParts, username}, Me.fensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the general completion data into the typed args for this variant's Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted(ByVal arg As Object)
            ' Without subscribers, the completion is dropped and any error goes unseen.
            If (Not (Me.fensavo_get_production_report_machine_shift_information_24_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, any Error, the Cancelled flag and the caller's userState are
                ' handed to the handlers together.
                RaiseEvent fensavo_get_production_report_machine_shift_information_24_3_0Completed(Me, New fensavo_get_production_report_machine_shift_information_24_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks whether a named report is set to be archived for the company. The result is a
        ''' single Boolean taken from the response, and the action string is again joined from two
        ''' literals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_report_to_archive_company_setti" & _ 
            "ng", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_report_to_archive_company_setting(ByVal company_id As String, ByVal company_key As String, ByVal report_name As String) As Boolean
            ' Three arguments go out: the two company values and report_name, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_report_to_archive_company_setting", New Object() {company_id, company_key, report_name})
            ' The response value is deserialized as a boxed Boolean, and CType unboxes it.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the setting lookup without blocking the caller, carrying the callback and state
        ''' object.
        ''' </summary>
        Public Function Beginfensavo_get_report_to_archive_company_setting(ByVal company_id As String, ByVal company_key As String, ByVal report_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_report_to_archive_company_setting", New Object() {company_id, company_key, report_name}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from index 0 once the matching Begin call completes, and throws here
        ''' if the request failed.
        ''' </summary>
        Public Function Endfensavo_get_report_to_archive_company_setting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so calls made through this overload cannot be cancelled one
        ''' at a time.
        ''' </summary>
        Public Overloads Sub fensavo_get_report_to_archive_company_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_name As String)
            Me.fensavo_get_report_to_archive_company_settingAsync(company_id, company_key, report_name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the setting lookup. The Boolean reaches subscribers through the
        ''' typed event args.
        ''' </summary>
        Public Overloads Sub fensavo_get_report_to_archive_company_settingAsync(ByVal company_id As String, ByVal company_key As String, ByVal report_name As String, ByVal userState As Object)
            ' The delegate for this operation is created on the first Async call and reused on
            ' later ones.
            If (Me.fensavo_get_report_to_archive_company_settingOperationCompleted Is Nothing) Then
                Me.fensavo_get_report_to_archive_company_settingOperationCompleted = AddressOf Me.Onfensavo_get_report_to_archive_company_settingOperationCompleted
            End If
            ' The argument order matches the blocking call: company_id, company_key, report_name.
            Me.InvokeAsync("fensavo_get_report_to_archive_company_setting", New Object() {company_id, company_key, report_name}, Me.fensavo_get_report_to_archive_company_settingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports completion of the setting lookup to event subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_report_to_archive_company_settingOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed, the lookup result is discarded.
            If (Not (Me.fensavo_get_report_to_archive_company_settingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays inside Results until the typed args expose it, so a handler
                ' must check Error before reading it.
                RaiseEvent fensavo_get_report_to_archive_company_settingCompleted(Me, New fensavo_get_report_to_archive_company_settingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap report query with paired from/to ranges for department, category and zone, plus a
        ''' date span and a DataSet of machine ids. Unlike the other report calls, the shift bounds
        ''' are Integers, so they are sent as XML integers rather than text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_scrap_visualisation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_scrap_visualisation(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet) As System.Data.DataSet
            ' Thirteen arguments, in parameter order. shift_from and shift_to are boxed into the
            ' Object array. For example, shifts 1 and 3 travel as integer elements with values 1
            ' and 3, and the service must accept numeric shift values.
            Dim results() As Object = Me.Invoke("fensavo_report_scrap_visualisation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id})
            ' Index 0 is the scrap report DataSet returned by the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form takes the same thirteen arguments, then the callback and state.
        ''' </summary>
        Public Function Beginfensavo_report_scrap_visualisation(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_scrap_visualisation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the scrap query started by the Begin call and returns its DataSet, throwing
        ''' any fault from the request.
        ''' </summary>
        Public Function Endfensavo_report_scrap_visualisation(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the fourteen-parameter overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_visualisationAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet)
            Me.fensavo_report_scrap_visualisationAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the scrap query, with userState passed through to the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_report_scrap_visualisationAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal start_date As String, ByVal stop_date As String, ByVal dsMachine_id As System.Data.DataSet, ByVal userState As Object)
            ' Lazily creates and keeps the completion delegate for this operation.
            If (Me.fensavo_report_scrap_visualisationOperationCompleted Is Nothing) Then
                Me.fensavo_report_scrap_visualisationOperationCompleted = AddressOf Me.Onfensavo_report_scrap_visualisationOperationCompleted
            End If
            ' The thirteen values must keep the same order as in the blocking call. The two
            ' Integer shift bounds sit at positions nine and ten.
            Me.InvokeAsync("fensavo_report_scrap_visualisation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date, dsMachine_id}, Me.fensavo_report_scrap_visualisationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once the scrap query finishes. It raises the typed Completed event only when
        ''' handlers are attached.
        ''' </summary>
        Private Sub Onfensavo_report_scrap_visualisationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_scrap_visualisationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation reach the handler through the event args, not as thrown
                ' exceptions.
                RaiseEvent fensavo_report_scrap_visualisationCompleted(Me, New fensavo_report_scrap_visualisationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uploads a file as a byte array together with file_type and file_ending, and returns an
        ''' Integer from the service. The base64Binary attribute makes the serializer encode the
        ''' bytes as base64 text, where every 3 bytes become 4 characters, so a 3,000,000-byte file
        ''' travels as about 4,000,000 characters in the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_upload_import_order_file", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_upload_import_order_file(ByVal company_id As String, ByVal company_key As String, ByVal file_type As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file_array() As Byte, ByVal file_ending As String) As Integer
            ' The Begin and Async forms below do not repeat the base64Binary attribute. They still
            ' encode the bytes the same way, because the serialization rules come from this
            ' attributed method, which is found by the operation name.
            Dim results() As Object = Me.Invoke("fensavo_upload_import_order_file", New Object() {company_id, company_key, file_type, file_array, file_ending})
            ' The Integer return value is unboxed from index 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the upload without blocking the caller. A large file_array is held in memory
        ''' until the request body has been written.
        ''' </summary>
        Public Function Beginfensavo_upload_import_order_file(ByVal company_id As String, ByVal company_key As String, ByVal file_type As String, ByVal file_array() As Byte, ByVal file_ending As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_upload_import_order_file", New Object() {company_id, company_key, file_type, file_array, file_ending}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result of the upload, or throws the fault that ended it.
        ''' </summary>
        Public Function Endfensavo_upload_import_order_file(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_upload_import_order_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_type As String, ByVal file_array() As Byte, ByVal file_ending As String)
            Me.fensavo_upload_import_order_fileAsync(company_id, company_key, file_type, file_array, file_ending, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based upload. The caller gets the Integer result from the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_upload_import_order_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_type As String, ByVal file_array() As Byte, ByVal file_ending As String, ByVal userState As Object)
            ' The completion delegate is built on the first Async upload and reused afterwards.
            If (Me.fensavo_upload_import_order_fileOperationCompleted Is Nothing) Then
                Me.fensavo_upload_import_order_fileOperationCompleted = AddressOf Me.Onfensavo_upload_import_order_fileOperationCompleted
            End If
            ' The five arguments keep the order of the blocking call, with file_array fourth.
            Me.InvokeAsync("fensavo_upload_import_order_file", New Object() {company_id, company_key, file_type, file_array, file_ending}, Me.fensavo_upload_import_order_fileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the upload result to event handlers, if any are attached.
        ''' </summary>
        Private Sub Onfensavo_upload_import_order_fileOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the upload still happens on the server, but its returned value
            ' and any error are dropped.
            If (Not (Me.fensavo_upload_import_order_fileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the results array holding the Integer, together with any
                ' Error.
                RaiseEvent fensavo_upload_import_order_fileCompleted(Me, New fensavo_upload_import_order_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a customer order DataSet using only the two company values. No filter arguments
        ''' are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_empty_customer_order_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_empty_customer_order_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array holds just company_id and company_key.
            Dim results() As Object = Me.Invoke("fensavo_get_empty_customer_order_info", New Object() {company_id, company_key})
            ' The returned DataSet comes from the response as the service built it. Its tables and
            ' columns are not described here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form taking only the company values, the callback and the state.
        ''' </summary>
        Public Function Beginfensavo_get_empty_customer_order_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_empty_customer_order_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the fetch started by the matching Begin call and returns its DataSet.
        ''' </summary>
        Public Function Endfensavo_get_empty_customer_order_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_customer_order_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_empty_customer_order_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the order-info fetch.
        ''' </summary>
        Public Overloads Sub fensavo_get_empty_customer_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the handler delegate only the first time it is needed on this instance.
            If (Me.fensavo_get_empty_customer_order_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_empty_customer_order_infoOperationCompleted = AddressOf Me.Onfensavo_get_empty_customer_order_infoOperationCompleted
            End If
            ' Sends the same two-argument request as the blocking call.
            Me.InvokeAsync("fensavo_get_empty_customer_order_info", New Object() {company_id, company_key}, Me.fensavo_get_empty_customer_order_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed Completed event for the order-info fetch.
        ''' </summary>
        Private Sub Onfensavo_get_empty_customer_order_infoOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the fetched DataSet is dropped.
            If (Not (Me.fensavo_get_empty_customer_order_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation travel with the results in the event args.
                RaiseEvent fensavo_get_empty_customer_order_infoCompleted(Me, New fensavo_get_empty_customer_order_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet of customer orders and returns a Boolean from the service. The DataSet
        ''' is serialized with its row states, so added, modified and deleted rows are all carried
        ''' in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_customer_order_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_customer_order_info(ByVal company_id As String, ByVal company_key As String, ByVal dsOrders As System.Data.DataSet) As Boolean
            ' The DataSet is passed third, after the two company values.
            Dim results() As Object = Me.Invoke("fensavo_update_customer_order_info", New Object() {company_id, company_key, dsOrders})
            ' The Boolean response is unboxed from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the order update without blocking. The DataSet is serialized when the request is
        ''' sent, so changes made to it after this call may or may not be included.
        ''' </summary>
        Public Function Beginfensavo_update_customer_order_info(ByVal company_id As String, ByVal company_key As String, ByVal dsOrders As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_customer_order_info", New Object() {company_id, company_key, dsOrders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean outcome of the update, or throws the fault that ended it.
        ''' </summary>
        Public Function Endfensavo_update_customer_order_info(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_update_customer_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOrders As System.Data.DataSet)
            Me.fensavo_update_customer_order_infoAsync(company_id, company_key, dsOrders, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the order update.
        ''' </summary>
        Public Overloads Sub fensavo_update_customer_order_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsOrders As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is created once and kept for later calls.
            If (Me.fensavo_update_customer_order_infoOperationCompleted Is Nothing) Then
                Me.fensavo_update_customer_order_infoOperationCompleted = AddressOf Me.Onfensavo_update_customer_order_infoOperationCompleted
            End If
            ' Sends the same three arguments as the blocking call.
            Me.InvokeAsync("fensavo_update_customer_order_info", New Object() {company_id, company_key, dsOrders}, Me.fensavo_update_customer_order_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the order update when subscribers are attached.
        ''' </summary>
        Private Sub Onfensavo_update_customer_order_infoOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, a failed update goes unnoticed.
            If (Not (Me.fensavo_update_customer_order_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result, any Error and the Cancelled flag reach the handler through
                ' the event args.
                RaiseEvent fensavo_update_customer_order_infoCompleted(Me, New fensavo_update_customer_order_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up customer orders by work_order_no and returns the matches as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_customer_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_customer_orders(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String) As System.Data.DataSet
            ' work_order_no is sent as text, third after the company values.
            Dim results() As Object = Me.Invoke("fensavo_get_customer_orders", New Object() {company_id, company_key, work_order_no})
            ' Index 0 holds the DataSet of matching orders.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the order lookup, taking the same three arguments plus the callback and
        ''' state.
        ''' </summary>
        Public Function Beginfensavo_get_customer_orders(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_customer_orders", New Object() {company_id, company_key, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the lookup started by the matching Begin call, throwing any fault it produced.
        ''' </summary>
        Public Function Endfensavo_get_customer_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub fensavo_get_customer_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String)
            Me.fensavo_get_customer_ordersAsync(company_id, company_key, work_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based order lookup. Give each pending lookup a distinct userState so the handler
        ''' can tell the results apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_customer_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal userState As Object)
            ' The delegate for this operation is created lazily on the first Async call.
            If (Me.fensavo_get_customer_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_get_customer_ordersOperationCompleted = AddressOf Me.Onfensavo_get_customer_ordersOperationCompleted
            End If
            ' Sends the same three-argument request as the blocking call.
            Me.InvokeAsync("fensavo_get_customer_orders", New Object() {company_id, company_key, work_order_no}, Me.fensavo_get_customer_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the order-lookup results to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_customer_ordersOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the lookup result and any error are dropped.
            If (Not (Me.fensavo_get_customer_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are wrapped into this operation's typed
                ' args.
                RaiseEvent fensavo_get_customer_ordersCompleted(Me, New fensavo_get_customer_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet of ERP user records and returns a Boolean from the service. As with the
        ''' order update, the DataSet travels with its schema and row states.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_erp_users", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_erp_users(ByVal company_id As String, ByVal company_key As String, ByVal dsErp_users As System.Data.DataSet) As Boolean
            ' The array order is company_id, company_key, dsErp_users, matching the parameters.
            Dim results() As Object = Me.Invoke("fensavo_update_erp_users", New Object() {company_id, company_key, dsErp_users})
            ' The Boolean result is unboxed from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the user update without blocking the caller.
        ''' </summary>
        Public Function Beginfensavo_update_erp_users(ByVal company_id As String, ByVal company_key As String, ByVal dsErp_users As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_erp_users", New Object() {company_id, company_key, dsErp_users}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean outcome once the matching Begin call completes, throwing any fault
        ''' here.
        ''' </summary>
        Public Function Endfensavo_update_erp_users(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes a state object.
        ''' </summary>
        Public Overloads Sub fensavo_update_erp_usersAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsErp_users As System.Data.DataSet)
            Me.fensavo_update_erp_usersAsync(company_id, company_key, dsErp_users, Nothing)
        End Sub
        
    End Class
    
End Namespace
