' Client-side SOAP proxy calls for saving, updating and reading KPI transaction records on a
' remote web service, added to the Service1 proxy class. Operations come in up to three styles: a
' blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an
' event-based ...Async method that goes through InvokeAsync and reports through a ...Completed
' event. In every style the arguments travel as an object array whose positions must match the
' parameters of the attributed synchronous method, because the base class writes element i of the
' array under the name of parameter i in the wrapped request body. Save and update operations
' return one string and reads return a DataSet, each taken from element zero of the array the base
' class hands back. Async completion uses one callback field per operation, created lazily and
' shared by all later calls on the same proxy instance.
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
        Public Overloads Sub fensavo_save_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double)
            ' Passing Nothing as userState leaves the completion handler without a caller token,
            ' so this call cannot be told apart from other pending save_KPI_2_6_B calls by its
            ' state, nor singled out for cancellation.
            Me.fensavo_save_KPI_2_6_BAsync(company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal userState As Object)
            ' The completion delegate is created on first use only; after that the field is
            ' reused, so every pending save_KPI_2_6_B call on this instance reports through the
            ' same handler.
            If (Me.fensavo_save_KPI_2_6_BOperationCompleted Is Nothing) Then
                Me.fensavo_save_KPI_2_6_BOperationCompleted = AddressOf Me.Onfensavo_save_KPI_2_6_BOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background; when it ends,
            ' the delegate is called through the synchronization context captured at this point,
            ' so a caller on a UI thread gets completion back on that thread. The twelve values
            ' must keep the parameter order of the operation named by the string.
            Me.InvokeAsync("fensavo_save_KPI_2_6_B", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4}, Me.fensavo_save_KPI_2_6_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background save_KPI_2_6_B request finishes; arg is the
        ''' InvokeCompletedEventArgs built by the base class, carrying either the results array or
        ''' the exception that ended the call.
        ''' </summary>
        Private Sub Onfensavo_save_KPI_2_6_BOperationCompleted(ByVal arg As Object)
            ' fensavo_save_KPI_2_6_BCompletedEvent is the hidden backing field Visual Basic
            ' creates for the fensavo_save_KPI_2_6_BCompleted event; it is Nothing while no
            ' handler is attached, and then the reply is dropped without building event arguments.
            If (Not (Me.fensavo_save_KPI_2_6_BCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback; any other
                ' object here would make CType throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged, so a
                ' handler should check Error and Cancelled before reading any result.
                RaiseEvent fensavo_save_KPI_2_6_BCompleted(Me, New fensavo_save_KPI_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_save_KPI_2_6_C", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_KPI_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal group_id As String, ByVal save_average_mother As Boolean) As String
            ' Invoke blocks until the reply arrives: it finds this method by the name string to
            ' read the SOAP settings in the attribute above, writes the fourteen values in array
            ' order as the wrapped request body, and throws a SoapException when the service
            ' answers with a fault.
            Dim results() As Object = Me.Invoke("fensavo_save_KPI_2_6_C", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, group_id, save_average_mother})
            ' In a wrapped literal reply the return value comes first. When results(0) is Nothing,
            ' CType yields Nothing rather than throwing, so callers must allow for a Nothing
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_KPI_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal group_id As String, ByVal save_average_mother As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A callback passed here is not marshalled to the caller's context and may run on a
            ' pool thread. The returned IAsyncResult must later go to Endfensavo_save_KPI_2_6_C
            ' and no other End method.
            Return Me.BeginInvoke("fensavo_save_KPI_2_6_C", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, group_id, save_average_mother}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_KPI_2_6_C(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any exception the
            ' request raised, so a fault from Beginfensavo_save_KPI_2_6_C surfaces on this call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the synchronous fensavo_save_KPI_2_6_C: element zero converted to
            ' String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_KPI_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal group_id As String, ByVal save_average_mother As Boolean)
            ' Convenience overload that forwards with a Nothing userState; the overload below
            ' describes how completion is reported.
            Me.fensavo_save_KPI_2_6_CAsync(company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, group_id, save_average_mother, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_KPI_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal group_id As String, ByVal save_average_mother As Boolean, ByVal userState As Object)
            ' Checking for Nothing first binds the callback once per instance instead of building
            ' a new delegate on every call.
            If (Me.fensavo_save_KPI_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_save_KPI_2_6_COperationCompleted = AddressOf Me.Onfensavo_save_KPI_2_6_COperationCompleted
            End If
            ' The fourteen-value array matches fensavo_save_KPI_2_6_C, with group_id and
            ' save_average_mother last; the string reply reaches the caller only through the
            ' fensavo_save_KPI_2_6_CCompleted event, never as a return value.
            Me.InvokeAsync("fensavo_save_KPI_2_6_C", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, group_id, save_average_mother}, Me.fensavo_save_KPI_2_6_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished fensavo_save_KPI_2_6_C async request, on the context
        ''' captured when InvokeAsync was called.
        ''' </summary>
        Private Sub Onfensavo_save_KPI_2_6_COperationCompleted(ByVal arg As Object)
            ' With no subscriber the string reply of the save is discarded silently.
            If (Not (Me.fensavo_save_KPI_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that the synchronous path indexes at zero, so
                ' the reply string sits at its first element when the call succeeded.
                RaiseEvent fensavo_save_KPI_2_6_CCompleted(Me, New fensavo_save_KPI_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_update_KPI_transactions", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_KPI_transactions(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String) As String
            ' Six values in the order company_id, company_key, record_no, value, symbol, who;
            ' record_no is boxed as Integer, so it goes out as an integer element rather than as
            ' text.
            Dim results() As Object = Me.Invoke("fensavo_update_KPI_transactions", New Object() {company_id, company_key, record_no, value, symbol, who})
            ' Element zero of the reply converted to String; Nothing when results(0) is Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_KPI_transactions(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult is the only handle to this request; pass it to
            ' Endfensavo_update_KPI_transactions, from the callback or later, to get the reply or
            ' its exception.
            Return Me.BeginInvoke("fensavo_update_KPI_transactions", New Object() {company_id, company_key, record_no, value, symbol, who}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_KPI_transactions(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the request finishes if it has not yet; a fault or transport error
            ' raised by the request is thrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String)
            ' Forwards with userState Nothing, so the request cannot be matched or cancelled by a
            ' token.
            Me.fensavo_update_KPI_transactionsAsync(company_id, company_key, record_no, value, symbol, who, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal userState As Object)
            ' Same lazy, one-time binding as the other operations; the field belongs to this
            ' instance, so two proxy instances keep separate handlers.
            If (Me.fensavo_update_KPI_transactionsOperationCompleted Is Nothing) Then
                Me.fensavo_update_KPI_transactionsOperationCompleted = AddressOf Me.Onfensavo_update_KPI_transactionsOperationCompleted
            End If
            ' Returns before the service replies; the outcome arrives only through
            ' fensavo_update_KPI_transactionsCompleted.
            Me.InvokeAsync("fensavo_update_KPI_transactions", New Object() {company_id, company_key, record_no, value, symbol, who}, Me.fensavo_update_KPI_transactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's general completion callback into the typed
        ''' fensavo_update_KPI_transactionsCompleted event.
        ''' </summary>
        Private Sub Onfensavo_update_KPI_transactionsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber nothing is raised and the reply is lost.
            If (Not (Me.fensavo_update_KPI_transactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with this call's
                ' userState; a handler should not read results then.
                RaiseEvent fensavo_update_KPI_transactionsCompleted(Me, New fensavo_update_KPI_transactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_update_KPI_transactions_2_6", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_KPI_transactions_2_6(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String) As String
            ' This is a distinct operation with its own name and SOAPAction, not an overload of
            ' fensavo_update_KPI_transactions. It sends note as a seventh argument after who.
            Dim results() As Object = Me.Invoke("fensavo_update_KPI_transactions_2_6", New Object() {company_id, company_key, record_no, value, symbol, who, note})
            ' Element zero of the reply converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_KPI_transactions_2_6(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order must match fensavo_update_KPI_transactions_2_6 exactly, with note
            ' last.
            Return Me.BeginInvoke("fensavo_update_KPI_transactions_2_6", New Object() {company_id, company_key, record_no, value, symbol, who, note}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_KPI_transactions_2_6(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request started by Beginfensavo_update_KPI_transactions_2_6 and
            ' rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String)
            ' Forwards with userState Nothing.
            Me.fensavo_update_KPI_transactions_2_6Async(company_id, company_key, record_no, value, symbol, who, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal userState As Object)
            ' One-time binding of the completion callback for this operation.
            If (Me.fensavo_update_KPI_transactions_2_6OperationCompleted Is Nothing) Then
                Me.fensavo_update_KPI_transactions_2_6OperationCompleted = AddressOf Me.Onfensavo_update_KPI_transactions_2_6OperationCompleted
            End If
            ' Seven values with note last, matching the synchronous signature; completion goes to
            ' the fensavo_update_KPI_transactions_2_6Completed event, separate from the event of
            ' the six-argument update.
            Me.InvokeAsync("fensavo_update_KPI_transactions_2_6", New Object() {company_id, company_key, record_no, value, symbol, who, note}, Me.fensavo_update_KPI_transactions_2_6OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when an update_2_6 request completes; does nothing if no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_update_KPI_transactions_2_6OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_KPI_transactions_2_6CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to fensavo_update_KPI_transactions_2_6Async comes back
                ' unchanged, letting a handler match each reply to its request when several are
                ' pending.
                RaiseEvent fensavo_update_KPI_transactions_2_6Completed(Me, New fensavo_update_KPI_transactions_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_update_KPI_transactions_2_6_2", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_KPI_transactions_2_6_2(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double) As String
            ' Twelve values: the six of fensavo_update_KPI_transactions, then note, the four
            ' formula values and transactions_target. Swapping two Double positions would still
            ' compile and send, but each number would travel under the other parameter's element
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_update_KPI_transactions_2_6_2", New Object() {company_id, company_key, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target})
            ' Element zero of the reply converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_KPI_transactions_2_6_2(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve-element array must follow the declaration order of
            ' fensavo_update_KPI_transactions_2_6_2.
            Return Me.BeginInvoke("fensavo_update_KPI_transactions_2_6_2", New Object() {company_id, company_key, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_KPI_transactions_2_6_2(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6_2Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double)
            ' Forwards with userState Nothing.
            Me.fensavo_update_KPI_transactions_2_6_2Async(company_id, company_key, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6_2Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal userState As Object)
            ' Binds the completion callback on first use only.
            If (Me.fensavo_update_KPI_transactions_2_6_2OperationCompleted Is Nothing) Then
                Me.fensavo_update_KPI_transactions_2_6_2OperationCompleted = AddressOf Me.Onfensavo_update_KPI_transactions_2_6_2OperationCompleted
            End If
            ' Same twelve-value order as the synchronous method; the reply comes through
            ' fensavo_update_KPI_transactions_2_6_2Completed.
            Me.InvokeAsync("fensavo_update_KPI_transactions_2_6_2", New Object() {company_id, company_key, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target}, Me.fensavo_update_KPI_transactions_2_6_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished update_2_6_2 request.
        ''' </summary>
        Private Sub Onfensavo_update_KPI_transactions_2_6_2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_KPI_transactions_2_6_2CompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here; the cast fails for any
                ' other type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so the handler can tell a failed or stopped
                ' update from a successful one.
                RaiseEvent fensavo_update_KPI_transactions_2_6_2Completed(Me, New fensavo_update_KPI_transactions_2_6_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_update_KPI_transactions_2_6_C", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_KPI_transactions_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal group_id As String, ByVal save_average_mother As Boolean) As String
            ' Sixteen values: unlike the other update operations, this one sends code and
            ' trans_date ahead of record_no, and group_id and save_average_mother last.
            ' XmlSerializer writes trans_date as an xsd:dateTime whose offset depends on the
            ' Date's Kind, so Local, Utc and Unspecified values are written differently.
            Dim results() As Object = Me.Invoke("fensavo_update_KPI_transactions_2_6_C", New Object() {company_id, company_key, code, trans_date, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target, group_id, save_average_mother})
            ' Element zero of the reply converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_KPI_transactions_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal group_id As String, ByVal save_average_mother As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same sixteen-value order as the synchronous method; keep the IAsyncResult for
            ' Endfensavo_update_KPI_transactions_2_6_C.
            Return Me.BeginInvoke("fensavo_update_KPI_transactions_2_6_C", New Object() {company_id, company_key, code, trans_date, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target, group_id, save_average_mother}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_KPI_transactions_2_6_C(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal group_id As String, ByVal save_average_mother As Boolean)
            ' Forwards with userState Nothing.
            Me.fensavo_update_KPI_transactions_2_6_CAsync(company_id, company_key, code, trans_date, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target, group_id, save_average_mother, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_KPI_transactions_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal record_no As Integer, ByVal value As Double, ByVal symbol As String, ByVal who As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal transactions_target As Double, ByVal group_id As String, ByVal save_average_mother As Boolean, ByVal userState As Object)
            ' Binds the completion callback once per instance.
            If (Me.fensavo_update_KPI_transactions_2_6_COperationCompleted Is Nothing) Then
                Me.fensavo_update_KPI_transactions_2_6_COperationCompleted = AddressOf Me.Onfensavo_update_KPI_transactions_2_6_COperationCompleted
            End If
            ' Sixteen values in the synchronous order; the result arrives on
            ' fensavo_update_KPI_transactions_2_6_CCompleted.
            Me.InvokeAsync("fensavo_update_KPI_transactions_2_6_C", New Object() {company_id, company_key, code, trans_date, record_no, value, symbol, who, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, transactions_target, group_id, save_average_mother}, Me.fensavo_update_KPI_transactions_2_6_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges completion into the typed event for this operation.
        ''' </summary>
        Private Sub Onfensavo_update_KPI_transactions_2_6_COperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_KPI_transactions_2_6_CCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values of the base-class args are copied unchanged into the typed args.
                RaiseEvent fensavo_update_KPI_transactions_2_6_CCompleted(Me, New fensavo_update_KPI_transactions_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_get_KPI_daughter", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_daughter(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String) As System.Data.DataSet
            ' Four values with trans_date before code, the reverse of the save and update
            ' operations, which take code first; the array must keep this order or a String lands
            ' where the serializer expects a Date.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_daughter", New Object() {company_id, company_key, trans_date, code})
            ' The reply is cast to DataSet; a nil reply gives Nothing, so callers should test for
            ' Nothing before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_KPI_daughter(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-value order as the synchronous call.
            Return Me.BeginInvoke("fensavo_get_KPI_daughter", New Object() {company_id, company_key, trans_date, code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_KPI_daughter(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' DataSet from element zero, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_KPI_daughterAsync(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_KPI_daughterAsync(company_id, company_key, trans_date, code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_KPI_daughterAsync(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String, ByVal userState As Object)
            ' The check means the field is assigned only once; later calls go straight to
            ' InvokeAsync.
            If (Me.fensavo_get_KPI_daughterOperationCompleted Is Nothing) Then
                ' This delegate is shared by every asynchronous call of fensavo_get_KPI_daughter
                ' on this instance.
                Me.fensavo_get_KPI_daughterOperationCompleted = AddressOf Me.Onfensavo_get_KPI_daughterOperationCompleted
            End If
            ' The DataSet reply arrives on fensavo_get_KPI_daughterCompleted.
            Me.InvokeAsync("fensavo_get_KPI_daughter", New Object() {company_id, company_key, trans_date, code}, Me.fensavo_get_KPI_daughterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished fensavo_get_KPI_daughter async request.
        ''' </summary>
        Private Sub Onfensavo_get_KPI_daughterOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned DataSet is discarded.
            If (Not (Me.fensavo_get_KPI_daughterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged beside the results array.
                RaiseEvent fensavo_get_KPI_daughterCompleted(Me, New fensavo_get_KPI_daughterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_get_KPI_daughter_2_6_D", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_KPI_daughter_2_6_D(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String) As System.Data.DataSet
            ' This takes the same arguments in the same order as fensavo_get_KPI_daughter. Only
            ' the name string decides which operation the service runs.
            Dim results() As Object = Me.Invoke("fensavo_get_KPI_daughter_2_6_D", New Object() {company_id, company_key, trans_date, code})
            ' Element zero of the reply cast to DataSet; Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_KPI_daughter_2_6_D(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only the name string separates this from fensavo_get_KPI_daughter.
            Return Me.BeginInvoke("fensavo_get_KPI_daughter_2_6_D", New Object() {company_id, company_key, trans_date, code}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_KPI_daughter_2_6_D(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the _2_6_D request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_KPI_daughter_2_6_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_KPI_daughter_2_6_DAsync(company_id, company_key, trans_date, code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_KPI_daughter_2_6_DAsync(ByVal company_id As String, ByVal company_key As String, ByVal trans_date As Date, ByVal code As String, ByVal userState As Object)
            ' One-time binding of the _2_6_D completion callback.
            If (Me.fensavo_get_KPI_daughter_2_6_DOperationCompleted Is Nothing) Then
                Me.fensavo_get_KPI_daughter_2_6_DOperationCompleted = AddressOf Me.Onfensavo_get_KPI_daughter_2_6_DOperationCompleted
            End If
            ' Completion goes to fensavo_get_KPI_daughter_2_6_DCompleted, separate from
            ' fensavo_get_KPI_daughterCompleted, so handlers of one never receive replies of the
            ' other.
            Me.InvokeAsync("fensavo_get_KPI_daughter_2_6_D", New Object() {company_id, company_key, trans_date, code}, Me.fensavo_get_KPI_daughter_2_6_DOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges completion into the typed _2_6_D event.
        ''' </summary>
        Private Sub Onfensavo_get_KPI_daughter_2_6_DOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_KPI_daughter_2_6_DCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are repacked unchanged for the handler.
                RaiseEvent fensavo_get_KPI_daughter_2_6_DCompleted(Me, New fensavo_get_KPI_daughter_2_6_DCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_get_attention_KPI", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_KPI(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal KPI_code1 As String, ByVal KPI_code2 As String, ByVal KPI_code3 As String, ByVal KPI_code4 As String) As System.Data.DataSet
            ' Seven values: choice as Integer, then the four KPI codes in slots one to four; the
            ' proxy checks neither choice nor the codes, so any values reach the service as given.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_KPI", New Object() {company_id, company_key, choice, KPI_code1, KPI_code2, KPI_code3, KPI_code4})
            ' Element zero cast to DataSet; Nothing when the reply has no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_attention_KPI(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal KPI_code1 As String, ByVal KPI_code2 As String, ByVal KPI_code3 As String, ByVal KPI_code4 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value order as the synchronous call.
            Return Me.BeginInvoke("fensavo_get_attention_KPI", New Object() {company_id, company_key, choice, KPI_code1, KPI_code2, KPI_code3, KPI_code4}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_attention_KPI(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_attention_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal KPI_code1 As String, ByVal KPI_code2 As String, ByVal KPI_code3 As String, ByVal KPI_code4 As String)
            ' Forwards with userState Nothing.
            Me.fensavo_get_attention_KPIAsync(company_id, company_key, choice, KPI_code1, KPI_code2, KPI_code3, KPI_code4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_attention_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal choice As Integer, ByVal KPI_code1 As String, ByVal KPI_code2 As String, ByVal KPI_code3 As String, ByVal KPI_code4 As String, ByVal userState As Object)
            ' Binds the completion callback on first use only.
            If (Me.fensavo_get_attention_KPIOperationCompleted Is Nothing) Then
                Me.fensavo_get_attention_KPIOperationCompleted = AddressOf Me.Onfensavo_get_attention_KPIOperationCompleted
            End If
            ' The DataSet reply arrives on fensavo_get_attention_KPICompleted.
            Me.InvokeAsync("fensavo_get_attention_KPI", New Object() {company_id, company_key, choice, KPI_code1, KPI_code2, KPI_code3, KPI_code4}, Me.fensavo_get_attention_KPIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished fensavo_get_attention_KPI async request.
        ''' </summary>
        Private Sub Onfensavo_get_attention_KPIOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached, dropping the DataSet.
            If (Not (Me.fensavo_get_attention_KPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so a handler can skip the results of a failed
                ' or stopped call.
                RaiseEvent fensavo_get_attention_KPICompleted(Me, New fensavo_get_attention_KPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.kpi-service.example/ws/Service1/fensavo_get_attention_KPI_slide", RequestNamespace:="http://www.kpi-service.example/ws/Service1", ResponseNamespace:="http://www.kpi-service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_attention_KPI_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal slide_type_id As Integer) As System.Data.DataSet
            ' Four values: two strings, then slide_id and slide_type_id as Integers; the proxy
            ' applies no range check, so any Integer reaches the service.
            Dim results() As Object = Me.Invoke("fensavo_get_attention_KPI_slide", New Object() {company_id, company_key, slide_id, slide_type_id})
            ' Element zero cast to DataSet; Nothing when the reply has no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_attention_KPI_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal slide_type_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-value order as the synchronous call; the IAsyncResult goes to
            ' Endfensavo_get_attention_KPI_slide.
            Return Me.BeginInvoke("fensavo_get_attention_KPI_slide", New Object() {company_id, company_key, slide_id, slide_type_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_attention_KPI_slide(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the request and rethrows any exception it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_attention_KPI_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal slide_type_id As Integer)
            ' Forwards to the userState overload with Nothing, so the caller holds no token for
            ' matching or cancelling this request.
            Me.fensavo_get_attention_KPI_slideAsync(company_id, company_key, slide_id, slide_type_id, Nothing)
        End Sub
        
    End Class
    
End Namespace
