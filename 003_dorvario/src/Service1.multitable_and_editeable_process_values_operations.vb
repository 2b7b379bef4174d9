' Wraps remote SOAP operations for overview records, daily transaction history, machine process
' values, stop codes, multitable settings and overview character size as methods on the Service1
' client proxy. Each operation can be called in up to three ways, and all of them go through the
' base protocol class: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and an event-based call through InvokeAsync, whose private completion handler raises
' a matching Completed event. The operation name string passed to the base class must match the
' proxy method that carries the SOAP attribute, and the object array must list the arguments in
' that method's parameter order. Event-based calls reuse a per-operation callback field that is
' filled on first use.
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
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_sql_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The completion delegate is built only on the first event-based call of this
            ' operation and is reused after that, so every later call sends its result through the
            ' same private handler instead of allocating a new delegate.
            If (Me.fensavo_delete_sql_overviewOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so completions are always
                ' reported by the instance that started the call.
                Me.fensavo_delete_sql_overviewOperationCompleted = AddressOf Me.Onfensavo_delete_sql_overviewOperationCompleted
            End If
            ' InvokeAsync returns at once; the result comes back later through the handler, on the
            ' synchronization context that was current when this call was made. userState is
            ' returned unchanged in the event args so callers can match completions to requests,
            ' and a userState that a pending call is still using is rejected with an
            ' ArgumentException.
            Me.InvokeAsync("fensavo_delete_sql_overview", New Object() {company_id, company_key, username, record_no}, Me.fensavo_delete_sql_overviewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives typed as Object because the callback has the SendOrPostCallback
        ''' signature; the base class always passes InvokeCompletedEventArgs here.
        ''' </summary>
        Private Sub Onfensavo_delete_sql_overviewOperationCompleted(ByVal arg As Object)
            ' This reads the hidden backing field that Visual Basic creates for the Completed
            ' event. If no handler is subscribed, the result is silently dropped, and so is any
            ' error the call produced.
            If (Not (Me.fensavo_delete_sql_overviewCompletedEvent) Is Nothing) Then
                ' The cast is needed only to reach Results, Error, Cancelled and UserState; no
                ' conversion of the payload happens here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw results array even when Error is set or the call
                ' was cancelled, so handlers must check Error and Cancelled before reading any
                ' result.
                RaiseEvent fensavo_delete_sql_overviewCompleted(Me, New fensavo_delete_sql_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sql_overview_record_no_3_0_T", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_sql_overview_record_no_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. A server fault surfaces
            ' as a SoapException and a transport failure as a WebException. The name string is
            ' used to find this method and its SOAP attribute, so it must match the method name
            ' exactly, and record_no is serialized as an integer element.
            Dim results() As Object = Me.Invoke("fensavo_get_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, username, record_no})
            ' Element 0 of the results array is the operation's return value. If the response
            ' carries no DataSet, CType leaves the result as Nothing, so callers should test it
            ' before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sql_overview_record_no_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke sends the same argument array as the blocking call but returns an
            ' IAsyncResult at once. The callback, if any, runs when the response arrives, possibly
            ' on a pool thread rather than the caller's thread.
            Return Me.BeginInvoke("fensavo_get_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, username, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sql_overview_record_no_3_0_T(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call has not finished yet, and rethrows any fault or
            ' transport error from the request. That makes it the point where failures of the
            ' Begin call become visible.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This unwraps the return value the same way as the blocking call, so Begin/End and
            ' Invoke give callers identical results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sql_overview_record_no_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer)
            ' Passing Nothing as userState lets several calls run at once, but their Completed
            ' events cannot then be told apart by UserState.
            Me.fensavo_get_sql_overview_record_no_3_0_TAsync(company_id, company_key, username, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sql_overview_record_no_3_0_TAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal record_no As Integer, ByVal userState As Object)
            ' This is the same lazy setup as for the delete operation, kept in a separate field so
            ' each operation's completions reach only its own handler and event.
            If (Me.fensavo_get_sql_overview_record_no_3_0_TOperationCompleted Is Nothing) Then
                Me.fensavo_get_sql_overview_record_no_3_0_TOperationCompleted = AddressOf Me.Onfensavo_get_sql_overview_record_no_3_0_TOperationCompleted
            End If
            ' The four arguments go in the same order as in the blocking and Begin calls; changing
            ' the order in only one of the three places would send mismatched values for that
            ' calling style alone.
            Me.InvokeAsync("fensavo_get_sql_overview_record_no_3_0_T", New Object() {company_id, company_key, username, record_no}, Me.fensavo_get_sql_overview_record_no_3_0_TOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished call of this operation, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_get_sql_overview_record_no_3_0_TOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to this operation's Completed event, nothing is raised
            ' and the outcome is discarded.
            If (Not (Me.fensavo_get_sql_overview_record_no_3_0_TCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is not cast here; the Results array is handed to the event args as
                ' it came back.
                RaiseEvent fensavo_get_sql_overview_record_no_3_0_TCompleted(Me, New fensavo_get_sql_overview_record_no_3_0_TCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_transaction_history_per_day_15_2_26", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_transaction_history_per_day_15_2_26(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal week_number As String) As System.Data.DataSet
            ' The start date, stop date and week number all travel as plain strings with no
            ' client-side parsing or format check, so the server alone decides how they are read.
            ' In the wrapped literal style, each Visual Basic parameter name becomes the name of a
            ' request element.
            Dim results() As Object = Me.Invoke("fensavo_get_transaction_history_per_day_15_2_26", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number})
            ' When the response has no value, the returned DataSet is Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_transaction_history_per_day_15_2_26(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal week_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The six arguments must keep the blocking call's order, because the server matches
            ' them by the element names taken from that method's parameters.
            Return Me.BeginInvoke("fensavo_get_transaction_history_per_day_15_2_26", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_transaction_history_per_day_15_2_26(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any fault for this history query is rethrown here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transaction_history_per_day_15_2_26Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal week_number As String)
            ' This overload adds Nothing as userState and forwards to the full overload, so both
            ' share one completion path.
            Me.fensavo_get_transaction_history_per_day_15_2_26Async(company_id, company_key, machine_id, start_date, stop_date, week_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_transaction_history_per_day_15_2_26Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal week_number As String, ByVal userState As Object)
            ' This callback field is separate from every other operation's, which keeps history
            ' completions from raising another operation's event.
            If (Me.fensavo_get_transaction_history_per_day_15_2_26OperationCompleted Is Nothing) Then
                Me.fensavo_get_transaction_history_per_day_15_2_26OperationCompleted = AddressOf Me.Onfensavo_get_transaction_history_per_day_15_2_26OperationCompleted
            End If
            ' The dates and week number are forwarded unchanged, in the same order as in the other
            ' calling styles.
            Me.InvokeAsync("fensavo_get_transaction_history_per_day_15_2_26", New Object() {company_id, company_key, machine_id, start_date, stop_date, week_number}, Me.fensavo_get_transaction_history_per_day_15_2_26OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_transaction_history_per_day_15_2_26OperationCompleted(ByVal arg As Object)
            ' Without subscribers, a failed history request goes unreported in the event-based
            ' style.
            If (Not (Me.fensavo_get_transaction_history_per_day_15_2_26CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back so a caller that issued several history queries can
                ' tell which one finished.
                RaiseEvent fensavo_get_transaction_history_per_day_15_2_26Completed(Me, New fensavo_get_transaction_history_per_day_15_2_26CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_process_value_log", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_process_value_log(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only the two credential values are sent; this operation takes no machine or user
            ' argument, so any narrowing of the log is decided on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_process_value_log", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_process_value_log(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request body matches the blocking call; only how the response is collected
            ' differs.
            Return Me.BeginInvoke("fensavo_get_machine_process_value_log", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_process_value_log(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing value in the response comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_process_value_logAsync(ByVal company_id As String, ByVal company_key As String)
            ' This forwards with a Nothing userState, so overlapping log requests cannot be told
            ' apart when they complete.
            Me.fensavo_get_machine_process_value_logAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_process_value_logAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_process_value_logOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_process_value_logOperationCompleted = AddressOf Me.Onfensavo_get_machine_process_value_logOperationCompleted
            End If
            ' The two-element array must keep the company id first and the key second, because the
            ' elements are built from the parameters in that order.
            Me.InvokeAsync("fensavo_get_machine_process_value_log", New Object() {company_id, company_key}, Me.fensavo_get_machine_process_value_logOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_process_value_logOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_process_value_logCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The log DataSet remains inside Results until the typed args expose it.
                RaiseEvent fensavo_get_machine_process_value_logCompleted(Me, New fensavo_get_machine_process_value_logCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_stop_reason_is_forced", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_stop_reason_is_forced(ByVal company_id As String, ByVal company_key As String, ByVal strStop_code As String) As Boolean
            ' The stop code is sent as text without trimming or validation, so leading and
            ' trailing spaces reach the server as they are.
            Dim results() As Object = Me.Invoke("fensavo_stop_reason_is_forced", New Object() {company_id, company_key, strStop_code})
            ' Under Visual Basic conversion rules, CType turns a Nothing element into False, so a
            ' missing value in the response reads the same as a stop code that is not forced.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_stop_reason_is_forced(ByVal company_id As String, ByVal company_key As String, ByVal strStop_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This is the Begin form of the stop-code check; its answer is read by the End method.
            Return Me.BeginInvoke("fensavo_stop_reason_is_forced", New Object() {company_id, company_key, strStop_code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_stop_reason_is_forced(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean is unwrapped the same way as in the blocking call, including the False
            ' result for a missing value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_stop_reason_is_forcedAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_code As String)
            ' Passing Nothing as userState means concurrent checks for different stop codes cannot
            ' be matched by UserState; the stop code would have to be tracked separately.
            Me.fensavo_stop_reason_is_forcedAsync(company_id, company_key, strStop_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_stop_reason_is_forcedAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_code As String, ByVal userState As Object)
            If (Me.fensavo_stop_reason_is_forcedOperationCompleted Is Nothing) Then
                Me.fensavo_stop_reason_is_forcedOperationCompleted = AddressOf Me.Onfensavo_stop_reason_is_forcedOperationCompleted
            End If
            ' The stop code is placed third, matching the parameter order of the blocking method.
            Me.InvokeAsync("fensavo_stop_reason_is_forced", New Object() {company_id, company_key, strStop_code}, Me.fensavo_stop_reason_is_forcedOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_stop_reason_is_forcedOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_stop_reason_is_forcedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is not converted here; the typed args receive the raw Results array.
                RaiseEvent fensavo_stop_reason_is_forcedCompleted(Me, New fensavo_stop_reason_is_forcedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_editeable_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_editeable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id limits the request to one machine's editable values, and the DataSet that
            ' comes back is the kind of data the update operations take as ds_new_values.
            Dim results() As Object = Me.Invoke("fensavo_get_editeable_process_values", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_editeable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This takes the same three arguments as the blocking read and returns without waiting
            ' for the response.
            Return Me.BeginInvoke("fensavo_get_editeable_process_values", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_editeable_process_values(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' An empty or absent reply comes back as Nothing, not as an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_editeable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' This forwards with a Nothing userState.
            Me.fensavo_get_editeable_process_valuesAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_editeable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_editeable_process_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_get_editeable_process_valuesOperationCompleted = AddressOf Me.Onfensavo_get_editeable_process_valuesOperationCompleted
            End If
            ' The machine id travels third in the array, matching the blocking method's parameter
            ' order.
            Me.InvokeAsync("fensavo_get_editeable_process_values", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_editeable_process_valuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_editeable_process_valuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_editeable_process_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only subscribers to this operation's Completed event receive the editable-values
                ' result.
                RaiseEvent fensavo_get_editeable_process_valuesCompleted(Me, New fensavo_get_editeable_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_editeable_process_values", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_editeable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer) As String
            ' The DataSet argument is serialized as XML together with its schema, so large tables
            ' make large requests. p_order is sent as an integer, and the operation replies with a
            ' single string.
            Dim results() As Object = Me.Invoke("fensavo_update_editeable_process_values", New Object() {company_id, company_key, machine_id, ds_new_values, p_order})
            ' A Nothing element stays Nothing after the String cast, so callers must handle a
            ' missing reply string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_editeable_process_values(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same five arguments as the blocking update are sent, with the DataSet serialized
            ' when the request is written.
            Return Me.BeginInvoke("fensavo_update_editeable_process_values", New Object() {company_id, company_key, machine_id, ds_new_values, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_editeable_process_values(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Faults from the update are rethrown here; the reply string is returned only on
            ' success.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_editeable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer)
            ' This forwards with a Nothing userState, so several overlapping updates cannot be
            ' matched to their completions by UserState.
            Me.fensavo_update_editeable_process_valuesAsync(company_id, company_key, machine_id, ds_new_values, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_editeable_process_valuesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_update_editeable_process_valuesOperationCompleted Is Nothing) Then
                Me.fensavo_update_editeable_process_valuesOperationCompleted = AddressOf Me.Onfensavo_update_editeable_process_valuesOperationCompleted
            End If
            ' The order of machine id, DataSet and p_order must stay aligned with the blocking
            ' method, because the request elements are built from those parameters in order.
            Me.InvokeAsync("fensavo_update_editeable_process_values", New Object() {company_id, company_key, machine_id, ds_new_values, p_order}, Me.fensavo_update_editeable_process_valuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_editeable_process_valuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_editeable_process_valuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update's reply string reaches handlers through the Results array, next to
                ' any Error.
                RaiseEvent fensavo_update_editeable_process_valuesCompleted(Me, New fensavo_update_editeable_process_valuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_editeable_process_values_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_editeable_process_values_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer) As String
            ' This takes the same parameters as fensavo_update_editeable_process_values and
            ' differs only in the operation name sent. The method the caller picks decides which
            ' server operation handles the update.
            Dim results() As Object = Me.Invoke("fensavo_update_editeable_process_values_3_0_S", New Object() {company_id, company_key, machine_id, ds_new_values, p_order})
            ' The reply is unwrapped the same way as in the plain update method.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_editeable_process_values_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This is the Begin form of the second update operation; pairing it with the End
            ' method of the plain update would not match this operation.
            Return Me.BeginInvoke("fensavo_update_editeable_process_values_3_0_S", New Object() {company_id, company_key, machine_id, ds_new_values, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_editeable_process_values_3_0_S(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault raised by this update operation surfaces at this call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_editeable_process_values_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer)
            ' This forwards with a Nothing userState to the full overload.
            Me.fensavo_update_editeable_process_values_3_0_SAsync(company_id, company_key, machine_id, ds_new_values, p_order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_editeable_process_values_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds_new_values As System.Data.DataSet, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_update_editeable_process_values_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_update_editeable_process_values_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_editeable_process_values_3_0_SOperationCompleted
            End If
            ' This has its own operation name and callback field, so completions of the two update
            ' operations never mix, even when both run at the same time.
            Me.InvokeAsync("fensavo_update_editeable_process_values_3_0_S", New Object() {company_id, company_key, machine_id, ds_new_values, p_order}, Me.fensavo_update_editeable_process_values_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_editeable_process_values_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_editeable_process_values_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only subscribers to this operation's Completed event are told about this update.
                RaiseEvent fensavo_update_editeable_process_values_3_0_SCompleted(Me, New fensavo_update_editeable_process_values_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_multitable_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_multitable_value(ByVal company_id As String, ByVal company_key As String, ByVal table_name As String, ByVal field_name As String) As String
            ' The table and field names are forwarded as free text, so how the value is looked up,
            ' and what comes back for an unknown name, is decided entirely by the server.
            Dim results() As Object = Me.Invoke("fensavo_get_multitable_value", New Object() {company_id, company_key, table_name, field_name})
            ' If the lookup yields no value, this returns Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_multitable_value(ByVal company_id As String, ByVal company_key As String, ByVal table_name As String, ByVal field_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request carries the same four arguments as the blocking read.
            Return Me.BeginInvoke("fensavo_get_multitable_value", New Object() {company_id, company_key, table_name, field_name}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_multitable_value(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The single string result is unwrapped here once the call finishes.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_multitable_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal table_name As String, ByVal field_name As String)
            ' This forwards with a Nothing userState, so concurrent reads of different fields must
            ' be matched by other means.
            Me.fensavo_get_multitable_valueAsync(company_id, company_key, table_name, field_name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_multitable_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal table_name As String, ByVal field_name As String, ByVal userState As Object)
            If (Me.fensavo_get_multitable_valueOperationCompleted Is Nothing) Then
                Me.fensavo_get_multitable_valueOperationCompleted = AddressOf Me.Onfensavo_get_multitable_valueOperationCompleted
            End If
            ' The table and field names must keep their order; swapping them would look up a
            ' different value.
            Me.InvokeAsync("fensavo_get_multitable_value", New Object() {company_id, company_key, table_name, field_name}, Me.fensavo_get_multitable_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_multitable_valueOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_multitable_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string value stays in Results until the typed args read it.
                RaiseEvent fensavo_get_multitable_valueCompleted(Me, New fensavo_get_multitable_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_multitable_value", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_multitable_value(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strTable_name As String, ByVal strField_name As String, ByVal strValue As String, ByVal strDescription As String) As String
            ' Unlike the other operations, these parameters carry a str prefix. Because wrapped
            ' literal requests take element names from the parameter names, the request uses those
            ' prefixed names, and renaming the parameters would change the message the server
            ' receives.
            Dim results() As Object = Me.Invoke("fensavo_set_multitable_value", New Object() {strCompany_id, strCompany_key, strTable_name, strField_name, strValue, strDescription})
            ' The reply string is returned as sent; this code attaches no meaning to it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_set_multitable_value(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strTable_name As String, ByVal strField_name As String, ByVal strValue As String, ByVal strDescription As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All six values, including the description, are sent in the same order as in the
            ' blocking call.
            Return Me.BeginInvoke("fensavo_set_multitable_value", New Object() {strCompany_id, strCompany_key, strTable_name, strField_name, strValue, strDescription}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_set_multitable_value(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing reply comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_multitable_valueAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strTable_name As String, ByVal strField_name As String, ByVal strValue As String, ByVal strDescription As String)
            ' This forwards with a Nothing userState.
            Me.fensavo_set_multitable_valueAsync(strCompany_id, strCompany_key, strTable_name, strField_name, strValue, strDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_set_multitable_valueAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strTable_name As String, ByVal strField_name As String, ByVal strValue As String, ByVal strDescription As String, ByVal userState As Object)
            ' This is lazy setup of the callback for writing multitable values, kept apart from
            ' the read operation's field.
            If (Me.fensavo_set_multitable_valueOperationCompleted Is Nothing) Then
                Me.fensavo_set_multitable_valueOperationCompleted = AddressOf Me.Onfensavo_set_multitable_valueOperationCompleted
            End If
            ' The value and description come last; swapping them in any calling style would store
            ' the description as the value.
            Me.InvokeAsync("fensavo_set_multitable_value", New Object() {strCompany_id, strCompany_key, strTable_name, strField_name, strValue, strDescription}, Me.fensavo_set_multitable_valueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_multitable_valueOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_multitable_valueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before trusting the reply string of this write.
                RaiseEvent fensavo_set_multitable_valueCompleted(Me, New fensavo_set_multitable_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_overview_character_size", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_overview_character_size(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal character_size As String) As System.Data.DataSet
            ' Although this operation updates a setting, it replies with a DataSet rather than a
            ' status string. The character size is sent as a string and is not parsed on the
            ' client.
            Dim results() As Object = Me.Invoke("fensavo_update_overview_character_size", New Object() {company_id, company_key, username, character_size})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_overview_character_size(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal character_size As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The arguments match the blocking call; the DataSet is returned by the End method.
            Return Me.BeginInvoke("fensavo_update_overview_character_size", New Object() {company_id, company_key, username, character_size}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_overview_character_size(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault from the update is rethrown here; otherwise the returned DataSet, possibly
            ' Nothing, is handed back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_overview_character_sizeAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal character_size As String)
            ' This forwards with a Nothing userState.
            Me.fensavo_update_overview_character_sizeAsync(company_id, company_key, username, character_size, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_overview_character_sizeAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal character_size As String, ByVal userState As Object)
            If (Me.fensavo_update_overview_character_sizeOperationCompleted Is Nothing) Then
                Me.fensavo_update_overview_character_sizeOperationCompleted = AddressOf Me.Onfensavo_update_overview_character_sizeOperationCompleted
            End If
            ' The username is placed before the character size, matching the parameter order of
            ' the blocking method.
            Me.InvokeAsync("fensavo_update_overview_character_size", New Object() {company_id, company_key, username, character_size}, Me.fensavo_update_overview_character_sizeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_overview_character_sizeOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the DataSet returned by this update is discarded.
            If (Not (Me.fensavo_update_overview_character_sizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet returned by the update reaches handlers only through the Results
                ' array, unconverted.
                RaiseEvent fensavo_update_overview_character_sizeCompleted(Me, New fensavo_update_overview_character_sizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
