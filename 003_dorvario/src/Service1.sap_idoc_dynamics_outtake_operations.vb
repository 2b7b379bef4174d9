' Client-side methods that call operations on a remote SOAP web service: retrying and fetching
' interface files, reading material lists, reporting material withdrawals, updating stop reasons,
' building machine reports, reading label data and machine data, and moving an activity record.
' Each operation gets up to three call styles from the inherited SoapHttpClientProtocol: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based call through InvokeAsync that ends in a private handler which raises a Completed
' event. Every style packs the arguments into an object array in the parameter order of the
' blocking method and reads the return value from the first slot of the result array. The
' event-based path stores a callback delegate in a per-operation field on first use and reuses it
' after that. Apart from those delegate fields and the inherited protocol settings, nothing is
' shared between calls.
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
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_retry_sap_idoc_bad_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_retry_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String, ByVal file As String) As Boolean
        ' Invoke finds the method named by this string on the class through reflection and reads
        ' its SOAP attribute and parameter list. The string must therefore equal this method's
        ' name, and the array must list the arguments in declaration order. Renaming the method,
        ' or reordering either side, breaks the request. The call blocks until the response
        ' arrives; a SOAP fault surfaces as a SoapException and a transport failure as a
        ' WebException.
        Dim results() As Object = Me.Invoke("fensavo_retry_sap_idoc_bad_reportings", New Object() {company_id, company_key, file})
        ' results(0) holds the deserialized return value; later slots would hold ByRef values, and
        ' this operation has none. The conversion is written out even though Option Strict is off.
        ' In VB, CType of Nothing to Boolean gives False, so a missing value reads as False rather
        ' than failing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_retry_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request and returns at once without waiting for the server. The callback
        ' fires when the response is in, not necessarily on the calling thread. asyncState comes
        ' back as the AsyncState of the returned IAsyncResult, and the caller passes that
        ' IAsyncResult to the matching End method.
        Return Me.BeginInvoke("fensavo_retry_sap_idoc_bad_reportings", New Object() {company_id, company_key, file}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_retry_sap_idoc_bad_reportings(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the request started by the matching Begin call finishes. Any SOAP
        ' fault or transport error from that request is thrown here, not in the Begin call or the
        ' callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the result the same way as the blocking call, so both styles give the same value
        ' for the same response.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_retry_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String)
        ' Passes Nothing as the user state. Several such calls can then run at once, but the
        ' caller gets no token to tell their completions apart or to cancel one through
        ' CancelAsync.
        Me.fensavo_retry_sap_idoc_bad_reportingsAsync(company_id, company_key, file, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_retry_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and kept in this field,
        ' so repeated calls reuse one delegate instead of allocating a new one each time.
        If (Me.fensavo_retry_sap_idoc_bad_reportingsOperationCompleted Is Nothing) Then
            Me.fensavo_retry_sap_idoc_bad_reportingsOperationCompleted = AddressOf Me.Onfensavo_retry_sap_idoc_bad_reportingsOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate
        ' runs there, for example on the UI thread of a forms application. Errors are not thrown
        ' here but arrive later in the completion arguments. The base class rejects a non-null
        ' userState that is still pending from an earlier call on this instance.
        Me.InvokeAsync("fensavo_retry_sap_idoc_bad_reportings", New Object() {company_id, company_key, file}, Me.fensavo_retry_sap_idoc_bad_reportingsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an event-based request for this operation finishes. arg is the base class's
    ''' InvokeCompletedEventArgs, typed as Object because of the callback delegate's signature.
    ''' </summary>
    Private Sub Onfensavo_retry_sap_idoc_bad_reportingsOperationCompleted(ByVal arg As Object)
        ' The field ending in CompletedEvent is the hidden delegate field that VB creates for the
        ' event and that holds the attached handlers. If no handler is attached, the outcome,
        ' including any error, is dropped without notice.
        If (Not (Me.fensavo_retry_sap_idoc_bad_reportingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the operation-specific argument
            ' object. Handlers can therefore tell this request apart by the userState it was
            ' started with.
            RaiseEvent fensavo_retry_sap_idoc_bad_reportingsCompleted(Me, New fensavo_retry_sap_idoc_bad_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sap_idoc_file", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_sap_idoc_file(ByVal company_id As String, ByVal company_key As String, ByVal file As String) As String
        ' Sends the same three arguments as the retry operation above but returns text instead of
        ' a flag; the same rule tying the string to the method name applies.
        Dim results() As Object = Me.Invoke("fensavo_get_sap_idoc_file", New Object() {company_id, company_key, file})
        ' If the response has no string value, CType gives Nothing, not an empty string, so
        ' callers should check for Nothing before using the text.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_sap_idoc_file(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin variant for the file-fetch operation; the string names the blocking method,
        ' whose metadata describes the message.
        Return Me.BeginInvoke("fensavo_get_sap_idoc_file", New Object() {company_id, company_key, file}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_sap_idoc_file(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any error of the fetch started by the matching Begin call, then returns the
        ' text the same way as the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sap_idoc_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String)
        ' Convenience overload with no user state; the completion is still reported through the
        ' event.
        Me.fensavo_get_sap_idoc_fileAsync(company_id, company_key, file, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_sap_idoc_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal userState As Object)
        ' The file-fetch operation keeps its own delegate field, so its completions never reach
        ' the handler of another operation.
        If (Me.fensavo_get_sap_idoc_fileOperationCompleted Is Nothing) Then
            Me.fensavo_get_sap_idoc_fileOperationCompleted = AddressOf Me.Onfensavo_get_sap_idoc_fileOperationCompleted
        End If
        ' The array mirrors the blocking method's three parameters in the same order; a mismatch
        ' would put values under the wrong element names.
        Me.InvokeAsync("fensavo_get_sap_idoc_file", New Object() {company_id, company_key, file}, Me.fensavo_get_sap_idoc_fileOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_sap_idoc_fileOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a fetched file string is discarded.
        If (Not (Me.fensavo_get_sap_idoc_fileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap the raw result array; the text sits in its first element, as in
            ' the blocking call.
            RaiseEvent fensavo_get_sap_idoc_fileCompleted(Me, New fensavo_get_sap_idoc_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_materials_dynamics", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function get_materials_dynamics(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strWo As String, ByVal strManufacturing_row As String, ByVal ManufactOrderLineNo As String) As System.Data.DataSet
        ' Five strings go out in this order: strCompany_id, strCompany_key, strWo,
        ' strManufacturing_row and ManufactOrderLineNo. Values are matched to parameters by
        ' position, so swapping two of them in the array sends each under the other's element name
        ' with no error on this side.
        Dim results() As Object = Me.Invoke("get_materials_dynamics", New Object() {strCompany_id, strCompany_key, strWo, strManufacturing_row, ManufactOrderLineNo})
        ' The DataSet is rebuilt from the schema and rows carried in the response XML; if the
        ' response holds no data set, the result is Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginget_materials_dynamics(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strWo As String, ByVal strManufacturing_row As String, ByVal ManufactOrderLineNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must stay in step with the one in the blocking method, because BeginInvoke
        ' maps it onto that method's parameter list, not onto this method's.
        Return Me.BeginInvoke("get_materials_dynamics", New Object() {strCompany_id, strCompany_key, strWo, strManufacturing_row, ManufactOrderLineNo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endget_materials_dynamics(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the materials request begun earlier and rethrows its failure here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call; the caller owns the returned DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub get_materials_dynamicsAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strWo As String, ByVal strManufacturing_row As String, ByVal ManufactOrderLineNo As String)
        ' Forwards with Nothing as user state to the full overload below.
        Me.get_materials_dynamicsAsync(strCompany_id, strCompany_key, strWo, strManufacturing_row, ManufactOrderLineNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub get_materials_dynamicsAsync(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strWo As String, ByVal strManufacturing_row As String, ByVal ManufactOrderLineNo As String, ByVal userState As Object)
        ' The first call wires the completion delegate; later calls find it already set and skip
        ' this step.
        If (Me.get_materials_dynamicsOperationCompleted Is Nothing) Then
            Me.get_materials_dynamicsOperationCompleted = AddressOf Me.Onget_materials_dynamicsOperationCompleted
        End If
        ' Starts the request and returns at once; the DataSet reaches callers only through the
        ' Completed event.
        Me.InvokeAsync("get_materials_dynamics", New Object() {strCompany_id, strCompany_key, strWo, strManufacturing_row, ManufactOrderLineNo}, Me.get_materials_dynamicsOperationCompleted, userState)
    End Sub
    
    Private Sub Onget_materials_dynamicsOperationCompleted(ByVal arg As Object)
        ' Completions with no subscriber are dropped, including the returned DataSet.
        If (Not (Me.get_materials_dynamicsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the outcome on the context captured when InvokeAsync was called.
            RaiseEvent get_materials_dynamicsCompleted(Me, New get_materials_dynamicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_dynamics_material_outtake", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_dynamics_material_outtake(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactOrderLineNo As String, ByVal ComponentLineNo As String, ByVal PostDate As String, ByVal ItemNo As String, ByVal Quantity As String, ByVal LocationCode As String, ByVal BinCode As String, ByVal LotNo As String) As String
        ' Eleven values, all passed as strings, including PostDate and Quantity. Nothing on this
        ' side parses them, formats them for a culture or checks their range, so the text must
        ' already be in a form the service accepts.
        Dim results() As Object = Me.Invoke("fensavo_report_dynamics_material_outtake", New Object() {company_id, company_key, ManufactNo, ManufactOrderLineNo, ComponentLineNo, PostDate, ItemNo, Quantity, LocationCode, BinCode, LotNo})
        ' The service's reply is returned as text; a missing value gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_dynamics_material_outtake(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactOrderLineNo As String, ByVal ComponentLineNo As String, ByVal PostDate As String, ByVal ItemNo As String, ByVal Quantity As String, ByVal LocationCode As String, ByVal BinCode As String, ByVal LotNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same eleven values plus callback and state. The order must match the blocking
        ' method's parameter list, since the message is built from that method's metadata.
        Return Me.BeginInvoke("fensavo_report_dynamics_material_outtake", New Object() {company_id, company_key, ManufactNo, ManufactOrderLineNo, ComponentLineNo, PostDate, ItemNo, Quantity, LocationCode, BinCode, LotNo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_dynamics_material_outtake(ByVal asyncResult As System.IAsyncResult) As String
        ' Any fault raised for the withdrawal report appears here, once the request has finished.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_dynamics_material_outtakeAsync(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactOrderLineNo As String, ByVal ComponentLineNo As String, ByVal PostDate As String, ByVal ItemNo As String, ByVal Quantity As String, ByVal LocationCode As String, ByVal BinCode As String, ByVal LotNo As String)
        ' Forwards all eleven values unchanged and adds Nothing as user state.
        Me.fensavo_report_dynamics_material_outtakeAsync(company_id, company_key, ManufactNo, ManufactOrderLineNo, ComponentLineNo, PostDate, ItemNo, Quantity, LocationCode, BinCode, LotNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_dynamics_material_outtakeAsync(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactOrderLineNo As String, ByVal ComponentLineNo As String, ByVal PostDate As String, ByVal ItemNo As String, ByVal Quantity As String, ByVal LocationCode As String, ByVal BinCode As String, ByVal LotNo As String, ByVal userState As Object)
        ' Each operation has its own delegate field, so completions of different operations never
        ' cross.
        If (Me.fensavo_report_dynamics_material_outtakeOperationCompleted Is Nothing) Then
            Me.fensavo_report_dynamics_material_outtakeOperationCompleted = AddressOf Me.Onfensavo_report_dynamics_material_outtakeOperationCompleted
        End If
        ' Because errors are delivered in the event and not thrown, a withdrawal report that fails
        ' goes unreported unless a handler checks the Error value.
        Me.InvokeAsync("fensavo_report_dynamics_material_outtake", New Object() {company_id, company_key, ManufactNo, ManufactOrderLineNo, ComponentLineNo, PostDate, ItemNo, Quantity, LocationCode, BinCode, LotNo}, Me.fensavo_report_dynamics_material_outtakeOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_dynamics_material_outtakeOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply text and any error are lost.
        If (Not (Me.fensavo_report_dynamics_material_outtakeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged next to the raw results.
            RaiseEvent fensavo_report_dynamics_material_outtakeCompleted(Me, New fensavo_report_dynamics_material_outtakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_stop_reason_eTouch_16_1_81", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_stop_reason_eTouch_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal user As String) As String
        ' dsStop_reason is written into the request as XML by the DataSet's own serialization,
        ' schema and rows included, so a large data set makes a large request. strIP and user are
        ' sent exactly as given.
        Dim results() As Object = Me.Invoke("fensavo_update_stop_reason_eTouch_16_1_81", New Object() {company_id, company_key, dsStop_reason, strIP, user})
        ' The reply comes back as text; a missing value gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_stop_reason_eTouch_16_1_81(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal user As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The data set reference goes into the array as is; no copy is made here.
        Return Me.BeginInvoke("fensavo_update_stop_reason_eTouch_16_1_81", New Object() {company_id, company_key, dsStop_reason, strIP, user}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_stop_reason_eTouch_16_1_81(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the stop-reason update begun earlier and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal user As String)
        ' Forwards with no user state; the caller learns the result only from the Completed event.
        Me.fensavo_update_stop_reason_eTouch_16_1_81Async(company_id, company_key, dsStop_reason, strIP, user, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_stop_reason_eTouch_16_1_81Async(ByVal company_id As String, ByVal company_key As String, ByVal dsStop_reason As System.Data.DataSet, ByVal strIP As String, ByVal user As String, ByVal userState As Object)
        ' Wires the stop-reason completion delegate on first use only.
        If (Me.fensavo_update_stop_reason_eTouch_16_1_81OperationCompleted Is Nothing) Then
            Me.fensavo_update_stop_reason_eTouch_16_1_81OperationCompleted = AddressOf Me.Onfensavo_update_stop_reason_eTouch_16_1_81OperationCompleted
        End If
        ' The argument order here matches the blocking method: company_id, company_key,
        ' dsStop_reason, strIP, then user.
        Me.InvokeAsync("fensavo_update_stop_reason_eTouch_16_1_81", New Object() {company_id, company_key, dsStop_reason, strIP, user}, Me.fensavo_update_stop_reason_eTouch_16_1_81OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_update_stop_reason_eTouch_16_1_81OperationCompleted(ByVal arg As Object)
        ' A failed update with no subscriber leaves no trace on the client.
        If (Not (Me.fensavo_update_stop_reason_eTouch_16_1_81CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error before reading the result text.
            RaiseEvent fensavo_update_stop_reason_eTouch_16_1_81Completed(Me, New fensavo_update_stop_reason_eTouch_16_1_81CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_all_mac" & _ 
        "hines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_mtbf_production_report_all_machines(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
        ' Thirteen arguments: nine strings, the machines DataSet, two Booleans and two Integers.
        ' The Booleans and Integers are always written as XML boolean and int values, while the
        ' date, shift and part bounds go as plain text with no check that a from value precedes
        ' its to value.
        Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_all_machines", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level})
        ' The report comes back as a DataSet rebuilt from the response XML.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_mtbf_production_report_all_machines(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The two Integer bounds are boxed into the array; the order must match the blocking
        ' method.
        Return Me.BeginInvoke("fensavo_get_mtbf_production_report_all_machines", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_mtbf_production_report_all_machines(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' A report request can take a while. EndInvoke blocks the calling thread until it
        ' finishes, so callers that must stay responsive should call it from the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_all_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
        ' Passes every filter through and adds Nothing as user state.
        Me.fensavo_get_mtbf_production_report_all_machinesAsync(company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_all_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
        ' Wires the report completion delegate on first use.
        If (Me.fensavo_get_mtbf_production_report_all_machinesOperationCompleted Is Nothing) Then
            Me.fensavo_get_mtbf_production_report_all_machinesOperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_all_machinesOperationCompleted
        End If
        ' Starts the report without blocking; the DataSet comes back through the Completed event.
        Me.InvokeAsync("fensavo_get_mtbf_production_report_all_machines", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level}, Me.fensavo_get_mtbf_production_report_all_machinesOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_mtbf_production_report_all_machinesOperationCompleted(ByVal arg As Object)
        ' If nobody subscribed, the report DataSet is discarded.
        If (Not (Me.fensavo_get_mtbf_production_report_all_machinesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw result array and read the report from its first element.
            RaiseEvent fensavo_get_mtbf_production_report_all_machinesCompleted(Me, New fensavo_get_mtbf_production_report_all_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_all_mac" & _ 
        "hines_16_1_105", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_mtbf_production_report_all_machines_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer) As System.Data.DataSet
        ' Same signature and argument order as the report call above. Only the operation name, and
        ' with it the SOAP action and wrapper element, differs, so the choice between the two is
        ' purely which operation the service receives.
        Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_all_machines_16_1_105", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level})
        ' Unpacked exactly like the earlier report call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_mtbf_production_report_all_machines_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string ends in _16_1_105 and must not be confused with the operation without that
        ' suffix.
        Return Me.BeginInvoke("fensavo_get_mtbf_production_report_all_machines_16_1_105", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_mtbf_production_report_all_machines_16_1_105(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Completes the suffixed report request and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_all_machines_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer)
        ' Forwards with Nothing as user state.
        Me.fensavo_get_mtbf_production_report_all_machines_16_1_105Async(company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_mtbf_production_report_all_machines_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machines As System.Data.DataSet, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal stop_reason As Boolean, ByVal machines_in_line As Boolean, ByVal from_availability_level As Integer, ByVal to_availability_level As Integer, ByVal userState As Object)
        ' This delegate field is separate from the one for the report without the suffix, so each
        ' report raises its own event.
        If (Me.fensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted Is Nothing) Then
            Me.fensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted
        End If
        ' All thirteen values go out in declaration order.
        Me.InvokeAsync("fensavo_get_mtbf_production_report_all_machines_16_1_105", New Object() {company_id, company_key, machines, from_date, to_date, from_shift, to_shift, from_part, to_part, stop_reason, machines_in_line, from_availability_level, to_availability_level}, Me.fensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is dropped.
        If (Not (Me.fensavo_get_mtbf_production_report_all_machines_16_1_105CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args type matches this operation's own Completed event.
            RaiseEvent fensavo_get_mtbf_production_report_all_machines_16_1_105Completed(Me, New fensavo_get_mtbf_production_report_all_machines_16_1_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_nice_label_data", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_nice_label_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As System.Data.DataSet
        ' Four strings: company_id, company_key, machine_id and card_no, sent unchanged in that
        ' order.
        Dim results() As Object = Me.Invoke("fensavo_get_nice_label_data", New Object() {company_id, company_key, machine_id, card_no})
        ' The reply is a DataSet; a missing value gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_nice_label_data(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin variant of the label-data request; the callback and state are not part of the
        ' message.
        Return Me.BeginInvoke("fensavo_get_nice_label_data", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_nice_label_data(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows any failure of the label-data request begun earlier.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_nice_label_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
        ' Forwards with no user state.
        Me.fensavo_get_nice_label_dataAsync(company_id, company_key, machine_id, card_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_nice_label_dataAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
        ' Wires the label-data completion delegate on first use only.
        If (Me.fensavo_get_nice_label_dataOperationCompleted Is Nothing) Then
            Me.fensavo_get_nice_label_dataOperationCompleted = AddressOf Me.Onfensavo_get_nice_label_dataOperationCompleted
        End If
        ' Starts the label-data request; results arrive through the Completed event.
        Me.InvokeAsync("fensavo_get_nice_label_data", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_get_nice_label_dataOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_nice_label_dataOperationCompleted(ByVal arg As Object)
        ' The label data is discarded when no handler is attached.
        If (Not (Me.fensavo_get_nice_label_dataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so handlers can tell a failure from an empty
            ' result.
            RaiseEvent fensavo_get_nice_label_dataCompleted(Me, New fensavo_get_nice_label_dataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_machine_SF", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_SF(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As System.Data.DataSet
        ' Three strings are sent, with strMachine_id last; the blocking call waits for the DataSet
        ' reply.
        Dim results() As Object = Me.Invoke("fensavo_get_machine_SF", New Object() {company_id, company_key, strMachine_id})
        ' A reply without a data set gives Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_machine_SF(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Array order matches the blocking method: company_id, company_key, strMachine_id.
        Return Me.BeginInvoke("fensavo_get_machine_SF", New Object() {company_id, company_key, strMachine_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_machine_SF(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the machine-data request and rethrows its failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_SFAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String)
        ' Forwards with Nothing as user state.
        Me.fensavo_get_machine_SFAsync(company_id, company_key, strMachine_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_machine_SFAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal userState As Object)
        ' Wires this operation's completion delegate on first use.
        If (Me.fensavo_get_machine_SFOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_SFOperationCompleted = AddressOf Me.Onfensavo_get_machine_SFOperationCompleted
        End If
        ' Returns at once; the DataSet arrives through the Completed event.
        Me.InvokeAsync("fensavo_get_machine_SF", New Object() {company_id, company_key, strMachine_id}, Me.fensavo_get_machine_SFOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_machine_SFOperationCompleted(ByVal arg As Object)
        ' No subscriber means the machine data is lost.
        If (Not (Me.fensavo_get_machine_SFCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the same four outcome values as the other operations.
            RaiseEvent fensavo_get_machine_SFCompleted(Me, New fensavo_get_machine_SFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_move_internal_activity", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_move_internal_activity(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal create_date As String, ByVal action_type_id As Integer) As Boolean
        ' record_no and action_type_id are Integers, so they are always written as XML int values
        ' and cannot be left out; create_date is sent as text with no date check on this side.
        Dim results() As Object = Me.Invoke("fensavo_move_internal_activity", New Object() {company_id, company_key, record_no, create_date, action_type_id})
        ' Boolean result as in the retry operation: in VB, CType of Nothing to Boolean gives
        ' False, so a missing value reads as False.
        Return CType(results(0),Boolean)
    End Function
    
End Class
