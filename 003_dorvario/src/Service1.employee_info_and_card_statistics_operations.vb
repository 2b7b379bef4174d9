' Client-side proxy calls for a SOAP web service that reads, updates and deletes employee records,
' reads and saves report-list settings, lists stop reasons and assigns them to machines, and
' triggers recalculation of card statistics. Each operation is offered three ways, all running
' through the SoapHttpClientProtocol base class: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and event-based Async overloads through InvokeAsync. Every
' call packs its arguments into an Object array in the exact order of the method's parameters,
' with company_id and company_key first, and reads element 0 of the reply as a DataSet or String.
' The event-based path depends on a per-operation delegate field, created on first use, that turns
' the base class's InvokeCompletedEventArgs into that operation's own typed completed event.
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
        ''' The attribute sets the SOAPAction header, the namespaces of the request and response
        ''' wrapper elements, literal schema-based encoding and wrapped style, where the arguments
        ''' are written as child elements of one element named after the operation. These values
        ''' must agree with the service description, and the base class reads them from this method
        ''' whenever its name is passed to Invoke, BeginInvoke or InvokeAsync.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_employee_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_employee_info(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name it is given, so the string must
            ' stay identical to the method name. It serializes the two strings in array order,
            ' blocks until the HTTP reply arrives, and throws on a SOAP fault or transport failure
            ' instead of returning.
            Dim results() As Object = Me.Invoke("fensavo_get_employee_info", New Object() {company_id, company_key})
            ' Element 0 of the reply array is the web method's return value; ByRef or out
            ' parameters would follow it, and this operation has none. A reply that carries no
            ' DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and returns at once. When callback is not
        ''' Nothing it runs after the reply has arrived, and asyncState comes back on the returned
        ''' IAsyncResult. The call is finished only by passing that IAsyncResult to
        ''' Endfensavo_get_employee_info.
        ''' </summary>
        Public Function Beginfensavo_get_employee_info(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_employee_info", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_employee_info(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the reply has not arrived yet and rethrows any fault or transport
            ' error from the call, so errors on the Begin path surface here and not in the
            ' callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the event-based call with no user state, so the completed event reports UserState
        ''' as Nothing and overlapping calls cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub fensavo_get_employee_infoAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_employee_infoAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_employee_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built on the first event-based call for this operation
            ' and reused by later ones; the field stays Nothing until then.
            If (Me.fensavo_get_employee_infoOperationCompleted Is Nothing) Then
                Me.fensavo_get_employee_infoOperationCompleted = AddressOf Me.Onfensavo_get_employee_infoOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply or an error arrives, the base class
            ' calls the delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured at this call, so a caller on a UI thread receives
            ' it on that thread.
            Me.InvokeAsync("fensavo_get_employee_info", New Object() {company_id, company_key}, Me.fensavo_get_employee_infoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's untyped completion into this operation's typed event; arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync builds, which is why the cast below has no
        ''' check.
        ''' </summary>
        Private Sub Onfensavo_get_employee_infoOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in a hidden field named after the event with
            ' Event appended. That field is Nothing when no handler is attached, so in that case
            ' the cast and the new event-args object are skipped and the completion is dropped.
            If (Not (Me.fensavo_get_employee_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged; when Error is
                ' set or Cancelled is True the results hold no usable DataSet, so handlers should
                ' check those two first.
                RaiseEvent fensavo_get_employee_infoCompleted(Me, New fensavo_get_employee_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The binding matches the other operations. The framework serializes the DataSet parameter
        ''' as an XML schema followed by a diffgram of its rows, so tables, columns and row states
        ''' travel inside the request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_employee_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_employee_info(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal bolNew_record As Boolean) As String
            ' The four values go into the array in parameter order. bolNew_record is boxed and
            ' written as the XML text true or false, so passing True makes the last child element
            ' read true.
            Dim results() As Object = Me.Invoke("fensavo_update_employee_info", New Object() {company_id, company_key, ds, bolNew_record})
            ' The reply is a single string. If the service returns no value the cast yields
            ' Nothing, not an empty string, so code that compares the text must allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the update without blocking; the String reply and any error can be read only by
        ''' passing the returned IAsyncResult to Endfensavo_update_employee_info.
        ''' </summary>
        Public Function Beginfensavo_update_employee_info(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal bolNew_record As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_employee_info", New Object() {company_id, company_key, ds, bolNew_record}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_employee_info(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_employee_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal bolNew_record As Boolean)
            Me.fensavo_update_employee_infoAsync(company_id, company_key, ds, bolNew_record, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_employee_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal bolNew_record As Boolean, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the one used to read
            ' employee info, so each operation raises only its own completed event.
            If (Me.fensavo_update_employee_infoOperationCompleted Is Nothing) Then
                Me.fensavo_update_employee_infoOperationCompleted = AddressOf Me.Onfensavo_update_employee_infoOperationCompleted
            End If
            ' The DataSet and the Boolean travel in the same Object array as the two strings; the
            ' base class keeps userState with the pending call and returns it in the completion
            ' arguments.
            Me.InvokeAsync("fensavo_update_employee_info", New Object() {company_id, company_key, ds, bolNew_record}, Me.fensavo_update_employee_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_employee_infoOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the String reply and any error from an event-based update are
            ' never seen by anyone, because nothing else observes this completion.
            If (Not (Me.fensavo_update_employee_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the update's reply string together with the error and
                ' cancellation state of that same call.
                RaiseEvent fensavo_update_employee_infoCompleted(Me, New fensavo_update_employee_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and namespaces follow the shared pattern; only the operation name at the
        ''' end of the action differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_employee_info", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_employee_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As String
            ' record_no is boxed as an Integer and written as decimal element text, so 42 is sent
            ' as 42. Invoke matches array entries to this method's parameters by position, so the
            ' order company_id, company_key, record_no must not change.
            Dim results() As Object = Me.Invoke("fensavo_delete_employee_info", New Object() {company_id, company_key, record_no})
            ' The service answers the delete with one string; a reply with no value gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the delete. Instead of supplying a callback, a caller can wait on
        ''' the returned IAsyncResult's AsyncWaitHandle before calling the End method.
        ''' </summary>
        Public Function Beginfensavo_delete_employee_info(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_delete_employee_info", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_delete_employee_info(ByVal asyncResult As System.IAsyncResult) As String
            ' A SOAP fault from the delete is thrown from this call as a SoapException.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_delete_employee_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Convenience overload; the completed event will carry Nothing as UserState.
            Me.fensavo_delete_employee_infoAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_delete_employee_infoAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_delete_employee_infoOperationCompleted Is Nothing) Then
                ' Created once, then reused for every later delete started through the event-based
                ' overloads.
                Me.fensavo_delete_employee_infoOperationCompleted = AddressOf Me.Onfensavo_delete_employee_infoOperationCompleted
            End If
            ' Each call builds a new argument array, so concurrent deletes with different record
            ' numbers share no argument state.
            Me.InvokeAsync("fensavo_delete_employee_info", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_employee_infoOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_employee_infoOperationCompleted(ByVal arg As Object)
            ' The check runs when the reply arrives, so a handler attached only after that moment
            ' never sees this completion.
            If (Not (Me.fensavo_delete_employee_infoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args give handlers the delete's reply string along with Error,
                ' Cancelled and the caller's UserState.
                RaiseEvent fensavo_delete_employee_infoCompleted(Me, New fensavo_delete_employee_infoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This query takes a third string, user_name, after company_id and company_key, and
        ''' returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_reportlist_company_settings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_reportlist_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String) As System.Data.DataSet
            ' user_name sits at index 2, keeping the array aligned with the three method
            ' parameters that Invoke matches by position.
            Dim results() As Object = Me.Invoke("fensavo_get_reportlist_company_settings", New Object() {company_id, company_key, user_name})
            ' The returned DataSet is rebuilt from the schema and data in the reply, so its tables
            ' and columns are whatever the service sends; this code does not check their shape.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the settings query; asyncState is returned on the IAsyncResult and is not
        ''' sent to the service.
        ''' </summary>
        Public Function Beginfensavo_get_reportlist_company_settings(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_reportlist_company_settings", New Object() {company_id, company_key, user_name}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_reportlist_company_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Errors from the asynchronous settings query are thrown here, not from the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_reportlist_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String)
            ' Passes Nothing as user state to the full overload.
            Me.fensavo_get_reportlist_company_settingsAsync(company_id, company_key, user_name, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_reportlist_company_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal userState As Object)
            If (Me.fensavo_get_reportlist_company_settingsOperationCompleted Is Nothing) Then
                ' Delegate field for this query, filled on first use.
                Me.fensavo_get_reportlist_company_settingsOperationCompleted = AddressOf Me.Onfensavo_get_reportlist_company_settingsOperationCompleted
            End If
            ' The user state is not serialized into the request; it only travels with the pending
            ' call to the completion handler.
            Me.InvokeAsync("fensavo_get_reportlist_company_settings", New Object() {company_id, company_key, user_name}, Me.fensavo_get_reportlist_company_settingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_reportlist_company_settingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_reportlist_company_settingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result handed to handlers is the same DataSet the synchronous call would
                ' return.
                RaiseEvent fensavo_get_reportlist_company_settingsCompleted(Me, New fensavo_get_reportlist_company_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The save request carries a DataSet; the reply is a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_company_report_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_company_report_list(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet) As String
            ' ds is the third entry. Its current contents, including rows still marked added,
            ' modified or deleted, are written into the diffgram, so calling AcceptChanges on it
            ' first would change what the service receives.
            Dim results() As Object = Me.Invoke("fensavo_save_company_report_list", New Object() {company_id, company_key, ds})
            ' The save result comes back as one string, or Nothing if the reply has no value.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_save_company_report_list(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the save; the DataSet goes into the argument array next to the two
            ' strings, as in the blocking call.
            Return Me.BeginInvoke("fensavo_save_company_report_list", New Object() {company_id, company_key, ds}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_save_company_report_list(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The End call unpacks the save's reply the same way as the blocking call.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_save_company_report_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet)
            ' Forwards with Nothing as user state.
            Me.fensavo_save_company_report_listAsync(company_id, company_key, ds, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_save_company_report_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_save_company_report_listOperationCompleted Is Nothing) Then
                ' Separate delegate for saves, so save completions never reach handlers of other
                ' operations.
                Me.fensavo_save_company_report_listOperationCompleted = AddressOf Me.Onfensavo_save_company_report_listOperationCompleted
            End If
            ' Starts the save and returns at once; the outcome is known only when
            ' fensavo_save_company_report_listCompleted is raised.
            Me.InvokeAsync("fensavo_save_company_report_list", New Object() {company_id, company_key, ds}, Me.fensavo_save_company_report_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_company_report_listOperationCompleted(ByVal arg As Object)
            ' Without subscribers the save's reply and any error are discarded.
            If (Not (Me.fensavo_save_company_report_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_company_report_listCompleted(Me, New fensavo_save_company_report_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the two company arguments are sent; the stop-reason list comes back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stopreason_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_stopreason_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-entry argument array, matching the two parameters in order.
            Dim results() As Object = Me.Invoke("fensavo_get_stopreason_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_stopreason_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the stop-reason list query.
            Return Me.BeginInvoke("fensavo_get_stopreason_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_stopreason_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the asynchronous list query before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_stopreason_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as user state.
            Me.fensavo_get_stopreason_listAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_stopreason_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_stopreason_listOperationCompleted Is Nothing) Then
                ' Delegate created on the first event-based list request and reused afterwards.
                Me.fensavo_get_stopreason_listOperationCompleted = AddressOf Me.Onfensavo_get_stopreason_listOperationCompleted
            End If
            ' The list arrives through fensavo_get_stopreason_listCompleted, not as a return
            ' value.
            Me.InvokeAsync("fensavo_get_stopreason_list", New Object() {company_id, company_key}, Me.fensavo_get_stopreason_listOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_stopreason_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stopreason_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the list DataSet together with the call's error and cancellation
                ' state.
                RaiseEvent fensavo_get_stopreason_listCompleted(Me, New fensavo_get_stopreason_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two source lines with &amp; and a line continuation; the
        ''' joined value is one unbroken string that ends in machines, the same spelling as the name
        ''' given to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_list_stopreason_at_machine" & _ 
            "s", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_list_stopreason_at_machines(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent; the reply's first element is the DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_list_stopreason_at_machines", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_machine_list_stopreason_at_machines(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the machine list query; the name string must match the blocking method
            ' so BeginInvoke finds the same SOAP metadata.
            Return Me.BeginInvoke("fensavo_get_machine_list_stopreason_at_machines", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_machine_list_stopreason_at_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows failures from the machine list query here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_machine_list_stopreason_at_machinesAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_machine_list_stopreason_at_machinesAsync(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_machine_list_stopreason_at_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_list_stopreason_at_machinesOperationCompleted Is Nothing) Then
                ' Delegate field for the machine list query, assigned once.
                Me.fensavo_get_machine_list_stopreason_at_machinesOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_stopreason_at_machinesOperationCompleted
            End If
            ' The machine list is delivered through
            ' fensavo_get_machine_list_stopreason_at_machinesCompleted.
            Me.InvokeAsync("fensavo_get_machine_list_stopreason_at_machines", New Object() {company_id, company_key}, Me.fensavo_get_machine_list_stopreason_at_machinesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_list_stopreason_at_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_list_stopreason_at_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_machine_list_stopreason_at_machinesCompleted(Me, New fensavo_get_machine_list_stopreason_at_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation's name has no prefix; the action URI, the name given to Invoke and the
        ''' method name all use that same spelling and must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_machines_with_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_machines_with_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal stopreason As String) As System.Data.DataSet
            ' stopreason goes at index 2, after the two company strings; the reply is unpacked as
            ' a DataSet like the other list queries.
            Dim results() As Object = Me.Invoke("get_machines_with_stop_reason", New Object() {company_id, company_key, stopreason})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginget_machines_with_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal stopreason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the three strings go into the array in the same order as in the blocking
            ' call.
            Return Me.BeginInvoke("get_machines_with_stop_reason", New Object() {company_id, company_key, stopreason}, callback, asyncState)
        End Function
        
        Public Function Endget_machines_with_stop_reason(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub get_machines_with_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal stopreason As String)
            ' Passes Nothing as user state.
            Me.get_machines_with_stop_reasonAsync(company_id, company_key, stopreason, Nothing)
        End Sub
        
        Public Overloads Sub get_machines_with_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal stopreason As String, ByVal userState As Object)
            If (Me.get_machines_with_stop_reasonOperationCompleted Is Nothing) Then
                ' Its own delegate field, created on first use.
                Me.get_machines_with_stop_reasonOperationCompleted = AddressOf Me.Onget_machines_with_stop_reasonOperationCompleted
            End If
            ' Starts the query and returns; results arrive through
            ' get_machines_with_stop_reasonCompleted.
            Me.InvokeAsync("get_machines_with_stop_reason", New Object() {company_id, company_key, stopreason}, Me.get_machines_with_stop_reasonOperationCompleted, userState)
        End Sub
        
        Private Sub Onget_machines_with_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.get_machines_with_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the machine DataSet with the call's Error, Cancelled and
                ' UserState.
                RaiseEvent get_machines_with_stop_reasonCompleted(Me, New get_machines_with_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This update takes a stop reason and an array of machine identifiers and returns a
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machines_with_stopreason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machines_with_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason As String, ByVal arrMachines() As String) As String
            ' arrMachines is placed as a single element of the Object array, not spread into it. A
            ' String() with two machine ids, for example, becomes one parameter element with two
            ' string children, and an empty array sends a parameter element with no children.
            Dim results() As Object = Me.Invoke("fensavo_update_machines_with_stopreason", New Object() {company_id, company_key, strStop_reason, arrMachines})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_update_machines_with_stopreason(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason As String, ByVal arrMachines() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the stop-reason update; the machine array is nested at index 3 exactly
            ' as in the blocking call.
            Return Me.BeginInvoke("fensavo_update_machines_with_stopreason", New Object() {company_id, company_key, strStop_reason, arrMachines}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_machines_with_stopreason(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Failures of the asynchronous update are thrown here before the reply string is
            ' unpacked.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_update_machines_with_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason As String, ByVal arrMachines() As String)
            ' Forwards with Nothing as user state.
            Me.fensavo_update_machines_with_stopreasonAsync(company_id, company_key, strStop_reason, arrMachines, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_machines_with_stopreasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStop_reason As String, ByVal arrMachines() As String, ByVal userState As Object)
            If (Me.fensavo_update_machines_with_stopreasonOperationCompleted Is Nothing) Then
                ' Delegate field for this update, assigned on the first event-based call.
                Me.fensavo_update_machines_with_stopreasonOperationCompleted = AddressOf Me.Onfensavo_update_machines_with_stopreasonOperationCompleted
            End If
            ' Starts the update; its reply string arrives through
            ' fensavo_update_machines_with_stopreasonCompleted.
            Me.InvokeAsync("fensavo_update_machines_with_stopreason", New Object() {company_id, company_key, strStop_reason, arrMachines}, Me.fensavo_update_machines_with_stopreasonOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_machines_with_stopreasonOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result of the machine update is silently dropped.
            If (Not (Me.fensavo_update_machines_with_stopreasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_machines_with_stopreasonCompleted(Me, New fensavo_update_machines_with_stopreasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The recalculation takes five arguments, with an Integer stop number between the machine
        ''' id and the card number, and returns a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_recalc_card_statistics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_recalc_card_statistics(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_number As Integer, ByVal card_no As String) As String
            ' The values are boxed in parameter order, so intStop_number is the fourth entry; a
            ' stop number of 7, for example, is written as the element text 7 between the machine
            ' id and card_no elements.
            Dim results() As Object = Me.Invoke("fensavo_recalc_card_statistics", New Object() {company_id, company_key, strMachine_id, intStop_number, card_no})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_recalc_card_statistics(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_number As Integer, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the recalculation; the five arguments keep the same positions as in
            ' the blocking call.
            Return Me.BeginInvoke("fensavo_recalc_card_statistics", New Object() {company_id, company_key, strMachine_id, intStop_number, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_recalc_card_statistics(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault from the recalculation is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_recalc_card_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_number As Integer, ByVal card_no As String)
            ' Passes Nothing as user state to the full overload.
            Me.fensavo_recalc_card_statisticsAsync(company_id, company_key, strMachine_id, intStop_number, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_recalc_card_statisticsAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal intStop_number As Integer, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_recalc_card_statisticsOperationCompleted Is Nothing) Then
                ' Delegate field for the recalculation, filled once.
                Me.fensavo_recalc_card_statisticsOperationCompleted = AddressOf Me.Onfensavo_recalc_card_statisticsOperationCompleted
            End If
            ' Returns immediately; the reply string comes through
            ' fensavo_recalc_card_statisticsCompleted.
            Me.InvokeAsync("fensavo_recalc_card_statistics", New Object() {company_id, company_key, strMachine_id, intStop_number, card_no}, Me.fensavo_recalc_card_statisticsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_recalc_card_statisticsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_recalc_card_statisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the recalculation reply along with Error, Cancelled and UserState.
                RaiseEvent fensavo_recalc_card_statisticsCompleted(Me, New fensavo_recalc_card_statisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This variant sends the machine id and an Integer p_order instead of a stop number and
        ''' card number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_recalc_card_statistics_by_porder", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_recalc_card_statistics_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal p_order As Integer) As String
            ' Four entries: the two company strings, strMachine_id, then p_order boxed as an
            ' Integer at index 3.
            Dim results() As Object = Me.Invoke("fensavo_recalc_card_statistics_by_porder", New Object() {company_id, company_key, strMachine_id, p_order})
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_recalc_card_statistics_by_porder(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the argument order matches the blocking call.
            Return Me.BeginInvoke("fensavo_recalc_card_statistics_by_porder", New Object() {company_id, company_key, strMachine_id, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_recalc_card_statistics_by_porder(ByVal asyncResult As System.IAsyncResult) As String
            ' Failures of the asynchronous recalculation are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_recalc_card_statistics_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal p_order As Integer)
            ' Forwards with Nothing as user state.
            Me.fensavo_recalc_card_statistics_by_porderAsync(company_id, company_key, strMachine_id, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_recalc_card_statistics_by_porderAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal p_order As Integer, ByVal userState As Object)
            If (Me.fensavo_recalc_card_statistics_by_porderOperationCompleted Is Nothing) Then
                ' Its own delegate, so completions of this variant never reach handlers of
                ' fensavo_recalc_card_statistics.
                Me.fensavo_recalc_card_statistics_by_porderOperationCompleted = AddressOf Me.Onfensavo_recalc_card_statistics_by_porderOperationCompleted
            End If
            ' Starts the recalculation; the reply string arrives through
            ' fensavo_recalc_card_statistics_by_porderCompleted.
            Me.InvokeAsync("fensavo_recalc_card_statistics_by_porder", New Object() {company_id, company_key, strMachine_id, p_order}, Me.fensavo_recalc_card_statistics_by_porderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_recalc_card_statistics_by_porderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_recalc_card_statistics_by_porderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply string, error, cancellation flag and caller state unchanged
                ' to subscribers.
                RaiseEvent fensavo_recalc_card_statistics_by_porderCompleted(Me, New fensavo_recalc_card_statistics_by_porderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
