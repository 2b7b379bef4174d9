' Exposes remote SOAP operations as client methods on a SoapHttpClientProtocol subclass. The
' operations cover checklists, checklist head rows, a pallet flag check, a card summary, starting
' an internal activity and reporting scrap. Most operations come in three shapes: a blocking call
' through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and Async overloads that go
' through InvokeAsync to a private handler, which raises a Completed event. Every shape packs the
' arguments into an Object array in declared parameter order, keyed by the operation name string,
' and the blocking and End forms read element zero of the reply as the return value. Each
' operation's Async overloads share one lazily created callback field, and each handler builds
' event args only when a subscriber exists.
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
        ''' Completion callback for the copy checklist operation's event-based call. InvokeAsync
        ''' posts it through the synchronization context captured when the call started, so a call
        ''' begun on a UI thread runs its handlers on that thread.
        ''' </summary>
        Private Sub Onfensavo_copy_checklist_23_4_0OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the event's hidden backing delegate and is Nothing while
            ' no handler is attached. In that case no event args are built and the result, error
            ' and cancel flag of the call are not passed on anywhere.
            If (Not (Me.fensavo_copy_checklist_23_4_0CompletedEvent) Is Nothing) Then
                ' arg is typed Object because it arrives as a SendOrPostCallback argument;
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which is what the
                ' cast expects.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are moved into the operation-specific
                ' args type that handlers read. The UserState given to the Async overload comes
                ' back unchanged, so handlers can tell overlapping calls apart.
                RaiseEvent fensavo_copy_checklist_23_4_0Completed(Me, New fensavo_copy_checklist_23_4_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking update checklist call. With the Wrapped and Literal settings, the request
        ''' element carries the operation name and holds one child per parameter, named after the VB
        ''' parameter. Renaming a parameter therefore changes the element the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_checklist_16_1_75", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean) As Integer
            ' Invoke finds the method's metadata by this name string, so the string must match the
            ' function's own name exactly. It maps the array to parameters by position: swapping
            ' record_no and document_record_no, both Integer, would still serialize but would send
            ' each value under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_update_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf})
            ' results(0) holds the return element converted to Integer. Server faults and
            ' transport errors are thrown from Invoke before this line, so reaching it means a
            ' reply was parsed.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the same six-value request without blocking. callback fires when the reply
        ''' arrives, normally on a pool thread rather than the caller's context, and asyncState
        ''' rides along on the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_update_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array repeats the blocking form's order because both forms are matched against
            ' the same operation description; a different order here would misplace values only
            ' for asynchronous callers.
            Return Me.BeginInvoke("fensavo_update_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the reply if it has not yet arrived. It rethrows any fault or
        ''' transport error from the call. Pass only an IAsyncResult returned by
        ''' Beginfensavo_update_checklist_16_1_75.
        ''' </summary>
        Public Function Endfensavo_update_checklist_16_1_75(ByVal asyncResult As System.IAsyncResult) As Integer
            ' EndInvoke yields the same Object array shape as Invoke, so the return value again
            ' sits at index zero.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState. Calls started this way all report
        ''' Nothing as their state, so a handler cannot tell them apart.
        ''' </summary>
        Public Overloads Sub fensavo_update_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean)
            ' Delegates to the full overload so the callback setup and the single InvokeAsync call
            ' exist in one place.
            Me.fensavo_update_checklist_16_1_75Async(company_id, company_key, record_no, description, document_record_no, update_pdf, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: nothing is returned or thrown here for server faults. The outcome,
        ''' including any error, reaches subscribers of the Completed event through its args.
        ''' </summary>
        Public Overloads Sub fensavo_update_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal userState As Object)
            ' The SendOrPostCallback is created on first use and cached in a field. Every later
            ' call reuses that one delegate instead of allocating a new one.
            If (Me.fensavo_update_checklist_16_1_75OperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance, so completions are raised
                ' on the same proxy that started the call.
                Me.fensavo_update_checklist_16_1_75OperationCompleted = AddressOf Me.Onfensavo_update_checklist_16_1_75OperationCompleted
            End If
            ' InvokeAsync returns at once; the reply is delivered later to the cached callback
            ' together with userState.
            Me.InvokeAsync("fensavo_update_checklist_16_1_75", New Object() {company_id, company_key, record_no, description, document_record_no, update_pdf}, Me.fensavo_update_checklist_16_1_75OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the update checklist reply to the Completed event; the pattern is the same as
        ''' the copy checklist handler above.
        ''' </summary>
        Private Sub Onfensavo_update_checklist_16_1_75OperationCompleted(ByVal arg As Object)
            ' When no subscriber exists, the handler does nothing, so the Integer result of the
            ' call is lost.
            If (Not (Me.fensavo_update_checklist_16_1_75CompletedEvent) Is Nothing) Then
                ' The cast works because InvokeAsync passes its own completed-args object as the
                ' SendOrPostCallback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type wraps Results so subscribers can read the Integer return value
                ' without indexing the Object array themselves.
                RaiseEvent fensavo_update_checklist_16_1_75Completed(Me, New fensavo_update_checklist_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking create checklist call. It takes the update call's arguments without record_no
        ''' and also returns an Integer from element zero.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_checklist_16_1_75", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean) As Integer
            ' Five values in this exact order: company_id, company_key, description,
            ' document_record_no, update_pdf. Index 3 is document_record_no here, not record_no as
            ' in the update call.
            Dim results() As Object = Me.Invoke("fensavo_create_checklist_16_1_75", New Object() {company_id, company_key, description, document_record_no, update_pdf})
            ' CType turns a Nothing result into 0 instead of throwing, so code reading the return
            ' value must treat 0 with care.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the create call. The array must stay in step with the blocking
        ''' form's five-element order.
        ''' </summary>
        Public Function Beginfensavo_create_checklist_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_checklist_16_1_75", New Object() {company_id, company_key, description, document_record_no, update_pdf}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in if it has not arrived yet, and rethrows a fault or
        ''' transport error from the call. Pass only the IAsyncResult from the matching Begin
        ''' method.
        ''' </summary>
        Public Function Endfensavo_create_checklist_16_1_75(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full create overload.
        ''' </summary>
        Public Overloads Sub fensavo_create_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean)
            Me.fensavo_create_checklist_16_1_75Async(company_id, company_key, description, document_record_no, update_pdf, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based create call; the cached callback is shared by every create call made
        ''' through this proxy instance.
        ''' </summary>
        Public Overloads Sub fensavo_create_checklist_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal description As String, ByVal document_record_no As Integer, ByVal update_pdf As Boolean, ByVal userState As Object)
            ' Lazy one-time setup of the callback delegate, as in the update call.
            If (Me.fensavo_create_checklist_16_1_75OperationCompleted Is Nothing) Then
                Me.fensavo_create_checklist_16_1_75OperationCompleted = AddressOf Me.Onfensavo_create_checklist_16_1_75OperationCompleted
            End If
            ' Same five-value order as the blocking and Begin forms, plus the cached callback and
            ' userState.
            Me.InvokeAsync("fensavo_create_checklist_16_1_75", New Object() {company_id, company_key, description, document_record_no, update_pdf}, Me.fensavo_create_checklist_16_1_75OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the create checklist Completed event only when a handler is subscribed.
        ''' </summary>
        Private Sub Onfensavo_create_checklist_16_1_75OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_checklist_16_1_75CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array copied here holds the Integer return at index zero.
                RaiseEvent fensavo_create_checklist_16_1_75Completed(Me, New fensavo_create_checklist_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a checklist head row by record_no. The reply is deserialized into a DataSet,
        ''' schema and rows included.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_checklist_head_row", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_head_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Three values: company_id, company_key, record_no, mapped by position onto the
            ' operation's parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_head_row", New Object() {company_id, company_key, record_no})
            ' Unlike the Integer cases, a Nothing result stays Nothing after CType to DataSet.
            ' Callers must check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking head row request; asyncState comes back through the IAsyncResult given to
        ''' callback.
        ''' </summary>
        Public Function Beginfensavo_get_checklist_head_row(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_checklist_head_row", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet comes back at index zero of EndInvoke's result array, exactly as with
        ''' Invoke.
        ''' </summary>
        Public Function Endfensavo_get_checklist_head_row(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklist_head_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_checklist_head_rowAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based head row fetch. The DataSet reaches subscribers through the Completed args
        ''' instead of a return value.
        ''' </summary>
        Public Overloads Sub fensavo_get_checklist_head_rowAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' First call creates and caches the callback; later calls skip this branch.
            If (Me.fensavo_get_checklist_head_rowOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_head_rowOperationCompleted = AddressOf Me.Onfensavo_get_checklist_head_rowOperationCompleted
            End If
            ' Same three-value array as the blocking form.
            Me.InvokeAsync("fensavo_get_checklist_head_row", New Object() {company_id, company_key, record_no}, Me.fensavo_get_checklist_head_rowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the head row reply to subscribers only when one is attached.
        ''' </summary>
        Private Sub Onfensavo_get_checklist_head_rowOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_checklist_head_rowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_checklist_head_rowCompleted(Me, New fensavo_get_checklist_head_rowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pallet flag check for a card on a machine. card_no and machine_id both travel as
        ''' strings, and the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_pallet_flag_status_Pyramid", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_check_pallet_flag_status_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String) As Boolean
            ' Four values in order: company_id, company_key, card_no, machine_id. Swapping the two
            ' string identifiers would still serialize without complaint.
            Dim results() As Object = Me.Invoke("fensavo_check_pallet_flag_status_Pyramid", New Object() {company_id, company_key, card_no, machine_id})
            ' CType from Object to Boolean turns a Nothing result into False, which reads the same
            ' as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking pallet flag check. callback fires once the Boolean reply or an error is
        ''' available.
        ''' </summary>
        Public Function Beginfensavo_check_pallet_flag_status_Pyramid(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_check_pallet_flag_status_Pyramid", New Object() {company_id, company_key, card_no, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call; otherwise returns element zero as a Boolean.
        ''' </summary>
        Public Function Endfensavo_check_pallet_flag_status_Pyramid(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_check_pallet_flag_status_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String)
            Me.fensavo_check_pallet_flag_status_PyramidAsync(company_id, company_key, card_no, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based pallet flag check. Errors are carried in the Completed args and not thrown
        ''' from this method.
        ''' </summary>
        Public Overloads Sub fensavo_check_pallet_flag_status_PyramidAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and then reused.
            If (Me.fensavo_check_pallet_flag_status_PyramidOperationCompleted Is Nothing) Then
                Me.fensavo_check_pallet_flag_status_PyramidOperationCompleted = AddressOf Me.Onfensavo_check_pallet_flag_status_PyramidOperationCompleted
            End If
            ' The array order matches the blocking and Begin forms.
            Me.InvokeAsync("fensavo_check_pallet_flag_status_Pyramid", New Object() {company_id, company_key, card_no, machine_id}, Me.fensavo_check_pallet_flag_status_PyramidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the pallet flag Completed event when a subscriber exists, passing the Boolean
        ''' result inside Results.
        ''' </summary>
        Private Sub Onfensavo_check_pallet_flag_status_PyramidOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_check_pallet_flag_status_PyramidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_check_pallet_flag_status_PyramidCompleted(Me, New fensavo_check_pallet_flag_status_PyramidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Summary lookup keyed by a card number string. The parameter is named strCard_no, and
        ''' that name, not card_no, becomes the request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_SF203_summary", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_SF203_summary(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String) As System.Data.DataSet
            ' Three values; the third is the card string under the strCard_no element.
            Dim results() As Object = Me.Invoke("fensavo_get_SF203_summary", New Object() {company_id, company_key, strCard_no})
            ' A Nothing result stays Nothing after the cast to DataSet, so callers must check it
            ' before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking summary request that returns an IAsyncResult for the End method.
        ''' </summary>
        Public Function Beginfensavo_get_SF203_summary(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_SF203_summary", New Object() {company_id, company_key, strCard_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, rethrows call errors, and returns the DataSet from index zero.
        ''' </summary>
        Public Function Endfensavo_get_SF203_summary(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF203_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String)
            Me.fensavo_get_SF203_summaryAsync(company_id, company_key, strCard_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based summary lookup; the result comes through the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_SF203_summaryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal userState As Object)
            ' The callback is cached on first use, as in the other Async overloads.
            If (Me.fensavo_get_SF203_summaryOperationCompleted Is Nothing) Then
                Me.fensavo_get_SF203_summaryOperationCompleted = AddressOf Me.Onfensavo_get_SF203_summaryOperationCompleted
            End If
            ' Sends the three values and routes completion to the cached callback.
            Me.InvokeAsync("fensavo_get_SF203_summary", New Object() {company_id, company_key, strCard_no}, Me.fensavo_get_SF203_summaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the summary reply only when the Completed event has a handler.
        ''' </summary>
        Private Sub Onfensavo_get_SF203_summaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_SF203_summaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_SF203_summaryCompleted(Me, New fensavo_get_SF203_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts an internal activity from 23 arguments and returns an Integer. The Date
        ''' parameters are value types, so passing Nothing for cancel_date sends Date.MinValue
        ''' rather than leaving the element out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_16_1_76", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_start_internal_activity_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer) As Integer
            ' Worked order: index 0 company_id, 5 create_date, 6 due_date, 9 cancel_date, 12
            ' tool_id, 18 part_type_id, 22 duration. With this many Integer and String neighbours,
            ' a misplaced value still serializes and is only noticed by the server.
            Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_16_1_76", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration})
            ' The Integer return comes from element zero, and a Nothing result would become 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Non-blocking form with the same 23 values followed by callback and asyncState. Keep its
        ''' array identical to the blocking form whenever a parameter changes.
        ''' </summary>
        Public Function Beginfensavo_start_internal_activity_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_start_internal_activity_16_1_76", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer at index zero after rethrowing any fault or transport error of the
        ''' call.
        ''' </summary>
        Public Function Endfensavo_start_internal_activity_16_1_76(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards all 23 values and Nothing, so it must change in
        ''' step with the full overload's parameter list.
        ''' </summary>
        Public Overloads Sub fensavo_start_internal_activity_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer)
            Me.fensavo_start_internal_activity_16_1_76Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of an internal activity; the Integer result reaches subscribers
        ''' through the Completed args.
        ''' </summary>
        Public Overloads Sub fensavo_start_internal_activity_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal userState As Object)
            ' The callback is created once and reused by every later call.
            If (Me.fensavo_start_internal_activity_16_1_76OperationCompleted Is Nothing) Then
                Me.fensavo_start_internal_activity_16_1_76OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_16_1_76OperationCompleted
            End If
            ' The 23-value array here must keep the same positions as the blocking and Begin
            ' arrays.
            Me.InvokeAsync("fensavo_start_internal_activity_16_1_76", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration}, Me.fensavo_start_internal_activity_16_1_76OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the start activity Completed event only when a subscriber is attached.
        ''' </summary>
        Private Sub Onfensavo_start_internal_activity_16_1_76OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_start_internal_activity_16_1_76CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState given to the Async call is handed back here so overlapping starts
                ' can be matched to their replies.
                RaiseEvent fensavo_start_internal_activity_16_1_76Completed(Me, New fensavo_start_internal_activity_16_1_76CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reports scrap and returns a String. trans_time travels as a String rather than a Date,
        ''' so the text is sent exactly as the caller formats it. scrap_qty is a Double, and
        ''' dsAlarms is a DataSet serialized inline in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_16_1_76", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer) As String
            ' Twelve values; index 6 is scrap_qty, 9 is dsAlarms, 10 is bolAssign_porder and 11 is
            ' trigger_logic.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_16_1_76", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic})
            ' CType to String leaves a Nothing result as Nothing, so check it before calling
            ' string members on it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking scrap report with the same twelve values. dsAlarms is serialized when the
        ''' request is sent, not when the method is entered.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_16_1_76(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_16_1_76", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply from index zero, rethrowing any error from the call.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_16_1_76(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the twelve values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer)
            Me.fensavo_receive_scrap_16_1_76Async(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based scrap report; the String reply and any error come through the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_76Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal userState As Object)
            ' Creates and caches the callback delegate on first use.
            If (Me.fensavo_receive_scrap_16_1_76OperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_16_1_76OperationCompleted = AddressOf Me.Onfensavo_receive_scrap_16_1_76OperationCompleted
            End If
            ' The array order must match the blocking form's twelve positions.
            Me.InvokeAsync("fensavo_receive_scrap_16_1_76", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic}, Me.fensavo_receive_scrap_16_1_76OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the scrap reply to subscribers only when one exists.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_16_1_76OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_16_1_76CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_16_1_76Completed(Me, New fensavo_receive_scrap_16_1_76CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap report with three manufacturing order strings added at indexes 12 to 14. The first
        ''' twelve values keep the positions they have in the twelve-argument call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_16_1_80", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String) As String
            ' Fifteen values: the twelve-argument array followed by ManufactOrderNo,
            ' ManufactOrderRow and ManufactOrderLineNo.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_16_1_80", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo})
            ' Returns the String at index zero, which stays Nothing if the reply carried none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the fifteen-value scrap report.
        ''' </summary>
        Public Function Beginfensavo_receive_scrap_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_receive_scrap_16_1_80", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows errors from the call, otherwise returns the String reply.
        ''' </summary>
        Public Function Endfensavo_receive_scrap_16_1_80(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all fifteen values and Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String)
            Me.fensavo_receive_scrap_16_1_80Async(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based fifteen-value scrap report; the String result is delivered through the
        ''' Completed args.
        ''' </summary>
        Public Overloads Sub fensavo_receive_scrap_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal userState As Object)
            ' One-time creation of the cached callback for this operation.
            If (Me.fensavo_receive_scrap_16_1_80OperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrap_16_1_80OperationCompleted = AddressOf Me.Onfensavo_receive_scrap_16_1_80OperationCompleted
            End If
            ' Same fifteen positions as the blocking and Begin arrays.
            Me.InvokeAsync("fensavo_receive_scrap_16_1_80", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo}, Me.fensavo_receive_scrap_16_1_80OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the fifteen-value scrap report when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfensavo_receive_scrap_16_1_80OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrap_16_1_80CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrap_16_1_80Completed(Me, New fensavo_receive_scrap_16_1_80CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scrap report with warehouse_location added at index 15 after the fifteen values of the
        ''' previous variant. It is called as a blocking request that returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap_16_1_112", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_receive_scrap_16_1_112(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal scrap_text As String, ByVal employee As String, ByVal dsAlarms As System.Data.DataSet, ByVal bolAssign_porder As Boolean, ByVal trigger_logic As Integer, ByVal ManufactOrderNo As String, ByVal ManufactOrderRow As String, ByVal ManufactOrderLineNo As String, ByVal warehouse_location As String) As String
            ' Sixteen values; the name string must equal this function's name so Invoke can find
            ' its parameter metadata.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap_16_1_112", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, scrap_text, employee, dsAlarms, bolAssign_porder, trigger_logic, ManufactOrderNo, ManufactOrderRow, ManufactOrderLineNo, warehouse_location})
            ' Element zero is converted to String, and a Nothing result stays Nothing.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
