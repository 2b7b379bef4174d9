' Calls a remote SOAP service through the Invoke, BeginInvoke and InvokeAsync methods of
' SoapHttpClientProtocol, for card and document printing, login lookup by domain user, stored-data
' lists, undoing a cancellation, part lookup, machine notes and detail planning. An operation is
' offered in up to three call styles: a blocking method that carries the SOAP attribute, a
' Begin/End pair, and an Async overload pair whose private completion handler raises a Completed
' event. Each shown style passes the same operation name string, so the blocking method's
' attribute and parameter list define the XML for all of them. State shared across calls is one
' lazily built completion delegate per operation plus that operation's event handlers. An End call
' needs the IAsyncResult from its Begin call, and a Completed handler must be attached before an
' Async call ends or its outcome is lost.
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
        ''' Event-based form: returns at once, and the outcome arrives only through the
        ''' fensavo_print_green_cardCompleted event, never as a return value or an exception from
        ''' this call.
        ''' </summary>
        Public Overloads Sub fensavo_print_green_cardAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal default_green_printer As String, ByVal userState As Object)
            ' The delegate is created on the first event-based call and the same instance is
            ' reused for every later one. It only ever points at the private handler below, so no
            ' per-call state is kept in it.
            If (Me.fensavo_print_green_cardOperationCompleted Is Nothing) Then
                Me.fensavo_print_green_cardOperationCompleted = AddressOf Me.Onfensavo_print_green_cardOperationCompleted
            End If
            ' Argument order must match the parameter order of fensavo_print_green_card, because
            ' the array is serialized by position against that method's signature. userState comes
            ' back unchanged in the event arguments, so a handler can tell overlapping calls
            ' apart.
            Me.InvokeAsync("fensavo_print_green_card", New Object() {company_id, company_key, machine_id, card_no, default_green_printer}, Me.fensavo_print_green_cardOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_print_green_cardOperationCompleted(ByVal arg As Object)
            ' This test reads the hidden backing field VB creates for the
            ' fensavo_print_green_cardCompleted event. With no handler attached, the reply and any
            ' error it carries are dropped without notice. Renaming the event means renaming this
            ' field reference too.
            If (Not (Me.fensavo_print_green_cardCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the base class builds when the request
                ' ends. The cast throws InvalidCastException for any other object, so this method
                ' is only meant to be reached through the delegate handed to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised even when the call failed or was cancelled, because Error
                ' and Cancelled are copied alongside Results without any filtering. A handler
                ' should check them before touching the reply data.
                RaiseEvent fensavo_print_green_cardCompleted(Me, New fensavo_print_green_cardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string becomes the SOAPAction header. Literal use with Wrapped style places
        ''' the arguments inside one element named after the operation, in the request namespace.
        ''' Each argument is a child element named after its VB parameter, so renaming card_no or
        ''' any other parameter here changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_print_sf161_documents", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_print_sf161_documents(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            ' Invoke blocks the calling thread until the reply arrives or the proxy's timeout
            ' passes. The base class finds this method by the name string to read its attribute
            ' and parameter types, so the string must stay equal to the method name. The Begin and
            ' Async forms pass the same string and so rely on this method's description as well.
            Dim results() As Object = Me.Invoke("fensavo_print_sf161_documents", New Object() {company_id, company_key, machine_id, card_no})
            ' results(0) is the deserialized return value. A SOAP fault has already been thrown by
            ' Invoke as SoapException, so reaching this line means a reply was parsed. If the
            ' value is Nothing, VB's CType turns it into False rather than throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is started. callback runs when the request ends, and
        ''' asyncState can be read from the returned IAsyncResult. Errors from the request do not
        ''' surface here; they surface from Endfensavo_print_sf161_documents.
        ''' </summary>
        Public Function Beginfensavo_print_sf161_documents(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_print_sf161_documents", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from Beginfensavo_print_sf161_documents. EndInvoke waits
        ''' if the call is still running, then throws any fault or transport error the request met.
        ''' Error handling therefore belongs around this call, not around the Begin call.
        ''' </summary>
        Public Function Endfensavo_print_sf161_documents(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_print_sf161_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            ' Shorthand for the overload below with userState Nothing, so every call made this way
            ' reaches the Completed event with the same Nothing as its UserState.
            Me.fensavo_print_sf161_documentsAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_print_sf161_documentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            ' Built lazily on first use and kept for every later call, so repeated Async calls
            ' share one delegate instead of allocating a new one each time.
            If (Me.fensavo_print_sf161_documentsOperationCompleted Is Nothing) Then
                Me.fensavo_print_sf161_documentsOperationCompleted = AddressOf Me.Onfensavo_print_sf161_documentsOperationCompleted
            End If
            ' InvokeAsync returns at once. It later runs the delegate through the asynchronous
            ' operation it opens for this call, which posts it to the synchronization context that
            ' was current when the call was made. When the call is started from a Windows Forms or
            ' WPF UI thread, the Completed event is therefore raised back on that thread.
            Me.InvokeAsync("fensavo_print_sf161_documents", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_print_sf161_documentsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_print_sf161_documentsOperationCompleted(ByVal arg As Object)
            ' The event's compiler-made field is read directly, so the event-args object below is
            ' built only when at least one handler is attached.
            If (Not (Me.fensavo_print_sf161_documentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over without conversion, together with Error,
                ' Cancelled and UserState exactly as the base class reported them.
                RaiseEvent fensavo_print_sf161_documentsCompleted(Me, New fensavo_print_sf161_documentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations in this group, the request carries no company_id or
        ''' company_key. It sends only one string, under the element name strDomain_user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_login_info_for_domain_user", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_login_info_for_domain_user(ByVal strDomain_user As String) As System.Data.DataSet
            ' XmlSerializer reads the reply into a new DataSet whose tables and columns come from
            ' the reply itself. CType returns Nothing when results(0) is Nothing and throws
            ' InvalidCastException for any value that is not a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_login_info_for_domain_user", New Object() {strDomain_user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the lookup without blocking. The strDomain_user value is fixed into the argument
        ''' array at this point, so reassigning the caller's variable afterwards does not change the
        ''' request.
        ''' </summary>
        Public Function Beginfensavo_get_login_info_for_domain_user(ByVal strDomain_user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_login_info_for_domain_user", New Object() {strDomain_user}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the lookup started by Beginfensavo_get_login_info_for_domain_user and rethrows
        ''' its error if it failed. Otherwise the reply is converted to a DataSet the same way as in
        ''' the blocking form.
        ''' </summary>
        Public Function Endfensavo_get_login_info_for_domain_user(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the two-argument overload, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_login_info_for_domain_userAsync(ByVal strDomain_user As String)
            Me.fensavo_get_login_info_for_domain_userAsync(strDomain_user, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_login_info_for_domain_userAsync(ByVal strDomain_user As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so completion of the login lookup never
            ' runs another operation's handler, even when several calls overlap.
            If (Me.fensavo_get_login_info_for_domain_userOperationCompleted Is Nothing) Then
                Me.fensavo_get_login_info_for_domain_userOperationCompleted = AddressOf Me.Onfensavo_get_login_info_for_domain_userOperationCompleted
            End If
            ' The argument array has one element, matching the single parameter of
            ' fensavo_get_login_info_for_domain_user. Adding a parameter there means adding it
            ' here, in the Begin form and in both overloads, in the same position.
            Me.InvokeAsync("fensavo_get_login_info_for_domain_user", New Object() {strDomain_user}, Me.fensavo_get_login_info_for_domain_userOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_login_info_for_domain_userOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the login reply from this call is not kept anywhere on
            ' the proxy.
            If (Not (Me.fensavo_get_login_info_for_domain_userCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply DataSet is not unpacked here. Handlers reach it through the event
                ' args, which are built from the same Results array the blocking Invoke would have
                ' returned.
                RaiseEvent fensavo_get_login_info_for_domain_userCompleted(Me, New fensavo_get_login_info_for_domain_userCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet argument is serialized whole into the request body, schema and rows
        ''' together, so its size drives the size of the request. Nothing here checks it for Nothing
        ''' or looks at which tables it holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_list_of_stored_data_by_type", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_of_stored_data_by_type(ByVal company_id As String, ByVal company_key As String, ByVal dsFile_extensions As System.Data.DataSet) As System.Data.DataSet
            ' company_id and company_key go first, as in most operations here, followed by the
            ' extensions DataSet. The reply is a separate DataSet built by the serializer, not the
            ' one passed in.
            Dim results() As Object = Me.Invoke("fensavo_get_list_of_stored_data_by_type", New Object() {company_id, company_key, dsFile_extensions})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same request. callback and asyncState behave as in the other
        ''' Begin methods of this class.
        ''' </summary>
        Public Function Beginfensavo_get_list_of_stored_data_by_type(ByVal company_id As String, ByVal company_key As String, ByVal dsFile_extensions As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_list_of_stored_data_by_type", New Object() {company_id, company_key, dsFile_extensions}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request finishes. It then rethrows any failure, or returns the reply as
        ''' a DataSet, which is Nothing when the reply value is Nothing.
        ''' </summary>
        Public Function Endfensavo_get_list_of_stored_data_by_type(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the four-argument overload, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_list_of_stored_data_by_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsFile_extensions As System.Data.DataSet)
            Me.fensavo_get_list_of_stored_data_by_typeAsync(company_id, company_key, dsFile_extensions, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_list_of_stored_data_by_typeAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsFile_extensions As System.Data.DataSet, ByVal userState As Object)
            ' A separate delegate from the _single variant, so results of the two list calls never
            ' cross over even when both are running.
            If (Me.fensavo_get_list_of_stored_data_by_typeOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_of_stored_data_by_typeOperationCompleted = AddressOf Me.Onfensavo_get_list_of_stored_data_by_typeOperationCompleted
            End If
            ' The three values keep the same positions as in the blocking form; the serializer
            ' writes them against that method's parameter list.
            Me.InvokeAsync("fensavo_get_list_of_stored_data_by_type", New Object() {company_id, company_key, dsFile_extensions}, Me.fensavo_get_list_of_stored_data_by_typeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_list_of_stored_data_by_typeOperationCompleted(ByVal arg As Object)
            ' Skips building the event args entirely when nobody is listening.
            If (Not (Me.fensavo_get_list_of_stored_data_by_typeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancelled flag and any error reach the handler here instead of being thrown,
                ' because this method runs after the request has already ended.
                RaiseEvent fensavo_get_list_of_stored_data_by_typeCompleted(Me, New fensavo_get_list_of_stored_data_by_typeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of fensavo_get_list_of_stored_data_by_type that takes one file_extension
        ''' string instead of a DataSet of extensions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_list_of_stored_data_by_type_single", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_list_of_stored_data_by_type_single(ByVal company_id As String, ByVal company_key As String, ByVal file_extension As String) As System.Data.DataSet
            ' The SOAPAction and wrapper element end in _single, so the service tells this call
            ' apart from the DataSet form even though both send company_id and company_key first.
            ' The single extension goes out as plain text under the element file_extension.
            Dim results() As Object = Me.Invoke("fensavo_get_list_of_stored_data_by_type_single", New Object() {company_id, company_key, file_extension})
            ' Converted with CType as in the DataSet form: Nothing stays Nothing, and any
            ' non-DataSet value throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_list_of_stored_data_by_type_single(ByVal company_id As String, ByVal company_key As String, ByVal file_extension As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. The three strings are captured in the array now, in the same
            ' order as the blocking method.
            Return Me.BeginInvoke("fensavo_get_list_of_stored_data_by_type_single", New Object() {company_id, company_key, file_extension}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_list_of_stored_data_by_type_single(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows the request's error, if any, before the DataSet conversion is attempted.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_list_of_stored_data_by_type_singleAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_extension As String)
            ' Same as the four-argument overload, with Nothing as userState.
            Me.fensavo_get_list_of_stored_data_by_type_singleAsync(company_id, company_key, file_extension, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_list_of_stored_data_by_type_singleAsync(ByVal company_id As String, ByVal company_key As String, ByVal file_extension As String, ByVal userState As Object)
            ' Built once and reused by every later call of this operation.
            If (Me.fensavo_get_list_of_stored_data_by_type_singleOperationCompleted Is Nothing) Then
                Me.fensavo_get_list_of_stored_data_by_type_singleOperationCompleted = AddressOf Me.Onfensavo_get_list_of_stored_data_by_type_singleOperationCompleted
            End If
            ' Posts completion to the synchronization context captured when this call is made,
            ' like every InvokeAsync call in this class.
            Me.InvokeAsync("fensavo_get_list_of_stored_data_by_type_single", New Object() {company_id, company_key, file_extension}, Me.fensavo_get_list_of_stored_data_by_type_singleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_list_of_stored_data_by_type_singleOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the reply and its error are discarded without notice.
            If (Not (Me.fensavo_get_list_of_stored_data_by_type_singleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through with the raw Results, so handlers must
                ' check them before reading the list.
                RaiseEvent fensavo_get_list_of_stored_data_by_type_singleCompleted(Me, New fensavo_get_list_of_stored_data_by_type_singleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_undo_last_cancellation", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_undo_last_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Boolean
            ' The Boolean reply is the only outcome this method reports. A False from the service
            ' and a Nothing value both reach the caller as False through CType.
            Dim results() As Object = Me.Invoke("fensavo_undo_last_cancellation", New Object() {company_id, company_key, card_no})
            ' A SOAP fault or transport error is thrown from Invoke before this line, so any value
            ' returned here came from a parsed reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_undo_last_cancellation(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the undo without blocking. The caller learns its outcome only from
            ' Endfensavo_undo_last_cancellation.
            Return Me.BeginInvoke("fensavo_undo_last_cancellation", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_undo_last_cancellation(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for completion and rethrows any failure before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_undo_last_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' Same as the four-argument overload, with Nothing as userState.
            Me.fensavo_undo_last_cancellationAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_undo_last_cancellationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' Built lazily and kept, like the delegates of the other operations.
            If (Me.fensavo_undo_last_cancellationOperationCompleted Is Nothing) Then
                Me.fensavo_undo_last_cancellationOperationCompleted = AddressOf Me.Onfensavo_undo_last_cancellationOperationCompleted
            End If
            ' Arguments are in the same order as the blocking form: company_id, company_key,
            ' card_no.
            Me.InvokeAsync("fensavo_undo_last_cancellation", New Object() {company_id, company_key, card_no}, Me.fensavo_undo_last_cancellationOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_undo_last_cancellationOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached, so the Boolean outcome of the undo is
            ' then lost.
            If (Not (Me.fensavo_undo_last_cancellationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed undo still raises the event, with Error set, so handlers must check it
                ' before trusting the result.
                RaiseEvent fensavo_undo_last_cancellationCompleted(Me, New fensavo_undo_last_cancellationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strOp_no is sent as a string here, while fensavo_create_detail_planning takes op_no as
        ''' an Integer. Values passed between the two calls must be converted by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_no_by_wo_and_op", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_no_by_wo_and_op(ByVal company_id As String, ByVal company_key As String, ByVal strWo As String, ByVal strOp_no As String) As System.Data.DataSet
            ' Both strWo and strOp_no are String, so swapping them in a call or in this array
            ' still compiles while each value goes out under the other's element name. The array
            ' order must follow the parameter order.
            Dim results() As Object = Me.Invoke("fensavo_get_part_no_by_wo_and_op", New Object() {company_id, company_key, strWo, strOp_no})
            ' Returns Nothing when the reply value is Nothing; an empty DataSet is a different
            ' case that callers must handle on their own.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_part_no_by_wo_and_op(ByVal company_id As String, ByVal company_key As String, ByVal strWo As String, ByVal strOp_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form with the same four strings, in the same order as the blocking
            ' method.
            Return Me.BeginInvoke("fensavo_get_part_no_by_wo_and_op", New Object() {company_id, company_key, strWo, strOp_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_part_no_by_wo_and_op(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows the request's error before converting the reply to a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_part_no_by_wo_and_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWo As String, ByVal strOp_no As String)
            ' Same as the five-argument overload, with Nothing as userState.
            Me.fensavo_get_part_no_by_wo_and_opAsync(company_id, company_key, strWo, strOp_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_part_no_by_wo_and_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWo As String, ByVal strOp_no As String, ByVal userState As Object)
            If (Me.fensavo_get_part_no_by_wo_and_opOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_no_by_wo_and_opOperationCompleted = AddressOf Me.Onfensavo_get_part_no_by_wo_and_opOperationCompleted
            End If
            ' Arguments are in the same order as the blocking form. Completion runs through this
            ' operation's own delegate.
            Me.InvokeAsync("fensavo_get_part_no_by_wo_and_op", New Object() {company_id, company_key, strWo, strOp_no}, Me.fensavo_get_part_no_by_wo_and_opOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_part_no_by_wo_and_opOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_no_by_wo_and_opCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the raw Results, and the event is raised
                ' regardless of them.
                RaiseEvent fensavo_get_part_no_by_wo_and_opCompleted(Me, New fensavo_get_part_no_by_wo_and_opCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_detail_planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Sends only the company pair and machine_id. The reply DataSet is returned as
            ' received, with Nothing and an empty DataSet reaching the caller as distinct cases.
            Dim results() As Object = Me.Invoke("fensavo_get_detail_planning", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form. Errors surface only from Endfensavo_get_detail_planning.
            Return Me.BeginInvoke("fensavo_get_detail_planning", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_detail_planning(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request, then rethrows its failure or converts the reply to a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            ' Same as the four-argument overload, with Nothing as userState.
            Me.fensavo_get_detail_planningAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_detail_planningOperationCompleted Is Nothing) Then
                Me.fensavo_get_detail_planningOperationCompleted = AddressOf Me.Onfensavo_get_detail_planningOperationCompleted
            End If
            ' Arguments are in the same order as the blocking form.
            Me.InvokeAsync("fensavo_get_detail_planning", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_detail_planningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_detail_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_detail_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised even for a failed or cancelled call, with Error or Cancelled set.
                RaiseEvent fensavo_get_detail_planningCompleted(Me, New fensavo_get_detail_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_note", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_note(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strNote As String, ByVal note_no As Integer, ByVal reset_option As Integer) As Boolean
            ' note_no and reset_option are boxed as Integer and written as xs:int. Under Option
            ' Strict Off in calling code, a Double argument is rounded to Integer at the call with
            ' banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4. A value past Integer range
            ' throws OverflowException before any request is sent.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_note", New Object() {company_id, company_key, machine_id, strNote, note_no, reset_option})
            ' A Nothing reply value becomes False through CType, so False alone does not show
            ' whether the service sent a value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_update_machine_note(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strNote As String, ByVal note_no As Integer, ByVal reset_option As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six values in the same order as the blocking form. The two Integers are boxed into
            ' the Object array here.
            Return Me.BeginInvoke("fensavo_update_machine_note", New Object() {company_id, company_key, machine_id, strNote, note_no, reset_option}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_machine_note(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows the request's error before reading the Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_machine_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strNote As String, ByVal note_no As Integer, ByVal reset_option As Integer)
            ' Same as the seven-argument overload, with Nothing as userState.
            Me.fensavo_update_machine_noteAsync(company_id, company_key, machine_id, strNote, note_no, reset_option, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_machine_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal strNote As String, ByVal note_no As Integer, ByVal reset_option As Integer, ByVal userState As Object)
            If (Me.fensavo_update_machine_noteOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_noteOperationCompleted = AddressOf Me.Onfensavo_update_machine_noteOperationCompleted
            End If
            ' Arguments are in the same order as the blocking form. Completion is posted through
            ' this operation's delegate.
            Me.InvokeAsync("fensavo_update_machine_note", New Object() {company_id, company_key, machine_id, strNote, note_no, reset_option}, Me.fensavo_update_machine_noteOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_machine_noteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_machine_noteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on with the raw Results, so a handler must check
                ' them before reading the Boolean.
                RaiseEvent fensavo_update_machine_noteCompleted(Me, New fensavo_update_machine_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as fensavo_get_detail_planning but a separate service operation, so each
        ''' keeps its own completion delegate and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_no_in_detail_planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_no_in_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The argument array is identical to that of fensavo_get_detail_planning, so only the
            ' operation name string decides which service operation runs. Putting the other
            ' operation's name here would still compile and would call that operation instead.
            Dim results() As Object = Me.Invoke("fensavo_get_card_no_in_detail_planning", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_card_no_in_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the same request, with the same name string.
            Return Me.BeginInvoke("fensavo_get_card_no_in_detail_planning", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_card_no_in_detail_planning(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request, then rethrows its failure or converts the reply to a DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_card_no_in_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_card_no_in_detail_planningAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_card_no_in_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_card_no_in_detail_planningOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_no_in_detail_planningOperationCompleted = AddressOf Me.Onfensavo_get_card_no_in_detail_planningOperationCompleted
            End If
            ' Completion is routed through this operation's own delegate, never through the
            ' delegate of fensavo_get_detail_planning.
            Me.InvokeAsync("fensavo_get_card_no_in_detail_planning", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_card_no_in_detail_planningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_card_no_in_detail_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_no_in_detail_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised even for a failed or cancelled call, with Error or Cancelled set.
                RaiseEvent fensavo_get_card_no_in_detail_planningCompleted(Me, New fensavo_get_card_no_in_detail_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_detail_planning", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String) As Boolean
            ' Twelve values are sent in signature order. op_no and planned_qty go as integers,
            ' part_weight as a double, and delivery_date as plain text, so the date format is
            ' whatever string the caller builds. Several neighbouring String parameters, such as
            ' card_no, part_no and part_description, can be swapped without a compile error.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date})
            ' A Nothing reply value becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_create_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This twelve-element array must stay in step with the blocking form, with the same
            ' values in the same order, because the base class writes them against that method's
            ' parameters.
            Return Me.BeginInvoke("fensavo_create_detail_planning", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_detail_planning(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows the request's error before reading the Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_create_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String)
            ' Same as the thirteen-argument overload, with Nothing as userState.
            Me.fensavo_create_detail_planningAsync(company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_create_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal card_no As String, ByVal part_no As String, ByVal part_description As String, ByVal planned_qty As Integer, ByVal tool_id As String, ByVal part_weight As Double, ByVal delivery_date As String, ByVal userState As Object)
            If (Me.fensavo_create_detail_planningOperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planningOperationCompleted = AddressOf Me.Onfensavo_create_detail_planningOperationCompleted
            End If
            ' The argument order must match fensavo_create_detail_planning exactly, because the
            ' array is written against that method's parameter list.
            Me.InvokeAsync("fensavo_create_detail_planning", New Object() {company_id, company_key, machine_id, work_order_no, op_no, card_no, part_no, part_description, planned_qty, tool_id, part_weight, delivery_date}, Me.fensavo_create_detail_planningOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_detail_planningOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_detail_planningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised even when the create failed, with Error set, so handlers
                ' must check Error and Cancelled before reading the Boolean.
                RaiseEvent fensavo_create_detail_planningCompleted(Me, New fensavo_create_detail_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
