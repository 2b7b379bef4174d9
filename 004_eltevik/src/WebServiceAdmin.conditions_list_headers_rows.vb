' Client proxy methods on WebServiceAdmin that call remote SOAP operations for stop reasons,
' conditions, and list headers and rows. They run on top of the inherited SoapHttpClientProtocol.
' Most operations come in three forms: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based form through InvokeAsync. Every form passes the
' operation name and an object array whose order must match the method's parameters, and every
' request array begins with company_id and company_key. Each event-based operation keeps one
' completion delegate in an instance field, created on first use. A matching private handler turns
' the library's completion arguments into a typed Completed event, raised only when a handler is
' attached.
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
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_auto_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal multi_select_link As Integer, ByVal dsMultiselect As System.Data.DataSet)
            ' Forwards with Nothing as userState, so the Completed event reports UserState as
            ' Nothing and cannot tell concurrent calls of this operation apart by state.
            Me.fensavo_update_auto_stopreasons_16_1_97Async(company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, record_no, multi_select_link, dsMultiselect, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_auto_stopreasons_16_1_97Async(ByVal company_id As String, ByVal company_key As String, ByVal set_stopreason As String, ByVal verify_from_time As String, ByVal verify_to_time As String, ByVal rule_applied As String, ByVal record_no As Integer, ByVal multi_select_link As Integer, ByVal dsMultiselect As System.Data.DataSet, ByVal userState As Object)
            ' The completion delegate is created only on the first async call on this instance.
            ' Later calls reuse the same delegate, so every completion of this operation goes to
            ' the handler below.
            If (Me.fensavo_update_auto_stopreasons_16_1_97OperationCompleted Is Nothing) Then
                Me.fensavo_update_auto_stopreasons_16_1_97OperationCompleted = AddressOf Me.Onfensavo_update_auto_stopreasons_16_1_97OperationCompleted
            End If
            ' The nine values go in the order of the method's parameters. record_no and
            ' multi_select_link are boxed as Integer, and dsMultiselect is sent as a DataSet.
            ' Reordering the array would pair values with the wrong parameters. The call returns
            ' at once, and the outcome arrives only through the completion delegate.
            Me.InvokeAsync("fensavo_update_auto_stopreasons_16_1_97", New Object() {company_id, company_key, set_stopreason, verify_from_time, verify_to_time, rule_applied, record_no, multi_select_link, dsMultiselect}, Me.fensavo_update_auto_stopreasons_16_1_97OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. arg
        ''' is typed Object because SendOrPostCallback takes Object.
        ''' </summary>
        Private Sub Onfensavo_update_auto_stopreasons_16_1_97OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the event's backing field is Nothing, so the outcome,
            ' including any error, is dropped without notice.
            If (Not (Me.fensavo_update_auto_stopreasons_16_1_97CompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A handler should
                ' check Error and Cancelled before using the result.
                RaiseEvent fensavo_update_auto_stopreasons_16_1_97Completed(Me, New fensavo_update_auto_stopreasons_16_1_97CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_conditions", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_conditions(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal dsCondition_line As System.Data.DataSet) As Boolean
            ' Blocks until the response arrives. Invoke finds this method by the name string, so
            ' the string must equal the method name that carries the SoapDocumentMethod attribute.
            ' A server fault comes back as an exception here, not as False.
            Dim results() As Object = Me.Invoke("fensavo_update_conditions", New Object() {company_id, company_key, record_link, dsCondition_line})
            ' With the wrapped parameter style, the return value is the first element of the
            ' result array, so element 0 holds the Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_conditions(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal dsCondition_line As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This returns at once. The result and any fault are obtained only by passing the
            ' returned IAsyncResult to Endfensavo_update_conditions.
            Return Me.BeginInvoke("fensavo_update_conditions", New Object() {company_id, company_key, record_link, dsCondition_line}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_conditions(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits if the request has not finished yet. Any fault from the call is thrown here
            ' rather than from Beginfensavo_update_conditions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unboxes element 0 as the Boolean return, the same way the blocking form does.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal dsCondition_line As System.Data.DataSet)
            ' Shorthand overload that forwards with a Nothing userState.
            Me.fensavo_update_conditionsAsync(company_id, company_key, record_link, dsCondition_line, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal dsCondition_line As System.Data.DataSet, ByVal userState As Object)
            ' Binds the completion delegate once; every later async call of this operation on this
            ' instance shares it.
            If (Me.fensavo_update_conditionsOperationCompleted Is Nothing) Then
                Me.fensavo_update_conditionsOperationCompleted = AddressOf Me.Onfensavo_update_conditionsOperationCompleted
            End If
            ' Example: record_link 12 with a DataSet of condition lines is sent as {company_id,
            ' company_key, 12, dsCondition_line}. userState is handed back unchanged in the
            ' Completed event arguments, so callers can match each completion to its request.
            Me.InvokeAsync("fensavo_update_conditions", New Object() {company_id, company_key, record_link, dsCondition_line}, Me.fensavo_update_conditionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called through the delegate set at the first fensavo_update_conditionsAsync call.
        ''' </summary>
        Private Sub Onfensavo_update_conditionsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed, so an unobserved failure is
            ' lost.
            If (Not (Me.fensavo_update_conditionsCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the same four values; a Boolean result is only
                ' meaningful when Error is Nothing and Cancelled is False.
                RaiseEvent fensavo_update_conditionsCompleted(Me, New fensavo_update_conditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/dratenex_get_all_stop_reason_list_3_0_N", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dratenex_get_all_stop_reason_list_3_0_N(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two leading strings. If element 0 comes back as Nothing, the cast
            ' below returns Nothing rather than throwing, so callers should check before reading
            ' tables.
            Dim results() As Object = Me.Invoke("dratenex_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Begindratenex_get_all_stop_reason_list_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Example: passing a callback and a form object as asyncState gives that callback an
            ' IAsyncResult whose AsyncState is the same object. That result is then handed to
            ' Enddratenex_get_all_stop_reason_list_3_0_N.
            Return Me.BeginInvoke("dratenex_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Enddratenex_get_all_stop_reason_list_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' asyncResult must come from Begindratenex_get_all_stop_reason_list_3_0_N. A
            ' result from another operation carries a different return type.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A non-DataSet element 0 makes CType throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub dratenex_get_all_stop_reason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a Nothing userState.
            Me.dratenex_get_all_stop_reason_list_3_0_NAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub dratenex_get_all_stop_reason_list_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' One-time lazy binding of this operation's completion delegate for this proxy
            ' instance.
            If (Me.dratenex_get_all_stop_reason_list_3_0_NOperationCompleted Is Nothing) Then
                Me.dratenex_get_all_stop_reason_list_3_0_NOperationCompleted = AddressOf Me.Ondratenex_get_all_stop_reason_list_3_0_NOperationCompleted
            End If
            ' Two-element request; the result reaches callers only through
            ' dratenex_get_all_stop_reason_list_3_0_NCompleted.
            Me.InvokeAsync("dratenex_get_all_stop_reason_list_3_0_N", New Object() {company_id, company_key}, Me.dratenex_get_all_stop_reason_list_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for the event-based form of this operation.
        ''' </summary>
        Private Sub Ondratenex_get_all_stop_reason_list_3_0_NOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no visible error.
            If (Not (Me.dratenex_get_all_stop_reason_list_3_0_NCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the result array, error, cancel flag and state in this operation's own
                ' event arguments type.
                RaiseEvent dratenex_get_all_stop_reason_list_3_0_NCompleted(Me, New dratenex_get_all_stop_reason_list_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_admin_auto_stopreasons_get_when_stopre"& _ 
            "asons", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_admin_auto_stopreasons_get_when_stopreasons(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The action URI in the attribute above is written as two joined literals but forms
            ' one string ending in this same operation name. The name passed to Invoke must still
            ' match the method name exactly.
            Dim results() As Object = Me.Invoke("fensavo_admin_auto_stopreasons_get_when_stopreasons", New Object() {company_id, company_key})
            ' Element 0 of the result array is the returned DataSet, or Nothing when the response
            ' element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_admin_auto_stopreasons_get_when_stopreasons(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element request as the blocking form; nothing is sent back until the End
            ' method is called or the callback fires.
            Return Me.BeginInvoke("fensavo_admin_auto_stopreasons_get_when_stopreasons", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_admin_auto_stopreasons_get_when_stopreasons(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until completion and rethrows any fault raised during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet, as the blocking form does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_auto_stopreasons_get_when_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_admin_auto_stopreasons_get_when_stopreasonsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_admin_auto_stopreasons_get_when_stopreasonsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the completion delegate only once per proxy instance.
            If (Me.fensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted Is Nothing) Then
                Me.fensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted = AddressOf Me.Onfensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted
            End If
            ' Starts the request and returns at once; the DataSet arrives in the Completed event's
            ' arguments.
            Me.InvokeAsync("fensavo_admin_auto_stopreasons_get_when_stopreasons", New Object() {company_id, company_key}, Me.fensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of the event-based call, successful or not.
        ''' </summary>
        Private Sub Onfensavo_admin_auto_stopreasons_get_when_stopreasonsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result is discarded.
            If (Not (Me.fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion values into the typed event arguments.
                RaiseEvent fensavo_admin_auto_stopreasons_get_when_stopreasonsCompleted(Me, New fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_list_header", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_header(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Requests only the two leading strings; any filtering of headers is done by the
            ' service, not here.
            Dim results() As Object = Me.Invoke("fensavo_get_list_header", New Object() {company_id, company_key})
            ' Returns element 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_list_header(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Example: the request array is {company_id, company_key}, and the returned
            ' IAsyncResult must go to Endfensavo_get_list_header.
            Return Me.BeginInvoke("fensavo_get_list_header", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_list_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and surfaces any fault as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_list_headerAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_list_headerAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy one-time binding of this operation's completion delegate.
            If (Me.fensavo_get_list_headerOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_headerOperationCompleted = AddressOf Me.Onfensavo_get_list_headerOperationCompleted
            End If
            ' Two-element request; the result comes back through fensavo_get_list_headerCompleted.
            Me.InvokeAsync("fensavo_get_list_header", New Object() {company_id, company_key}, Me.fensavo_get_list_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_get_list_headerAsync.
        ''' </summary>
        Private Sub Onfensavo_get_list_headerOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is dropped.
            If (Not (Me.fensavo_get_list_headerCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged.
                RaiseEvent fensavo_get_list_headerCompleted(Me, New fensavo_get_list_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_get_list_rows", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_rows(ByVal company_id As String, ByVal company_key As String, ByVal list_record_no As Integer) As System.Data.DataSet
            ' Example: list_record_no 7 sends {company_id, company_key, 7}; the integer is the
            ' only selector besides the two leading strings.
            Dim results() As Object = Me.Invoke("fensavo_get_list_rows", New Object() {company_id, company_key, list_record_no})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_list_rows(ByVal company_id As String, ByVal company_key As String, ByVal list_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking form, in the same order.
            Return Me.BeginInvoke("fensavo_get_list_rows", New Object() {company_id, company_key, list_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_list_rows(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until done and rethrows any call fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_list_rowsAsync(ByVal company_id As String, ByVal company_key As String, ByVal list_record_no As Integer)
            ' Forwards with a Nothing userState.
            Me.fensavo_get_list_rowsAsync(company_id, company_key, list_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_list_rowsAsync(ByVal company_id As String, ByVal company_key As String, ByVal list_record_no As Integer, ByVal userState As Object)
            ' Binds the completion delegate on first use only.
            If (Me.fensavo_get_list_rowsOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_rowsOperationCompleted = AddressOf Me.Onfensavo_get_list_rowsOperationCompleted
            End If
            ' Three-element request; the result comes back through fensavo_get_list_rowsCompleted.
            Me.InvokeAsync("fensavo_get_list_rows", New Object() {company_id, company_key, list_record_no}, Me.fensavo_get_list_rowsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_get_list_rowsAsync.
        ''' </summary>
        Private Sub Onfensavo_get_list_rowsOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.fensavo_get_list_rowsCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values into the typed arguments for this operation.
                RaiseEvent fensavo_get_list_rowsCompleted(Me, New fensavo_get_list_rowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_list_header", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_list_header(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal multi_select As Boolean) As System.Data.DataSet
            ' The Boolean multi_select is boxed and sent after description. Example: {company_id,
            ' company_key, description, True}. No record number is sent for a create.
            Dim results() As Object = Me.Invoke("fensavo_create_list_header", New Object() {company_id, company_key, description, multi_select})
            ' The result is a DataSet, not a Boolean, so the caller reads the outcome from the
            ' returned data.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_list_header(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal multi_select As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-element array; callback and asyncState are not part of the request.
            Return Me.BeginInvoke("fensavo_create_list_header", New Object() {company_id, company_key, description, multi_select}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_list_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal multi_select As Boolean)
            ' Forwards with a Nothing userState.
            Me.fensavo_create_list_headerAsync(company_id, company_key, description, multi_select, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal multi_select As Boolean, ByVal userState As Object)
            ' One completion delegate per instance, created on first use.
            If (Me.fensavo_create_list_headerOperationCompleted Is Nothing) Then
                Me.fensavo_create_list_headerOperationCompleted = AddressOf Me.Onfensavo_create_list_headerOperationCompleted
            End If
            ' Four-element request; the result comes back through
            ' fensavo_create_list_headerCompleted.
            Me.InvokeAsync("fensavo_create_list_header", New Object() {company_id, company_key, description, multi_select}, Me.fensavo_create_list_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_create_list_headerAsync.
        ''' </summary>
        Private Sub Onfensavo_create_list_headerOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification.
            If (Not (Me.fensavo_create_list_headerCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged.
                RaiseEvent fensavo_create_list_headerCompleted(Me, New fensavo_create_list_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_delete_list_header", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_list_header(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Example: record_no 7 sends {company_id, company_key, 7}. This delete returns a
            ' DataSet rather than the Boolean that fensavo_update_conditions returns.
            Dim results() As Object = Me.Invoke("fensavo_delete_list_header", New Object() {company_id, company_key, record_no})
            ' Element 0 cast to DataSet; Nothing stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_list_header(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three-element array in the same order as the blocking call.
            Return Me.BeginInvoke("fensavo_delete_list_header", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_list_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until done and surfaces any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Forwards with a Nothing userState.
            Me.fensavo_delete_list_headerAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Binds the completion delegate once per instance.
            If (Me.fensavo_delete_list_headerOperationCompleted Is Nothing) Then
                Me.fensavo_delete_list_headerOperationCompleted = AddressOf Me.Onfensavo_delete_list_headerOperationCompleted
            End If
            ' Three-element request; the result comes back through
            ' fensavo_delete_list_headerCompleted.
            Me.InvokeAsync("fensavo_delete_list_header", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_list_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_delete_list_headerAsync.
        ''' </summary>
        Private Sub Onfensavo_delete_list_headerOperationCompleted(ByVal arg As Object)
            ' Without a handler the completion is ignored.
            If (Not (Me.fensavo_delete_list_headerCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values into the typed event arguments.
                RaiseEvent fensavo_delete_list_headerCompleted(Me, New fensavo_delete_list_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_update_list_header", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_list_header(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal multi_select As Boolean) As System.Data.DataSet
            ' Unlike the create call, record_no comes third, ahead of description and
            ' multi_select. Example: {company_id, company_key, 7, description, False}, five
            ' elements in all.
            Dim results() As Object = Me.Invoke("fensavo_update_list_header", New Object() {company_id, company_key, record_no, description, multi_select})
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_list_header(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal multi_select As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five-element array matching the blocking call's order.
            Return Me.BeginInvoke("fensavo_update_list_header", New Object() {company_id, company_key, record_no, description, multi_select}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_list_header(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal multi_select As Boolean)
            ' Forwards with a Nothing userState.
            Me.fensavo_update_list_headerAsync(company_id, company_key, record_no, description, multi_select, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_list_headerAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal multi_select As Boolean, ByVal userState As Object)
            ' Lazy one-time delegate binding for this operation.
            If (Me.fensavo_update_list_headerOperationCompleted Is Nothing) Then
                Me.fensavo_update_list_headerOperationCompleted = AddressOf Me.Onfensavo_update_list_headerOperationCompleted
            End If
            ' Five-element request; the result comes back through
            ' fensavo_update_list_headerCompleted.
            Me.InvokeAsync("fensavo_update_list_header", New Object() {company_id, company_key, record_no, description, multi_select}, Me.fensavo_update_list_headerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_update_list_headerAsync.
        ''' </summary>
        Private Sub Onfensavo_update_list_headerOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.fensavo_update_list_headerCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values into the typed arguments.
                RaiseEvent fensavo_update_list_headerCompleted(Me, New fensavo_update_list_headerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_list_row", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_list_row(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String) As System.Data.DataSet
            ' Example: list_record_link 7 with text "A" and value "1" sends {company_id,
            ' company_key, 7, "A", "1"}. text and value are both strings, so swapping them would
            ' still compile but send the wrong data.
            Dim results() As Object = Me.Invoke("fensavo_create_list_row", New Object() {company_id, company_key, list_record_link, text, value})
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_list_row(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five-element array in the blocking call's order.
            Return Me.BeginInvoke("fensavo_create_list_row", New Object() {company_id, company_key, list_record_link, text, value}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_list_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until complete and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String)
            ' Forwards with a Nothing userState.
            Me.fensavo_create_list_rowAsync(company_id, company_key, list_record_link, text, value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal userState As Object)
            ' Creates this operation's completion delegate on first use.
            If (Me.fensavo_create_list_rowOperationCompleted Is Nothing) Then
                Me.fensavo_create_list_rowOperationCompleted = AddressOf Me.Onfensavo_create_list_rowOperationCompleted
            End If
            ' Five-element request; the result comes back through
            ' fensavo_create_list_rowCompleted.
            Me.InvokeAsync("fensavo_create_list_row", New Object() {company_id, company_key, list_record_link, text, value}, Me.fensavo_create_list_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_create_list_rowAsync.
        ''' </summary>
        Private Sub Onfensavo_create_list_rowOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.fensavo_create_list_rowCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged.
                RaiseEvent fensavo_create_list_rowCompleted(Me, New fensavo_create_list_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_list_row_20_0_10", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_list_row_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer) As System.Data.DataSet
            ' This is a separate service operation from fensavo_create_list_row. It appends
            ' use_sql_query and sql_query_record_no after value, so the array must keep them last
            ' and in this order.
            Dim results() As Object = Me.Invoke("fensavo_create_list_row_20_0_10", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no})
            ' Casts element 0 to DataSet, the same way as the shorter operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_list_row_20_0_10(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven-element array; the Boolean and the Integer stay in sixth and seventh place.
            Return Me.BeginInvoke("fensavo_create_list_row_20_0_10", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_list_row_20_0_10(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts element 0 to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_row_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer)
            ' Forwards with a Nothing userState.
            Me.fensavo_create_list_row_20_0_10Async(company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_list_row_20_0_10Async(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal userState As Object)
            ' Uses its own completion delegate field, separate from fensavo_create_list_row's, so
            ' each operation's completions raise their own event.
            If (Me.fensavo_create_list_row_20_0_10OperationCompleted Is Nothing) Then
                Me.fensavo_create_list_row_20_0_10OperationCompleted = AddressOf Me.Onfensavo_create_list_row_20_0_10OperationCompleted
            End If
            ' Seven-element request; the result comes back through
            ' fensavo_create_list_row_20_0_10Completed.
            Me.InvokeAsync("fensavo_create_list_row_20_0_10", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no}, Me.fensavo_create_list_row_20_0_10OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for fensavo_create_list_row_20_0_10Async.
        ''' </summary>
        Private Sub Onfensavo_create_list_row_20_0_10OperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing is attached.
            If (Not (Me.fensavo_create_list_row_20_0_10CompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values into the typed arguments.
                RaiseEvent fensavo_create_list_row_20_0_10Completed(Me, New fensavo_create_list_row_20_0_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.example/adminws/fensavo_create_list_row_21_11_0", RequestNamespace:="http://fensavolocal.example/adminws/", ResponseNamespace:="http://fensavolocal.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_list_row_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal list_record_link As Integer, ByVal text As String, ByVal value As String, ByVal use_sql_query As Boolean, ByVal sql_query_record_no As Integer, ByVal status As Integer) As System.Data.DataSet
            ' A third distinct operation that adds status as an eighth value after
            ' sql_query_record_no. Example: text "A", value "1", use_sql_query False,
            ' sql_query_record_no 0, status 1 gives an array ending {"A", "1", False, 0, 1}.
            Dim results() As Object = Me.Invoke("fensavo_create_list_row_21_11_0", New Object() {company_id, company_key, list_record_link, text, value, use_sql_query, sql_query_record_no, status})
            ' Element 0 is the returned DataSet; if it is Nothing, the cast returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
