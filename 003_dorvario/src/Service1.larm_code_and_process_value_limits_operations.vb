' Client-side SOAP proxy methods for a remote web service: each operation packs its arguments into
' a wrapped, literal SOAP request and casts the first value of the reply to a DataSet or a
' Boolean. Most operations share one wire call across three call styles: a blocking method built
' on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and an event style in which an
' Async method hands a cached SendOrPostCallback to InvokeAsync and a private handler turns the
' base class's InvokeCompletedEventArgs into the operation's Completed event. Every style names
' the operation by a string that must equal the attributed method's name, and passes an Object
' array whose order must equal that method's parameter order. A Begin call must be finished by End
' on the same IAsyncResult to get the result or the remote error, and the event style needs a
' handler attached before the reply arrives or the result is dropped. Each request carries
' company_id and company_key as its first two values.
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
        ''' Completion delegate for the parent-machines Async call; it stays Nothing until the first
        ''' Async call builds it, and every later call reuses the same delegate instead of
        ''' allocating a new one. The other completion fields below follow the same rule, each for
        ''' its own operation.
        ''' </summary>
        Private fensavo_get_parent_machinesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the SF129 texts call; each field points at its own
        ''' private handler, so wiring a field to another operation's handler would raise the wrong
        ''' Completed event with the wrong event args type.
        ''' </summary>
        Private fensavo_get_SF129_textsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the larm code create call, built on first use by its
        ''' Async method and reused afterwards.
        ''' </summary>
        Private fensavo_create_larm_codeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the larm code update call; kept apart from the create
        ''' field because the two raise different events with different argument types.
        ''' </summary>
        Private fensavo_update_larm_codeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fensavo_get_part_typesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the process value limits read, built lazily like the
        ''' fields above.
        ''' </summary>
        Private fensavo_get_process_value_limitsOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event fensavo_get_mtbf_production_report_machine_15_2_126Completed As fensavo_get_mtbf_production_report_machine_15_2_126CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_parent_machinesCompleted As fensavo_get_parent_machinesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_SF129_textsCompleted As fensavo_get_SF129_textsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_efficiency_sum_production_report_machine_15_2_126Completed As fensavo_get_efficiency_sum_production_report_machine_15_2_126CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_create_larm_codeCompleted As fensavo_create_larm_codeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_larm_codeCompleted As fensavo_update_larm_codeCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_part_typesCompleted As fensavo_get_part_typesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_process_value_limitsCompleted As fensavo_get_process_value_limitsCompletedEventHandler
        
        ''' <summary>
        ''' Completion handler for the mtbf report call, with the same shape as every handler below:
        ''' it reads the hidden backing field Visual Basic creates for an event (the event name with
        ''' Event appended) and builds the typed event args only when at least one handler is
        ''' attached. With no subscriber the result and any error of the call are dropped without
        ''' notice.
        ''' </summary>
        Private Sub Onfensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted(ByVal arg As Object)
            ' The Nothing test only saves the cast and the allocation when nobody listens;
            ' RaiseEvent would itself do nothing with no handlers, so the test changes the work
            ' done, not the outcome.
            If (Not (Me.fensavo_get_mtbf_production_report_machine_15_2_126CompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because SendOrPostCallback takes Object;
                ' InvokeAsync passes an InvokeCompletedEventArgs, and any other object reaching
                ' this CType would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on positionally into the
                ' operation's own event args; when the call failed, Error carries the exception
                ' and Results should not be relied on.
                RaiseEvent fensavo_get_mtbf_production_report_machine_15_2_126Completed(Me, New fensavo_get_mtbf_production_report_machine_15_2_126CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parent_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parent_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String) As System.Data.DataSet
            ' Invoke finds the attributed method on this class by the name string, serializes the
            ' array against that method's ten parameters, sends the request and blocks until the
            ' reply is parsed. Values are matched to element names by position, so swapping
            ' department_from and department_to in the array would send each under the other's
            ' name with no error, since both are String.
            Dim results() As Object = Me.Invoke("fensavo_get_parent_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to})
            ' A SOAP fault from the server is thrown by Invoke as a SoapException before this
            ' line, so reaching it means the call returned; if the reply carries no DataSet,
            ' results(0) is Nothing and so is the returned value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_parent_machines(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke starts the same request without blocking and returns at once; callback
            ' runs when the reply arrives, and asyncState comes back through the IAsyncResult for
            ' the caller to match replies to requests.
            Return Me.BeginInvoke("fensavo_get_parent_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_parent_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running, then returns the decoded values or
            ' rethrows the failure the request hit, so errors from a Begin call only surface here,
            ' and skipping End loses both the result and the error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_parent_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String)
            ' Forwards with Nothing as userState; the base class keys pending async calls by their
            ' state object, Nothing included, so callers that overlap calls of one operation
            ' should use the overload that takes a distinct userState.
            Me.fensavo_get_parent_machinesAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_parent_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate without a lock; two threads starting their
            ' first call together could each assign a delegate, and both would point at the same
            ' handler.
            If (Me.fensavo_get_parent_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_parent_machinesOperationCompleted = AddressOf Me.Onfensavo_get_parent_machinesOperationCompleted
            End If
            ' InvokeAsync captures the calling thread's synchronization context, so the handler
            ' and the Completed event run on that context when it has one, such as a UI thread;
            ' userState travels unchanged into the event args.
            Me.InvokeAsync("fensavo_get_parent_machines", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to}, Me.fensavo_get_parent_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Private handler bound to the parent-machines completion field; it is the only route from
        ''' an Async call of that operation to its Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_parent_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_parent_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args wrap the same four values the base class delivered; a
                ' listener must check Error and Cancelled before reading the result.
                RaiseEvent fensavo_get_parent_machinesCompleted(Me, New fensavo_get_parent_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF129_texts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF129_texts(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Same blocking path as the parent-machines call with three values: the two company
            ' values and strCard_no, in that order; a server fault throws here rather than
            ' returning Nothing.
            Dim results() As Object = Me.Invoke("fensavo_get_SF129_texts", New Object() {company_id, company_key, strCard_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_SF129_texts(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the SF129 texts call; the array must match the blocking call's order
            ' because both are serialized against the same attributed method.
            Return Me.BeginInvoke("fensavo_get_SF129_texts", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_SF129_texts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes a call started by the Begin method above; passing an IAsyncResult from
            ' another operation's Begin call would decode the wrong reply type, and the cast below
            ' would fail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF129_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            ' Forwards with a Nothing userState, so completions of overlapping SF129 texts calls
            ' cannot be told apart by their state.
            Me.fensavo_get_SF129_textsAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_SF129_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            If (Me.fensavo_get_SF129_textsOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF129_textsOperationCompleted = AddressOf Me.Onfensavo_get_SF129_textsOperationCompleted
            End If
            ' The cached field, not a fresh AddressOf, is passed, so every SF129 texts call
            ' completes through the one delegate built above.
            Me.InvokeAsync("fensavo_get_SF129_texts", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_SF129_textsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the SF129 texts Completed event only when a handler is attached, copying the four
        ''' completion values into that operation's own args type.
        ''' </summary>
        Private Sub Onfensavo_get_SF129_textsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF129_textsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF129_textsCompleted(Me, New fensavo_get_SF129_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_efficiency_sum_production_repo"& _ 
            "rt_machine_15_2_126", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_efficiency_sum_production_report_machine_15_2_126( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal from_date As String, _
                    ByVal to_date As String, _
                    ByVal from_shift As String, _
                    ByVal to_shift As String, _
                    ByVal from_part As String, _
                    ByVal to_part As String _
                    ) As System.Data.DataSet
            ' Nine String values, including the date, shift and part ranges; the proxy does no
            ' parsing or range checks, so a from value later than its to value, or an empty
            ' string, is sent as is and its handling is left to the server.
            Dim results() As Object = Me.Invoke("fensavo_get_efficiency_sum_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_efficiency_sum_production_report_machine_15_2_126( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal from_date As String, _
                    ByVal to_date As String, _
                    ByVal from_shift As String, _
                    ByVal to_shift As String, _
                    ByVal from_part As String, _
                    ByVal to_part As String, _
                    ByVal callback As System.AsyncCallback, _
                    ByVal asyncState As Object _
                    ) As System.IAsyncResult
            ' The array order here must stay identical to the blocking version's: machine_id
            ' third, then the date, shift and part pairs, each from before to.
            Return Me.BeginInvoke("fensavo_get_efficiency_sum_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_efficiency_sum_production_report_machine_15_2_126(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes an efficiency report Begin call; any transport or SOAP error from that
            ' request is rethrown by EndInvoke at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_efficiency_sum_production_report_machine_15_2_126Async( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal from_date As String, _
                    ByVal to_date As String, _
                    ByVal from_shift As String, _
                    ByVal to_shift As String, _
                    ByVal from_part As String, _
                    ByVal to_part As String _
                    )
            ' Forwards with Nothing as userState; use the overload below with a distinct state
            ' when more than one report request may be pending.
            Me.fensavo_get_efficiency_sum_production_report_machine_15_2_126Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_efficiency_sum_production_report_machine_15_2_126Async( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal from_date As String, _
                    ByVal to_date As String, _
                    ByVal from_shift As String, _
                    ByVal to_shift As String, _
                    ByVal from_part As String, _
                    ByVal to_part As String, _
                    ByVal userState As Object _
                    )
            ' First call builds the delegate; later calls see it already set and skip straight to
            ' InvokeAsync.
            If (Me.fensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted Is Nothing) Then
                Me.fensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted = AddressOf Me.Onfensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted
            End If
            ' The nine values are sent in the same order as the blocking call, and the cached
            ' delegate routes the reply to the handler below on the caller's captured context.
            Me.InvokeAsync("fensavo_get_efficiency_sum_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unpacks the efficiency report completion into its typed args and raises the event, or
        ''' does nothing when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_efficiency_sum_production_report_machine_15_2_126OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_efficiency_sum_production_report_machine_15_2_126CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_efficiency_sum_production_report_machine_15_2_126Completed(Me, New fensavo_get_efficiency_sum_production_report_machine_15_2_126CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_larm_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_larm_code( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean _
                    ) As Boolean
            ' Six String values and the Boolean acknowledge_alarm are boxed into one Object array;
            ' machine_id sits third here, directly after the company values.
            Dim results() As Object = Me.Invoke("fensavo_create_larm_code", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm})
            ' The Boolean is whatever the server returns for the create; the proxy attaches no
            ' meaning to it, and if results(0) were Nothing, CType would yield False, which the
            ' caller could not tell from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_larm_code( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean, _
                    ByVal callback As System.AsyncCallback, _
                    ByVal asyncState As Object _
                    ) As System.IAsyncResult
            ' Begin half of the larm code create call; acknowledge_alarm is boxed into the array
            ' exactly as in the blocking call.
            Return Me.BeginInvoke("fensavo_create_larm_code", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_larm_code(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Finishes the create call and casts the first reply value to Boolean; a failed
            ' request throws here instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_larm_codeAsync( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean _
                    )
            ' Forwards with Nothing as userState, leaving overlapping create calls distinguishable
            ' only by the order of their completions.
            Me.fensavo_create_larm_codeAsync(company_id, company_key, machine_id, code, description, note, acknowledge_alarm, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_larm_codeAsync( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean, _
                    ByVal userState As Object _
                    )
            ' Lazily wires the create completion field to its own handler on first use.
            If (Me.fensavo_create_larm_codeOperationCompleted Is Nothing) Then
                Me.fensavo_create_larm_codeOperationCompleted = AddressOf Me.Onfensavo_create_larm_codeOperationCompleted
            End If
            ' Sends the seven create values with the cached delegate; the outcome arrives only
            ' through the create Completed event, not as a return value.
            Me.InvokeAsync("fensavo_create_larm_code", New Object() {company_id, company_key, machine_id, code, description, note, acknowledge_alarm}, Me.fensavo_create_larm_codeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the create Completed event with the decoded Boolean reply, error, cancel flag and
        ''' state, when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_create_larm_codeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_larm_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_larm_codeCompleted(Me, New fensavo_create_larm_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_larm_code", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_larm_code( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal record_no As Integer, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean _
                    ) As Boolean
            ' record_no is an Integer placed third, before machine_id, unlike the create call
            ' where machine_id is third; reusing the create array here without record_no would
            ' shift every later value one element along, e.g. machine_id would be sent where
            ' record_no is expected.
            Dim results() As Object = Me.Invoke("fensavo_update_larm_code", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm})
            ' Same Boolean cast as the create call; a SOAP fault throws from Invoke before this
            ' line is reached.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_larm_code( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal record_no As Integer, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean, _
                    ByVal callback As System.AsyncCallback, _
                    ByVal asyncState As Object _
                    ) As System.IAsyncResult
            ' Begin half of the update call; record_no stays third in the array, matching the
            ' attributed method's parameters.
            Return Me.BeginInvoke("fensavo_update_larm_code", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_larm_code(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for, then decodes, the update reply, or rethrows the error the request hit.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_larm_codeAsync( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal record_no As Integer, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean _
                    )
            ' Forwards with Nothing as userState to the overload below.
            Me.fensavo_update_larm_codeAsync(company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_larm_codeAsync( _
                    ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal record_no As Integer, _
                    ByVal machine_id As String, _
                    ByVal code As String, _
                    ByVal description As String, _
                    ByVal note As String, _
                    ByVal acknowledge_alarm As Boolean, _
                    ByVal userState As Object _
                    )
            ' Builds the update completion delegate on first use only.
            If (Me.fensavo_update_larm_codeOperationCompleted Is Nothing) Then
                Me.fensavo_update_larm_codeOperationCompleted = AddressOf Me.Onfensavo_update_larm_codeOperationCompleted
            End If
            ' Eight values including record_no go out with the cached delegate; the Boolean result
            ' is delivered through the update Completed event.
            Me.InvokeAsync("fensavo_update_larm_code", New Object() {company_id, company_key, record_no, machine_id, code, description, note, acknowledge_alarm}, Me.fensavo_update_larm_codeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the update call's completion into its typed event args for any attached handler.
        ''' </summary>
        Private Sub Onfensavo_update_larm_codeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_larm_codeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_larm_codeCompleted(Me, New fensavo_update_larm_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_types", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_types(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two company values are sent; the reply's first value is cast to a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_part_types", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_part_types(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the part types read, with the same two-value array as the blocking
            ' call.
            Return Me.BeginInvoke("fensavo_get_part_types", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_part_types(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the part types read started by the Begin method above.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_typesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState to the overload below.
            Me.fensavo_get_part_typesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_part_typesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily wires the part types completion field to its handler.
            If (Me.fensavo_get_part_typesOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_typesOperationCompleted = AddressOf Me.Onfensavo_get_part_typesOperationCompleted
            End If
            ' Sends the two company values; the DataSet arrives through the part types Completed
            ' event on the captured context.
            Me.InvokeAsync("fensavo_get_part_types", New Object() {company_id, company_key}, Me.fensavo_get_part_typesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the part types Completed event when a handler is attached, carrying the decoded
        ''' DataSet, error, cancel flag and state.
        ''' </summary>
        Private Sub Onfensavo_get_part_typesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_typesCompleted(Me, New fensavo_get_part_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_process_value_limits", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_value_limits(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Reads process value limits with just the two company values; the reply's first value
            ' is cast to a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_process_value_limits", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin half of the limits read; asyncState comes back through the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_process_value_limits", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_process_value_limits(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes a limits read and rethrows any failure from its request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState to the overload below.
            Me.fensavo_get_process_value_limitsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Builds the limits completion delegate on first use, then reuses it.
            If (Me.fensavo_get_process_value_limitsOperationCompleted Is Nothing) Then
                Me.fensavo_get_process_value_limitsOperationCompleted = AddressOf Me.Onfensavo_get_process_value_limitsOperationCompleted
            End If
            ' Sends the two company values with the cached delegate; the result is delivered only
            ' by the limits Completed event.
            Me.InvokeAsync("fensavo_get_process_value_limits", New Object() {company_id, company_key}, Me.fensavo_get_process_value_limitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the limits Completed event with the four completion values when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_get_process_value_limitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_process_value_limitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_process_value_limitsCompleted(Me, New fensavo_get_process_value_limitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_process_value_limits", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String) As Boolean
            ' Forty-four values: eight identifying ones, eight Doubles (nominal value, six limits,
            ' cpk_limit), then four blocks of seven for the upper limit, lower limit, upper alarm
            ' and lower alarm cases, each being qty, action, alarm_code, an opc_record_link and
            ' opc_set_value pair, and a second pair ending in 1. Order is positional: upper_limit
            ' is index 9 and lower_limit index 10, so swapping them sends each under the other's
            ' name without error. The proxy checks no limit against another.
            Dim results() As Object = Me.Invoke("fensavo_create_process_value_limits", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1})
            ' The Boolean reply is returned as the server sends it; a server fault throws from
            ' Invoke before this cast.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin array must repeat all forty-four values in the blocking call's order,
            ' since both are serialized against the same attributed parameter list.
            Return Me.BeginInvoke("fensavo_create_process_value_limits", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_process_value_limits(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Finishes a limits create started by the Begin method above, casting the first reply
            ' value to Boolean or rethrowing the request's error.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
