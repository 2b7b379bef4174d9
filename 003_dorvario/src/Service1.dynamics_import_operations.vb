' Forwards calls to a remote SOAP service: material outtake by card, scrap history, data and
' material-text imports, stored files, finishing activities and operation reports. Most operations
' come in three forms: a blocking call through Invoke, a Begin/End pair on the IAsyncResult
' pattern, and an ...Async method whose completion raises a ...Completed event. Every form packs
' its arguments into an Object array in parameter order and passes it, with the web method name,
' to the SoapHttpClientProtocol base class. The base class writes the literal, wrapped request and
' returns the reply as an array whose first element is the return value. The event form also uses
' a completion delegate field per operation, created on first use, and checks the event's backing
' field before raising.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the 16_1_118 outtake request and returns at once with an IAsyncResult; callback runs
    ''' when the reply is in, and asyncState can be read back from the result. The base class maps
    ''' array positions to SOAP elements by position, so the nine values must follow the web
    ''' method's declared parameter order. Swapping wo and op_no, both strings, would still compile
    ''' and send the wrong data.
    ''' </summary>
    Public Function Beginfensavo_perform_material_outtake_by_card_no_16_1_118(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_perform_material_outtake_by_card_no_16_1_118", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only the IAsyncResult returned by the matching Begin method belongs here. EndInvoke waits
    ''' for the reply if it has not arrived, and a SOAP fault or transport failure is thrown here
    ''' rather than from Begin.
    ''' </summary>
    Public Function Endfensavo_perform_material_outtake_by_card_no_16_1_118(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The server's string is the first element of the results array; a Nothing there stays
        ' Nothing after CType.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No state token is passed, so a Completed handler cannot tell concurrent 16_1_118 calls apart
    ''' through UserState.
    ''' </summary>
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer)
        Me.fensavo_perform_material_outtake_by_card_no_16_1_118Async(company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_16_1_118Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal userState As Object)
        ' The completion delegate is built on the first async call and kept in the field, so later
        ' calls reuse the same SendOrPostCallback instead of allocating a new one.
        If (Me.fensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted Is Nothing) Then
            Me.fensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted = AddressOf Me.Onfensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class calls the delegate
        ' above with an InvokeCompletedEventArgs, posted through the synchronization context
        ' captured at this call, so a UI caller receives the event on its own thread.
        Me.InvokeAsync("fensavo_perform_material_outtake_by_card_no_16_1_118", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link}, Me.fensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's untyped completion callback to the typed Completed event for this
    ''' operation.
    ''' </summary>
    Private Sub Onfensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted(ByVal arg As Object)
        ' In VB the event's hidden backing field is Nothing while no handler is attached; the
        ' reply, including any error, is then dropped without notice.
        If (Not (Me.fensavo_perform_material_outtake_by_card_no_16_1_118CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw results array along with the error, the cancel flag
            ' and the caller's token. A handler should check Error and Cancelled before using the
            ' results.
            RaiseEvent fensavo_perform_material_outtake_by_card_no_16_1_118Completed(Me, New fensavo_perform_material_outtake_by_card_no_16_1_118CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action, the two namespaces and the literal wrapped style set the message shape: the
    ''' method name becomes the wrapper element, and each parameter becomes a child element named
    ''' after the parameter, so renaming a parameter changes the XML sent. The action string is
    ''' split across two source lines; "..._by_card_no_" and "21_8_1" join into one action ending in
    ''' the method name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_perform_material_outtake_by_card_no_" & _ 
        "21_8_1", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_perform_material_outtake_by_card_no_21_8_1(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal trans_time As String) As String
        ' Invoke looks up the web method by this name string, so it must match this method's own
        ' name exactly. The ten values go in declared order; compared with the 16_1_118 form,
        ' trans_time is sent as a tenth element.
        Dim results() As Object = Me.Invoke("fensavo_perform_material_outtake_by_card_no_21_8_1", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link, trans_time})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The same ten-value array is built here, in the blocking form and in the event form. A change
    ''' to the parameter list has to be made in all three places, or the forms will send different
    ''' messages.
    ''' </summary>
    Public Function Beginfensavo_perform_material_outtake_by_card_no_21_8_1(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal trans_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_perform_material_outtake_by_card_no_21_8_1", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link, trans_time}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass only the handle from Beginfensavo_perform_material_outtake_by_card_no_21_8_1, because
    ''' the cast below expects the string result of this operation.
    ''' </summary>
    Public Function Endfensavo_perform_material_outtake_by_card_no_21_8_1(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with Nothing as the state token.
    ''' </summary>
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_21_8_1Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal trans_time As String)
        Me.fensavo_perform_material_outtake_by_card_no_21_8_1Async(company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link, trans_time, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_perform_material_outtake_by_card_no_21_8_1Async(ByVal company_id As String, ByVal company_key As String, ByVal wo As String, ByVal op_no As String, ByVal card_no As String, ByVal dblQty As Double, ByVal strMachine_id As String, ByVal reporting_source As String, ByVal reporting_record_link As Integer, ByVal trans_time As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so a reply is routed to the callback that
        ' raises the event for the same operation.
        If (Me.fensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted Is Nothing) Then
            Me.fensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted = AddressOf Me.Onfensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted
        End If
        ' trans_time travels as plain text. The proxy does no date parsing or formatting, so the
        ' caller must supply the text in the form the server accepts.
        Me.InvokeAsync("fensavo_perform_material_outtake_by_card_no_21_8_1", New Object() {company_id, company_key, wo, op_no, card_no, dblQty, strMachine_id, reporting_source, reporting_record_link, trans_time}, Me.fensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Does not throw on a server error itself; the exception only rides in Error for the handler
    ''' to inspect.
    ''' </summary>
    Private Sub Onfensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_perform_material_outtake_by_card_no_21_8_1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_perform_material_outtake_by_card_no_21_8_1Completed(Me, New fensavo_perform_material_outtake_by_card_no_21_8_1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action is again split in two: "..._16_1_8" and "0" join to end in _16_1_80, the same
    ''' name that Invoke is given below. The DataSet in the reply is rebuilt by the XML serializer,
    ''' so its tables and columns are whatever the server sends.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_scrap_history_from_client_16_1_8" & _ 
        "0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_scrap_history_from_client_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String) As System.Data.DataSet
        ' machine_id, start_time and end_time go as text; the time filter and its format are
        ' handled by the server, not here.
        Dim results() As Object = Me.Invoke("fensavo_get_scrap_history_from_client_16_1_80", New Object() {company_id, company_key, machine_id, start_time, end_time})
        ' If the reply holds no DataSet, CType yields Nothing, so callers should check the result
        ' before reading its Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' With the Begin form, the callback is not posted back to the caller's synchronization context
    ''' the way the event form is, so UI code must marshal its own updates.
    ''' </summary>
    Public Function Beginfensavo_get_scrap_history_from_client_16_1_80(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_scrap_history_from_client_16_1_80", New Object() {company_id, company_key, machine_id, start_time, end_time}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The cast assumes the first result element is a DataSet, which holds only for a handle from
    ''' Beginfensavo_get_scrap_history_from_client_16_1_80.
    ''' </summary>
    Public Function Endfensavo_get_scrap_history_from_client_16_1_80(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the scrap-history query with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_scrap_history_from_client_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String)
        Me.fensavo_get_scrap_history_from_client_16_1_80Async(company_id, company_key, machine_id, start_time, end_time, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_scrap_history_from_client_16_1_80Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_time As String, ByVal end_time As String, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused by every later scrap-history
        ' call.
        If (Me.fensavo_get_scrap_history_from_client_16_1_80OperationCompleted Is Nothing) Then
            Me.fensavo_get_scrap_history_from_client_16_1_80OperationCompleted = AddressOf Me.Onfensavo_get_scrap_history_from_client_16_1_80OperationCompleted
        End If
        ' start_time and end_time are both strings and sit next to each other, so passing them
        ' reversed compiles without complaint and sends them reversed.
        Me.InvokeAsync("fensavo_get_scrap_history_from_client_16_1_80", New Object() {company_id, company_key, machine_id, start_time, end_time}, Me.fensavo_get_scrap_history_from_client_16_1_80OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_scrap_history_from_client_16_1_80OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_scrap_history_from_client_16_1_80CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results array handed to the args has the DataSet as its first element.
            RaiseEvent fensavo_get_scrap_history_from_client_16_1_80Completed(Me, New fensavo_get_scrap_history_from_client_16_1_80CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the two company values and a machine id and gets a Boolean back; nothing is read
    ''' or imported locally by this method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_import_dynamics_data", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_import_dynamics_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_import_dynamics_data", New Object() {company_id, company_key, machine_id})
        ' In VB, a Nothing in results(0) converts to False through CType.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form of the import call; the same three-value array is built in the blocking and event
    ''' forms.
    ''' </summary>
    Public Function Beginfensavo_import_dynamics_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_import_dynamics_data", New Object() {company_id, company_key, machine_id}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows any fault from the import here, so a thrown exception and a returned
    ''' False reach the caller by different paths.
    ''' </summary>
    Public Function Endfensavo_import_dynamics_data(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the import with no state token; the result comes through
    ''' fensavo_import_dynamics_dataCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_import_dynamics_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
        Me.fensavo_import_dynamics_dataAsync(company_id, company_key, machine_id, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_import_dynamics_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
        ' Set up on first use; later calls on the same proxy reuse this delegate.
        If (Me.fensavo_import_dynamics_dataOperationCompleted Is Nothing) Then
            Me.fensavo_import_dynamics_dataOperationCompleted = AddressOf Me.Onfensavo_import_dynamics_dataOperationCompleted
        End If
        ' Three values in order company_id, company_key, machine_id, matching the blocking form.
        Me.InvokeAsync("fensavo_import_dynamics_data", New Object() {company_id, company_key, machine_id}, Me.fensavo_import_dynamics_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_import_dynamics_dataOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the Boolean result and any error are discarded.
        If (Not (Me.fensavo_import_dynamics_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_import_dynamics_dataCompleted(Me, New fensavo_import_dynamics_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole DataSet in the request body, serialized as XML, together with the flag
    ''' bolSkip_running_orders, and gets a Boolean back. The size of the message grows with the rows
    ''' in dsorders.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/import_dynamics_material_texts", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function import_dynamics_material_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsorders As System.Data.DataSet, ByVal bolSkip_running_orders As Boolean) As Boolean
        ' The array holds the same DataSet object, not a copy, so the data is read when Invoke
        ' writes the request.
        Dim results() As Object = Me.Invoke("import_dynamics_material_texts", New Object() {company_id, company_key, dsorders, bolSkip_running_orders})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The array keeps a reference to dsorders, so the caller should leave that DataSet unchanged
    ''' until EndInvoke returns.
    ''' </summary>
    Public Function Beginimport_dynamics_material_texts(ByVal company_id As String, ByVal company_key As String, ByVal dsorders As System.Data.DataSet, ByVal bolSkip_running_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("import_dynamics_material_texts", New Object() {company_id, company_key, dsorders, bolSkip_running_orders}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Boolean result for a call started by Beginimport_dynamics_material_texts; faults
    ''' are thrown here.
    ''' </summary>
    Public Function Endimport_dynamics_material_texts(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the text import without a state token.
    ''' </summary>
    Public Overloads Sub import_dynamics_material_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsorders As System.Data.DataSet, ByVal bolSkip_running_orders As Boolean)
        Me.import_dynamics_material_textsAsync(company_id, company_key, dsorders, bolSkip_running_orders, Nothing)
    End Sub
    
    Public Overloads Sub import_dynamics_material_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal dsorders As System.Data.DataSet, ByVal bolSkip_running_orders As Boolean, ByVal userState As Object)
        If (Me.import_dynamics_material_textsOperationCompleted Is Nothing) Then
            Me.import_dynamics_material_textsOperationCompleted = AddressOf Me.Onimport_dynamics_material_textsOperationCompleted
        End If
        ' As with the Begin form, dsorders is held by reference until the call completes, so
        ' editing it in the meantime can change what is sent.
        Me.InvokeAsync("import_dynamics_material_texts", New Object() {company_id, company_key, dsorders, bolSkip_running_orders}, Me.import_dynamics_material_textsOperationCompleted, userState)
    End Sub
    
    Private Sub Onimport_dynamics_material_textsOperationCompleted(ByVal arg As Object)
        ' Only an attached import_dynamics_material_textsCompleted handler sees the outcome.
        If (Not (Me.import_dynamics_material_textsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent import_dynamics_material_textsCompleted(Me, New import_dynamics_material_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the company id and key, with no order data, and returns whatever DataSet the
    ''' server builds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/import_all_dynamics_material_texts", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function import_all_dynamics_material_texts(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A Nothing in results(0) comes back as Nothing, not as an empty DataSet.
        Dim results() As Object = Me.Invoke("import_all_dynamics_material_texts", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Two-value array; the blocking and event forms must stay in step with it.
    ''' </summary>
    Public Function Beginimport_all_dynamics_material_texts(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("import_all_dynamics_material_texts", New Object() {company_id, company_key}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the DataSet if it has not arrived; failures are thrown here.
    ''' </summary>
    Public Function Endimport_all_dynamics_material_texts(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call with Nothing as userState.
    ''' </summary>
    Public Overloads Sub import_all_dynamics_material_textsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.import_all_dynamics_material_textsAsync(company_id, company_key, Nothing)
    End Sub
    
    Public Overloads Sub import_all_dynamics_material_textsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.import_all_dynamics_material_textsOperationCompleted Is Nothing) Then
            Me.import_all_dynamics_material_textsOperationCompleted = AddressOf Me.Onimport_all_dynamics_material_textsOperationCompleted
        End If
        ' The reply is posted back through the captured synchronization context, like the other
        ' event-based calls.
        Me.InvokeAsync("import_all_dynamics_material_texts", New Object() {company_id, company_key}, Me.import_all_dynamics_material_textsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises import_all_dynamics_material_textsCompleted only when a handler is attached.
    ''' </summary>
    Private Sub Onimport_all_dynamics_material_textsOperationCompleted(ByVal arg As Object)
        If (Not (Me.import_all_dynamics_material_textsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent import_all_dynamics_material_textsCompleted(Me, New import_all_dynamics_material_textsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' path is only sent to the server as text; this proxy opens and writes no local file. The
    ''' reply is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_write_stored_file_to_disk", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_write_stored_file_to_disk(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal path As String) As System.Data.DataSet
        ' record_no goes as an integer element and path as a string element, in that order after
        ' the company values.
        Dim results() As Object = Me.Invoke("fensavo_write_stored_file_to_disk", New Object() {company_id, company_key, record_no, path})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same four-value array as the blocking form, started without blocking.
    ''' </summary>
    Public Function Beginfensavo_write_stored_file_to_disk(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_write_stored_file_to_disk", New Object() {company_id, company_key, record_no, path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The cast expects the DataSet that this operation returns.
    ''' </summary>
    Public Function Endfensavo_write_stored_file_to_disk(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the state token.
    ''' </summary>
    Public Overloads Sub fensavo_write_stored_file_to_diskAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal path As String)
        Me.fensavo_write_stored_file_to_diskAsync(company_id, company_key, record_no, path, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_write_stored_file_to_diskAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal path As String, ByVal userState As Object)
        If (Me.fensavo_write_stored_file_to_diskOperationCompleted Is Nothing) Then
            Me.fensavo_write_stored_file_to_diskOperationCompleted = AddressOf Me.Onfensavo_write_stored_file_to_diskOperationCompleted
        End If
        ' The same completion delegate serves every call of this operation on this proxy; pass a
        ' distinct userState to tell concurrent calls apart in the handler.
        Me.InvokeAsync("fensavo_write_stored_file_to_disk", New Object() {company_id, company_key, record_no, path}, Me.fensavo_write_stored_file_to_diskOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_write_stored_file_to_diskOperationCompleted(ByVal arg As Object)
        ' No handler means the DataSet and any error are dropped.
        If (Not (Me.fensavo_write_stored_file_to_diskCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_write_stored_file_to_diskCompleted(Me, New fensavo_write_stored_file_to_diskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a record number with the company values and returns the server's Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_finish_activity", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_finish_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        Dim results() As Object = Me.Invoke("fensavo_finish_activity", New Object() {company_id, company_key, record_no})
        ' A Nothing in results(0) becomes False through CType.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Begin form; the callback is optional, and the handle can also be passed straight to the End
    ''' method.
    ''' </summary>
    Public Function Beginfensavo_finish_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_finish_activity", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Failures from the remote call are thrown here, not returned as False.
    ''' </summary>
    Public Function Endfensavo_finish_activity(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the call without a state token.
    ''' </summary>
    Public Overloads Sub fensavo_finish_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_finish_activityAsync(company_id, company_key, record_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_finish_activityAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_finish_activityOperationCompleted Is Nothing) Then
            Me.fensavo_finish_activityOperationCompleted = AddressOf Me.Onfensavo_finish_activityOperationCompleted
        End If
        ' Three values in order company_id, company_key, record_no.
        Me.InvokeAsync("fensavo_finish_activity", New Object() {company_id, company_key, record_no}, Me.fensavo_finish_activityOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_finish_activityOperationCompleted(ByVal arg As Object)
        ' fensavo_finish_activityCompleted is raised only when it has a handler.
        If (Not (Me.fensavo_finish_activityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_finish_activityCompleted(Me, New fensavo_finish_activityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet for a work_order and op_no pair. Both are strings, so leading zeros or
    ''' spaces are sent exactly as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_op_card_analysis", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_op_card_analysis(ByVal company_id As String, ByVal company_key As String, ByVal work_order As String, ByVal op_no As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_report_op_card_analysis", New Object() {company_id, company_key, work_order, op_no})
        ' CType yields Nothing when the reply has no DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the report query; the four values follow the declared order.
    ''' </summary>
    Public Function Beginfensavo_report_op_card_analysis(ByVal company_id As String, ByVal company_key As String, ByVal work_order As String, ByVal op_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_op_card_analysis", New Object() {company_id, company_key, work_order, op_no}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Use only the handle from Beginfensavo_report_op_card_analysis.
    ''' </summary>
    Public Function Endfensavo_report_op_card_analysis(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the query with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_report_op_card_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order As String, ByVal op_no As String)
        Me.fensavo_report_op_card_analysisAsync(company_id, company_key, work_order, op_no, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_op_card_analysisAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order As String, ByVal op_no As String, ByVal userState As Object)
        If (Me.fensavo_report_op_card_analysisOperationCompleted Is Nothing) Then
            Me.fensavo_report_op_card_analysisOperationCompleted = AddressOf Me.Onfensavo_report_op_card_analysisOperationCompleted
        End If
        ' work_order and op_no are adjacent strings, so reversing them compiles and is sent
        ' reversed.
        Me.InvokeAsync("fensavo_report_op_card_analysis", New Object() {company_id, company_key, work_order, op_no}, Me.fensavo_report_op_card_analysisOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_op_card_analysisOperationCompleted(ByVal arg As Object)
        ' Without a handler the report DataSet is discarded.
        If (Not (Me.fensavo_report_op_card_analysisCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_op_card_analysisCompleted(Me, New fensavo_report_op_card_analysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest message in this file: eleven strings plus Lot as Integer. Dates, quantities, run
    ''' time and Finished are all text, and the proxy parses none of them. For example, an
    ''' OutputQuantity of 12.5 must already be formatted by the caller as the text the server
    ''' accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_dynamics_op", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_dynamics_op(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer) As String
        ' Twelve values in declared order. ManufactNo, ManufactRow and ManufactOrderLineNo are
        ' adjacent strings, so a swap among them compiles and goes unnoticed by the proxy.
        Dim results() As Object = Me.Invoke("fensavo_report_dynamics_op", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot})
        ' The string reply is returned as received; reading any status or message in it is up to
        ' the caller.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The Begin form builds the same twelve-value array, so a new field must be added here as well
    ''' as in the blocking and event forms.
    ''' </summary>
    Public Function Beginfensavo_report_dynamics_op(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_dynamics_op", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault raised by the report call is thrown from EndInvoke here.
    ''' </summary>
    Public Function Endfensavo_report_dynamics_op(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the report without a state token.
    ''' </summary>
    Public Overloads Sub fensavo_report_dynamics_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer)
        Me.fensavo_report_dynamics_opAsync(company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_report_dynamics_opAsync(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal userState As Object)
        ' The delegate is created on the first report call and reused after that.
        If (Me.fensavo_report_dynamics_opOperationCompleted Is Nothing) Then
            Me.fensavo_report_dynamics_opOperationCompleted = AddressOf Me.Onfensavo_report_dynamics_opOperationCompleted
        End If
        ' Lot is the only non-string value and comes last, after Finished.
        Me.InvokeAsync("fensavo_report_dynamics_op", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot}, Me.fensavo_report_dynamics_opOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_dynamics_opOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the reply string and any error are dropped.
        If (Not (Me.fensavo_report_dynamics_opCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_dynamics_opCompleted(Me, New fensavo_report_dynamics_opCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
