' Client-side proxy members that call report and lookup operations of a SOAP web service over HTTP
' and return DataSet or String results. Most operations come in three calling styles built on the
' inherited SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async sub through InvokeAsync. The Async sub's
' completion goes through a private On...OperationCompleted handler, which raises a typed
' Completed event. The operation name string given to the base methods must match the name of the
' attributed method in this class, and the object array must list the arguments in that method's
' parameter order, because the base class serializes them by position. Each completion delegate
' field is created on the first async call and reused after that.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Event-based entry point for the efficiency report. It returns at once, and the result
        ''' arrives later through the efficiency Completed event rather than a return value. The
        ''' thirteen arguments are packed in the service's parameter order. from_date and to_date
        ''' travel as plain strings, so the caller must already have put them in whatever format the
        ''' service parses.
        ''' </summary>
        Public Overloads Sub fensavo_get_efficiency_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
            ' The completion delegate is built only on the first async call and kept in a field,
            ' so later calls reuse the same callback. This check must come before InvokeAsync;
            ' otherwise the first call would pass Nothing as its callback.
            If (Me.fensavo_get_efficiency_production_report_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_efficiency_production_report_machineOperationCompleted = AddressOf Me.Onfensavo_get_efficiency_production_report_machineOperationCompleted
            End If
            ' InvokeAsync serializes the arguments and sends the request without blocking. When
            ' the reply or a failure arrives, it posts the handler through the synchronization
            ' context captured here, so in a UI application the Completed event fires on the UI
            ' thread. userState comes back in the event args and is the token CancelAsync takes to
            ' cancel this particular call.
            Me.InvokeAsync("fensavo_get_efficiency_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, Me.fensavo_get_efficiency_production_report_machineOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. It
        ''' converts the base class's untyped completion data into the operation's own event args.
        ''' </summary>
        Private Sub Onfensavo_get_efficiency_production_report_machineOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the Visual Basic backing delegate of the Completed
            ' event, and it is Nothing while no handler is attached. In that case the reply,
            ' including any error, is dropped.
            If (Not (Me.fensavo_get_efficiency_production_report_machineCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the base class passes to the callback.
                ' If anything else were passed in, CType would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the deserialized out-value array, Error carries a SoapException or
                ' transport exception, and Cancelled is set after CancelAsync. All four values are
                ' forwarded unchanged, so subscribers can check Error before they touch the
                ' result.
                RaiseEvent fensavo_get_efficiency_production_report_machineCompleted(Me, New fensavo_get_efficiency_production_report_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and shapes the message. Wrapped puts all
        ''' parameters as child elements of one element named after the operation in the request
        ''' namespace. Literal writes them as plain XML schema types rather than SOAP encoding.
        ''' Invoke finds this attribute by looking up the method whose name matches the string it
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_mtbf_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String) As System.Data.DataSet
            ' Blocking call. Invoke finds this method by name, serializes the thirteen-element
            ' array against its parameters, posts the request and waits for the reply. A SOAP
            ' fault surfaces as SoapException and an HTTP or network failure as WebException, and
            ' both are thrown to the caller.
            Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date})
            ' results(0) holds the deserialized return value. A nil response gives Nothing, and a
            ' value of any other type would make CType throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns an IAsyncResult. The callback, if
        ''' one is given, runs once the reply is in, and asyncState is exposed as
        ''' IAsyncResult.AsyncState. The result or error is only available through the matching End
        ''' call.
        ''' </summary>
        Public Function Beginfensavo_get_mtbf_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_mtbf_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the Begin method above. Pass it the IAsyncResult that Begin
        ''' returned, or the one handed to the callback.
        ''' </summary>
        Public Function Endfensavo_get_mtbf_production_report_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits until the request has finished if it is still running. It then
            ' returns the out-values or throws the failure from the background request, so callers
            ' need the same exception handling as for the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, only the first out-value is used, and it is cast to
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the event-based call with no user state. Because it
        ''' forwards Nothing, the Completed event reports a UserState of Nothing for calls made this
        ''' way.
        ''' </summary>
        Public Overloads Sub fensavo_get_mtbf_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String)
            Me.fensavo_get_mtbf_production_report_machineAsync(company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the efficiency async sub, for the mtbf report. The first call wires the
        ''' handler, and every call hands InvokeAsync the same thirteen-element array as the
        ''' blocking and Begin forms.
        ''' </summary>
        Public Overloads Sub fensavo_get_mtbf_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
            If (Me.fensavo_get_mtbf_production_report_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_mtbf_production_report_machineOperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_machineOperationCompleted
            End If
            ' This argument array must stay identical in content and order to the arrays in the
            ' blocking and Begin forms. If only one of them is changed, the three calling styles
            ' would send different requests for the same operation.
            Me.InvokeAsync("fensavo_get_mtbf_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, Me.fensavo_get_mtbf_production_report_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_mtbf_production_report_machineOperationCompleted(ByVal arg As Object)
            ' If nothing has subscribed to the mtbf Completed event by the time the reply arrives,
            ' the reply is discarded. Attach handlers before calling the async sub so that no
            ' reply is missed.
            If (Not (Me.fensavo_get_mtbf_production_report_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the mtbf event args from the four completion values, in the order its
                ' constructor takes them.
                RaiseEvent fensavo_get_mtbf_production_report_machineCompleted(Me, New fensavo_get_mtbf_production_report_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parts report takes the same thirteen filters as the mtbf report, in the same order.
        ''' Only the operation name and SOAP action differ, so what the returned DataSet holds is
        ''' decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parts_production_report_machine", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parts_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String) As System.Data.DataSet
            ' Range filters arrive as from/to string pairs for machine, dep, cat, zone and date,
            ' and top_n is the only integer. No values are checked here, so an empty string, or a
            ' from value above its to value, is sent as is for the server to interpret.
            Dim results() As Object = Me.Invoke("fensavo_get_parts_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the parts report. It builds the same argument array as the
        ''' blocking form and returns the IAsyncResult that its End method needs.
        ''' </summary>
        Public Function Beginfensavo_get_parts_production_report_machine(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_parts_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a parts report started by the Begin method above, and throws any failure from the
        ''' request.
        ''' </summary>
        Public Function Endfensavo_get_parts_production_report_machine(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet cast works exactly as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so the Completed event for the parts
        ''' report reports no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_parts_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String)
            Me.fensavo_get_parts_production_report_machineAsync(company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the parts report without blocking. The reply arrives only through the parts
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_parts_production_report_machineAsync(ByVal company_id As String, ByVal company_key As String, ByVal top_n As Integer, ByVal from_machine As String, ByVal to_machine As String, ByVal from_dep As String, ByVal to_dep As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_date As String, ByVal to_date As String, ByVal userState As Object)
            ' The parts report has its own delegate field and handler, so its completion can never
            ' be routed to another operation's Completed event.
            If (Me.fensavo_get_parts_production_report_machineOperationCompleted Is Nothing) Then
                Me.fensavo_get_parts_production_report_machineOperationCompleted = AddressOf Me.Onfensavo_get_parts_production_report_machineOperationCompleted
            End If
            ' Argument order must match the blocking form of the parts report. A mismatch would
            ' not fail to compile, because every filter is a String.
            Me.InvokeAsync("fensavo_get_parts_production_report_machine", New Object() {company_id, company_key, top_n, from_machine, to_machine, from_dep, to_dep, from_cat, to_cat, from_zone, to_zone, from_date, to_date}, Me.fensavo_get_parts_production_report_machineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_parts_production_report_machineOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a finished parts report is dropped, including any error.
            If (Not (Me.fensavo_get_parts_production_report_machineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion values in the parts-specific args, whose result is the
                ' parts DataSet.
                RaiseEvent fensavo_get_parts_production_report_machineCompleted(Me, New fensavo_get_parts_production_report_machineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This lookup takes a single machine_id and card_no rather than ranges. It also takes
        ''' is_running, which Literal serialization writes as an XML schema boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_p_order_and_start_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_p_order_and_start_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal is_running As Boolean) As System.Data.DataSet
            ' Five arguments in signature order. The Boolean is boxed into the object array and
            ' serialized from its runtime type.
            Dim results() As Object = Me.Invoke("fensavo_get_p_order_and_start_time", New Object() {company_id, company_key, machine_id, card_no, is_running})
            ' The returned DataSet is taken from the first out-value, as in the report calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the order and start time lookup. The same five values are packed in the
        ''' same order.
        ''' </summary>
        Public Function Beginfensavo_get_p_order_and_start_time(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal is_running As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_p_order_and_start_time", New Object() {company_id, company_key, machine_id, card_no, is_running}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the lookup result and throws any request failure, just as the blocking form
        ''' would.
        ''' </summary>
        Public Function Endfensavo_get_p_order_and_start_time(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload without user state. It forwards Nothing as the userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_p_order_and_start_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal is_running As Boolean)
            Me.fensavo_get_p_order_and_start_timeAsync(company_id, company_key, machine_id, card_no, is_running, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based order and start time lookup. The result is delivered through its Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_get_p_order_and_start_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal is_running As Boolean, ByVal userState As Object)
            ' The delegate is created only once per proxy instance, and later calls reuse it.
            If (Me.fensavo_get_p_order_and_start_timeOperationCompleted Is Nothing) Then
                Me.fensavo_get_p_order_and_start_timeOperationCompleted = AddressOf Me.Onfensavo_get_p_order_and_start_timeOperationCompleted
            End If
            ' The five-element array must match the blocking and Begin forms.
            Me.InvokeAsync("fensavo_get_p_order_and_start_time", New Object() {company_id, company_key, machine_id, card_no, is_running}, Me.fensavo_get_p_order_and_start_timeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_p_order_and_start_timeOperationCompleted(ByVal arg As Object)
            ' The lookup's reply is dropped if no handler is attached.
            If (Not (Me.fensavo_get_p_order_and_start_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to the lookup's typed
                ' args.
                RaiseEvent fensavo_get_p_order_and_start_timeCompleted(Me, New fensavo_get_p_order_and_start_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one record by integer object_id. Because an Integer cannot be Nothing, 0 is
        ''' still sent as a real id, and what it means is left to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_single_four_pack_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_single_four_pack_record(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer) As System.Data.DataSet
            ' Three arguments. object_id is boxed as an Integer and serialized as an XML schema
            ' int.
            Dim results() As Object = Me.Invoke("fensavo_get_single_four_pack_record", New Object() {company_id, company_key, object_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the single record fetch. It returns the IAsyncResult needed by the End
        ''' form.
        ''' </summary>
        Public Function Beginfensavo_get_single_four_pack_record(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_single_four_pack_record", New Object() {company_id, company_key, object_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the single record fetch and casts its first out-value to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_single_four_pack_record(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the record fetch with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_single_four_pack_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer)
            Me.fensavo_get_single_four_pack_recordAsync(company_id, company_key, object_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based record fetch. The first call wires the completion handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_single_four_pack_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal object_id As Integer, ByVal userState As Object)
            If (Me.fensavo_get_single_four_pack_recordOperationCompleted Is Nothing) Then
                Me.fensavo_get_single_four_pack_recordOperationCompleted = AddressOf Me.Onfensavo_get_single_four_pack_recordOperationCompleted
            End If
            ' The argument order here must stay company_id, company_key, object_id, as in the
            ' other two forms.
            Me.InvokeAsync("fensavo_get_single_four_pack_record", New Object() {company_id, company_key, object_id}, Me.fensavo_get_single_four_pack_recordOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_single_four_pack_recordOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the fetched record is dropped.
            If (Not (Me.fensavo_get_single_four_pack_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the fetched DataSet together with the error and
                ' cancellation flags.
                RaiseEvent fensavo_get_single_four_pack_recordCompleted(Me, New fensavo_get_single_four_pack_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourteen arguments. Here the date range comes first, and the ranges are ordered zone,
        ''' cat, dep, whereas the report operations above put dates last and use dep, cat, zone.
        ''' status and type are single values, not ranges. Since every argument is a String,
        ''' swapping two would compile and quietly send the wrong filters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_followup_internal_activities", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_followup_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal type As String) As System.Data.DataSet
            ' The array follows exactly the parameter order of this method, not the order used by
            ' the report operations.
            Dim results() As Object = Me.Invoke("fensavo_report_followup_internal_activities", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the follow-up query, with the fourteen filters in the same order.
        ''' </summary>
        Public Function Beginfensavo_report_followup_internal_activities(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_followup_internal_activities", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, type}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the follow-up query and throws any failure from the background request.
        ''' </summary>
        Public Function Endfensavo_report_followup_internal_activities(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_report_followup_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal type As String)
            Me.fensavo_report_followup_internal_activitiesAsync(company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based follow-up query. The result is delivered through its own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_report_followup_internal_activitiesAsync(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal type As String, ByVal userState As Object)
            If (Me.fensavo_report_followup_internal_activitiesOperationCompleted Is Nothing) Then
                Me.fensavo_report_followup_internal_activitiesOperationCompleted = AddressOf Me.Onfensavo_report_followup_internal_activitiesOperationCompleted
            End If
            ' The argument array must match the blocking and Begin forms of this operation.
            Me.InvokeAsync("fensavo_report_followup_internal_activities", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, type}, Me.fensavo_report_followup_internal_activitiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_followup_internal_activitiesOperationCompleted(ByVal arg As Object)
            ' Replies to the follow-up query are discarded when no handler is attached.
            If (Not (Me.fensavo_report_followup_internal_activitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the follow-up completion values into its typed args.
                RaiseEvent fensavo_report_followup_internal_activitiesCompleted(Me, New fensavo_report_followup_internal_activitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action string is split over two source lines with &amp; and a line
        ''' continuation. The pieces are joined at compile time and together must spell the exact
        ''' action the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_followup_internal_activities_15_" & _ 
            "2_149", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_followup_internal_activities_15_2_149(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal to_status As String, ByVal type As String, ByVal strTo_type As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal strFrom_wo As String, ByVal strTo_wo As String) As System.Data.DataSet
            ' Twenty arguments: the fourteen of the operation above, with to_status right after
            ' status, strTo_type right after type, and part and wo ranges added at the end.
            ' Because the new upper bounds sit between the original values rather than after them,
            ' positions from the fourteen-argument call cannot be reused here.
            Dim results() As Object = Me.Invoke("fensavo_report_followup_internal_activities_15_2_149", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, to_status, type, strTo_type, strFrom_part, strTo_part, strFrom_wo, strTo_wo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form with the same twenty values in the same interleaved order.
        ''' </summary>
        Public Function Beginfensavo_report_followup_internal_activities_15_2_149(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal to_status As String, ByVal type As String, ByVal strTo_type As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal strFrom_wo As String, ByVal strTo_wo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_followup_internal_activities_15_2_149", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, to_status, type, strTo_type, strFrom_part, strTo_part, strFrom_wo, strTo_wo}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the twenty-filter query and casts the first out-value to DataSet.
        ''' </summary>
        Public Function Endfensavo_report_followup_internal_activities_15_2_149(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards all twenty filters and a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_report_followup_internal_activities_15_2_149Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal to_status As String, ByVal type As String, ByVal strTo_type As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal strFrom_wo As String, ByVal strTo_wo As String)
            Me.fensavo_report_followup_internal_activities_15_2_149Async(company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, to_status, type, strTo_type, strFrom_part, strTo_part, strFrom_wo, strTo_wo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based twenty-filter query. Its delegate field and handler are separate from those
        ''' of the fourteen-filter operation.
        ''' </summary>
        Public Overloads Sub fensavo_report_followup_internal_activities_15_2_149Async(ByVal company_id As String, ByVal company_key As String, ByVal start_date As String, ByVal end_date As String, ByVal from_machine As String, ByVal to_machine As String, ByVal from_zone As String, ByVal to_zone As String, ByVal from_cat As String, ByVal to_cat As String, ByVal from_dep As String, ByVal to_dep As String, ByVal status As String, ByVal to_status As String, ByVal type As String, ByVal strTo_type As String, ByVal strFrom_part As String, ByVal strTo_part As String, ByVal strFrom_wo As String, ByVal strTo_wo As String, ByVal userState As Object)
            If (Me.fensavo_report_followup_internal_activities_15_2_149OperationCompleted Is Nothing) Then
                Me.fensavo_report_followup_internal_activities_15_2_149OperationCompleted = AddressOf Me.Onfensavo_report_followup_internal_activities_15_2_149OperationCompleted
            End If
            ' The array must list all twenty values in signature order, the same as the other two
            ' forms.
            Me.InvokeAsync("fensavo_report_followup_internal_activities_15_2_149", New Object() {company_id, company_key, start_date, end_date, from_machine, to_machine, from_zone, to_zone, from_cat, to_cat, from_dep, to_dep, status, to_status, type, strTo_type, strFrom_part, strTo_part, strFrom_wo, strTo_wo}, Me.fensavo_report_followup_internal_activities_15_2_149OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_followup_internal_activities_15_2_149OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the twenty-filter result is dropped.
            If (Not (Me.fensavo_report_followup_internal_activities_15_2_149CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds this operation's own typed args, so its handlers never receive results
                ' from the fourteen-filter query.
                RaiseEvent fensavo_report_followup_internal_activities_15_2_149Completed(Me, New fensavo_report_followup_internal_activities_15_2_149CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only company_id and company_key and applies no filters, so the wrapped request
        ''' holds just those two child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_odbc_data_source", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_odbc_data_source(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element argument array, in signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_odbc_data_source", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the data source query.
        ''' </summary>
        Public Function Beginfensavo_get_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_odbc_data_source", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the data source query and throws any failure from the request.
        ''' </summary>
        Public Function Endfensavo_get_odbc_data_source(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_odbc_data_sourceAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based data source query. The first call creates the completion delegate.
        ''' </summary>
        Public Overloads Sub fensavo_get_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_odbc_data_sourceOperationCompleted Is Nothing) Then
                Me.fensavo_get_odbc_data_sourceOperationCompleted = AddressOf Me.Onfensavo_get_odbc_data_sourceOperationCompleted
            End If
            ' The same two arguments as the blocking form.
            Me.InvokeAsync("fensavo_get_odbc_data_source", New Object() {company_id, company_key}, Me.fensavo_get_odbc_data_sourceOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_odbc_data_sourceOperationCompleted(ByVal arg As Object)
            ' The data source result is dropped when no handler is attached.
            If (Not (Me.fensavo_get_odbc_data_sourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values to the data source args.
                RaiseEvent fensavo_get_odbc_data_sourceCompleted(Me, New fensavo_get_odbc_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations here, this one returns a String instead of a DataSet, so its
        ''' blocking and End forms cast to String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_recompile_monitor_views", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_recompile_monitor_views(ByVal company_id As String, ByVal company_key As String) As String
            ' Sends only the two company values. The returned String is the whole of what the
            ' client learns about the outcome.
            Dim results() As Object = Me.Invoke("fensavo_recompile_monitor_views", New Object() {company_id, company_key})
            ' A nil reply becomes Nothing, which callers must allow for before using the String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the view recompile call.
        ''' </summary>
        Public Function Beginfensavo_recompile_monitor_views(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_recompile_monitor_views", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the recompile call, casts the first out-value to String and throws any request
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_recompile_monitor_views(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_recompile_monitor_viewsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_recompile_monitor_viewsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based recompile call. The String result arrives through its Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_recompile_monitor_viewsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_recompile_monitor_viewsOperationCompleted Is Nothing) Then
                Me.fensavo_recompile_monitor_viewsOperationCompleted = AddressOf Me.Onfensavo_recompile_monitor_viewsOperationCompleted
            End If
            ' Same two-element array as the blocking form.
            Me.InvokeAsync("fensavo_recompile_monitor_views", New Object() {company_id, company_key}, Me.fensavo_recompile_monitor_viewsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_recompile_monitor_viewsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned String and any error are dropped.
            If (Not (Me.fensavo_recompile_monitor_viewsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the String result from Results together with the error and
                ' cancellation flags.
                RaiseEvent fensavo_recompile_monitor_viewsCompleted(Me, New fensavo_recompile_monitor_viewsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single machine_id alongside the company values and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf98_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sf98_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Three arguments in signature order.
            Dim results() As Object = Me.Invoke("fensavo_get_sf98_data", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the sf98 query.
        ''' </summary>
        Public Function Beginfensavo_get_sf98_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_sf98_data", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the sf98 query and casts the first out-value to DataSet.
        ''' </summary>
        Public Function Endfensavo_get_sf98_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf98_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_sf98_dataAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based sf98 query. It wires its completion handler on the first call, as the other
        ''' operations do.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf98_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_sf98_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf98_dataOperationCompleted = AddressOf Me.Onfensavo_get_sf98_dataOperationCompleted
            End If
            ' The same three-element array as the blocking and Begin forms. The reply is delivered
            ' through the handler wired just above.
            Me.InvokeAsync("fensavo_get_sf98_data", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_sf98_dataOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
