' A client-side SOAP proxy for one remote service. Each remote operation is reached in three ways
' that share the same SOAP action and argument order. The blocking form calls Invoke and casts the
' first result. The Begin/End pair wraps BeginInvoke and EndInvoke for callback-style use. The
' event-based form calls InvokeAsync, and a private OperationCompleted handler turns the raw
' completion into a typed Completed event. The completion delegate fields are created lazily on
' first async use and then reused for every later call of that operation.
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
        ''' Completion handler for the event-based card-summary running-order call, which
        ''' InvokeAsync calls back through its stored delegate. arg is always the
        ''' InvokeCompletedEventArgs built by the base class, so the direct CType cannot fail in
        ''' practice.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted(ByVal arg As Object)
            ' The Completed event's hidden backing field in VB is Nothing until someone
            ' subscribes. With no subscribers the finished call's result, error and cancellation
            ' are simply dropped, and nothing is thrown here.
            If (Not (Me.fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEvent) Is Nothing) Then
                ' Results holds the deserialized return values in declaration order. Error is set
                ' instead when the call failed, and Cancelled is set after CancelAsync, so
                ' subscribers must check those before reading the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back unchanged so a subscriber can match this completion to
                ' the call that started it.
                RaiseEvent fensavo_get_card_summary_running_order_eTouch_16_1_10Completed(Me, New fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding. The request body is one element named after the
        ''' operation in the given namespace, with a child element per parameter named exactly as
        ''' the parameter. Renaming a parameter here therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_summary_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String) As System.Data.DataSet
            ' Invoke finds the serialization plan for this method by the string name and maps the
            ' array positionally onto the method's parameters. Both the name and the element order
            ' must match the signature, or the call fails or sends values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_3_0_A", New Object() {company_id, company_key, card_no, locations})
            ' The response's single return value arrives as element 0. The XmlSerializer rebuilds
            ' the DataSet from the schema and data the server sends inline, so tables and columns
            ' are whatever the server chose to return.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The returned IAsyncResult must later be handed
        ''' to the matching End method, and the callback, if given, runs on a pool thread when the
        ''' response arrives.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_3_0_A", New Object() {company_id, company_key, card_no, locations}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the request started by the Begin method finishes. A SOAP fault or transport
        ''' error from the call is thrown here rather than in Begin.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_3_0_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no user state. Several such calls can run at once, but
        ''' they cannot be told apart or cancelled individually.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String)
            Me.fensavo_get_card_summary_3_0_AAsync(company_id, company_key, card_no, locations, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The result arrives through the Completed event, which InvokeAsync
        ''' posts to the synchronization context that was current at this call, so a UI caller is
        ''' called back on its own thread.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal locations As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate. It is created once per proxy instance, and
            ' later calls reuse it instead of allocating a new delegate each time.
            If (Me.fensavo_get_card_summary_3_0_AOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_3_0_AOperationCompleted = AddressOf Me.Onfensavo_get_card_summary_3_0_AOperationCompleted
            End If
            ' A non-Nothing userState keys this pending call for CancelAsync. Reusing the same
            ' state object for two calls still in flight is rejected by the base class.
            Me.InvokeAsync("fensavo_get_card_summary_3_0_A", New Object() {company_id, company_key, card_no, locations}, Me.fensavo_get_card_summary_3_0_AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other completion handlers. It only wraps the base-class completion
        ''' into the operation's own event-args type and raises it when anyone is listening.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_3_0_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_3_0_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_3_0_ACompleted(Me, New fensavo_get_card_summary_3_0_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike fensavo_get_card_summary_3_0_A, this takes a single location as an Integer, sent
        ''' as an XML integer, rather than a locations string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_summary_location", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_summary_location(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal location As Integer) As System.Data.DataSet
            ' location travels as an Integer, so it is written as an XML integer element, for
            ' example 7 becomes the text 7. It cannot be Nothing: an unset value goes out as 0.
            Dim results() As Object = Me.Invoke("fensavo_get_card_summary_location", New Object() {company_id, company_key, card_no, location})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same argument array as the blocking call. Keep the two in step when changing the
        ''' signature, since each builds its own array.
        ''' </summary>
        Public Function Beginfensavo_get_card_summary_location(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal location As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_summary_location", New Object() {company_id, company_key, card_no, location}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts element 0 to DataSet. A response with no data gives Nothing, which the cast passes
        ''' through.
        ''' </summary>
        Public Function Endfensavo_get_card_summary_location(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_card_summary_locationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal location As Integer)
            Me.fensavo_get_card_summary_locationAsync(company_id, company_key, card_no, location, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is stored in a per-operation field, so this operation's events
        ''' never fire for another operation's calls on the same proxy.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_summary_locationAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal location As Integer, ByVal userState As Object)
            If (Me.fensavo_get_card_summary_locationOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_summary_locationOperationCompleted = AddressOf Me.Onfensavo_get_card_summary_locationOperationCompleted
            End If
            ' The Integer location is boxed into the Object array. Serialization still uses the
            ' declared Integer type, taken from the method signature and not from the boxed value.
            Me.InvokeAsync("fensavo_get_card_summary_location", New Object() {company_id, company_key, card_no, location}, Me.fensavo_get_card_summary_locationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the location summary event with the base-class results and leaves any error
        ''' inside the args for the subscriber to inspect.
        ''' </summary>
        Private Sub Onfensavo_get_card_summary_locationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_summary_locationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_summary_locationCompleted(Me, New fensavo_get_card_summary_locationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the card as a String, like most operations here. The element text is sent as
        ''' given, with no trimming or validation on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_card_cycle_run_time_2_4_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_card_cycle_run_time_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As System.Data.DataSet
            ' Three positional arguments. Nothing for card_no is sent per the serializer's rules
            ' for a null string, without any check on the client side.
            Dim results() As Object = Me.Invoke("fensavo_get_card_cycle_run_time_2_4_A", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_card_cycle_run_time_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_card_cycle_run_time_2_4_A", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_card_cycle_run_time_2_4_A(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_cycle_run_time_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_card_cycle_run_time_2_4_AAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the run-time completion handler the first time this operation is used
        ''' asynchronously on this instance.
        ''' </summary>
        Public Overloads Sub fensavo_get_card_cycle_run_time_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_card_cycle_run_time_2_4_AOperationCompleted Is Nothing) Then
                Me.fensavo_get_card_cycle_run_time_2_4_AOperationCompleted = AddressOf Me.Onfensavo_get_card_cycle_run_time_2_4_AOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_card_cycle_run_time_2_4_A", New Object() {company_id, company_key, card_no}, Me.fensavo_get_card_cycle_run_time_2_4_AOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_card_cycle_run_time_2_4_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_card_cycle_run_time_2_4_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_card_cycle_run_time_2_4_ACompleted(Me, New fensavo_get_card_cycle_run_time_2_4_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the card operations above, card_no here is an Integer. A caller holding a card
        ''' number as text must convert it first, for example "1234" to 1234, and values outside the
        ''' Integer range overflow before any request is made.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_scrap_good_summary_ds", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_scrap_good_summary_ds(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer) As System.Data.DataSet
            ' The Integer card_no is serialized as an XML integer element, for example 1234
            ' becomes the text 1234.
            Dim results() As Object = Me.Invoke("fensavo_get_scrap_good_summary_ds", New Object() {company_id, company_key, card_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_scrap_good_summary_ds(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_scrap_good_summary_ds", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_scrap_good_summary_ds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_scrap_good_summary_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer)
            Me.fensavo_get_scrap_good_summary_dsAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other operations. Only the operation
        ''' name, argument array and handler differ.
        ''' </summary>
        Public Overloads Sub fensavo_get_scrap_good_summary_dsAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_scrap_good_summary_dsOperationCompleted Is Nothing) Then
                Me.fensavo_get_scrap_good_summary_dsOperationCompleted = AddressOf Me.Onfensavo_get_scrap_good_summary_dsOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_scrap_good_summary_ds", New Object() {company_id, company_key, card_no}, Me.fensavo_get_scrap_good_summary_dsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the scrap/good summary event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_scrap_good_summary_dsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_scrap_good_summary_dsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_scrap_good_summary_dsCompleted(Me, New fensavo_get_scrap_good_summary_dsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One of the two operations in this file whose return value is a String rather than a
        ''' DataSet. It filters by machine and a start/end time pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_erp_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date) As String
            ' start_time and end_time are serialized as XML dateTime values, so their Kind affects
            ' the offset written. For example, a Local value carries the machine's UTC offset,
            ' while Unspecified carries none.
            Dim results() As Object = Me.Invoke("fensavo_get_erp_data", New Object() {company_id, company_key, machine_id, start_time, end_time})
            ' With Option Strict Off, CType here converts the returned object to String. An absent
            ' return element yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The two Date values are boxed into the array. Their order, start then end, must match
        ''' the signature for the server to receive them under the right element names.
        ''' </summary>
        Public Function Beginfensavo_get_erp_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_erp_data", New Object() {company_id, company_key, machine_id, start_time, end_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the text produced by the call begun with Beginfensavo_get_erp_data, and rethrows
        ''' that call's failure here.
        ''' </summary>
        Public Function Endfensavo_get_erp_data(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_erp_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date)
            Me.fensavo_get_erp_dataAsync(company_id, company_key, machine_id, start_time, end_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the machine/time-range query; the text result is delivered through
        ''' the Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_erp_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As Date, ByVal end_time As Date, ByVal userState As Object)
            If (Me.fensavo_get_erp_dataOperationCompleted Is Nothing) Then
                Me.fensavo_get_erp_dataOperationCompleted = AddressOf Me.Onfensavo_get_erp_dataOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_erp_data", New Object() {company_id, company_key, machine_id, start_time, end_time}, Me.fensavo_get_erp_dataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in the erp-data event-args type. The string result stays inside
        ''' Results until the subscriber reads it.
        ''' </summary>
        Private Sub Onfensavo_get_erp_dataOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_erp_dataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_erp_dataCompleted(Me, New fensavo_get_erp_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by card number and returns text, whereas fensavo_get_erp_data looks up by
        ''' machine and time range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_erp_data_order_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_erp_data_order_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As String
            ' card_no is a String here, so leading zeros or non-digit characters are preserved in
            ' the request as written.
            Dim results() As Object = Me.Invoke("fensavo_get_erp_data_order_no", New Object() {company_id, company_key, card_no})
            ' A missing return element yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function Beginfensavo_get_erp_data_order_no(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_erp_data_order_no", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_erp_data_order_no(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_get_erp_data_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_erp_data_order_noAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the order-number completion handler, then queues the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_erp_data_order_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_erp_data_order_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_erp_data_order_noOperationCompleted = AddressOf Me.Onfensavo_get_erp_data_order_noOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_erp_data_order_no", New Object() {company_id, company_key, card_no}, Me.fensavo_get_erp_data_order_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the order-number event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_erp_data_order_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_erp_data_order_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_erp_data_order_noCompleted(Me, New fensavo_get_erp_data_order_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters by machine_id only. The company_id and company_key pair comes first in every
        ''' operation in this file and is passed through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' Same argument shape as the two touch-parameter operations below; only the operation
            ' name string differs.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_touch_parameters(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_touch_parameters(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_touch_parametersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_object_touch_parametersAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field here is separate from those of the other two touch-parameter
        ''' variants, so each variant raises only its own Completed event.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parametersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_object_touch_parametersOperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parametersOperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parametersOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_touch_parameters", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_object_touch_parametersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the touch-parameters event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_object_touch_parametersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_touch_parametersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parametersCompleted(Me, New fensavo_get_object_touch_parametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as fensavo_get_object_touch_parameters, different SOAP action and
        ''' completion event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters_2_3", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The name string is the only thing that routes this call to the _2_3 action instead
            ' of the unsuffixed one. It must stay equal to the method name used in the attribute's
            ' action.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters_2_3", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_touch_parameters_2_3(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters_2_3", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_touch_parameters_2_3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_touch_parameters_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_object_touch_parameters_2_3Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds this variant's completion handler, then queues the request.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_2_3Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_object_touch_parameters_2_3OperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parameters_2_3OperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parameters_2_3OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_touch_parameters_2_3", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_object_touch_parameters_2_3OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_object_touch_parameters_2_3OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_touch_parameters_2_3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parameters_2_3Completed(Me, New fensavo_get_object_touch_parameters_2_3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third variant with identical parameters, sent under its own action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_object_touch_parameters_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_object_touch_parameters_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' The name string must match this method's name for Invoke to pick up this method's
            ' SOAP attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_object_touch_parameters_3_0", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_object_touch_parameters_3_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_object_touch_parameters_3_0", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_object_touch_parameters_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_object_touch_parameters_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_object_touch_parameters_3_0Async(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps a separate delegate field and event from the other two touch-parameter variants.
        ''' </summary>
        Public Overloads Sub fensavo_get_object_touch_parameters_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_object_touch_parameters_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_object_touch_parameters_3_0OperationCompleted = AddressOf Me.Onfensavo_get_object_touch_parameters_3_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_object_touch_parameters_3_0", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_object_touch_parameters_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this variant's event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_object_touch_parameters_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_object_touch_parameters_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_object_touch_parameters_3_0Completed(Me, New fensavo_get_object_touch_parameters_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company credentials; no card, machine or time filter is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pallet_flag_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_history(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Two-element argument array. Any filtering of the history happens on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_history", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_pallet_flag_history(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pallet_flag_history", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_pallet_flag_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_pallet_flag_historyAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_pallet_flag_historyAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the history completion handler, then queues the two-argument request.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_pallet_flag_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_historyOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_historyOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_pallet_flag_history", New Object() {company_id, company_key}, Me.fensavo_get_pallet_flag_historyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the pallet-history event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pallet_flag_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pallet_flag_historyCompleted(Me, New fensavo_get_pallet_flag_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as fensavo_get_pallet_flag_history, but a separate SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_pallet_flag_history_3_0_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_history_3_0_B(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Routed to the _3_0_B action purely by this name string. Its parameter list matches
            ' the unsuffixed history operation.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_history_3_0_B", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form for the _3_0_B action. Its IAsyncResult must go to
        ''' Endfensavo_get_pallet_flag_history_3_0_B, not to the unsuffixed End method.
        ''' </summary>
        Public Function Beginfensavo_get_pallet_flag_history_3_0_B(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pallet_flag_history_3_0_B", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the call begun above, or throws that call's failure.
        ''' </summary>
        Public Function Endfensavo_get_pallet_flag_history_3_0_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes a userState, passing Nothing so the call cannot be
        ''' cancelled individually through CancelAsync.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_3_0_BAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_pallet_flag_history_3_0_BAsync(company_id, company_key, Nothing)
        End Sub
        
    End Class
    
End Namespace
