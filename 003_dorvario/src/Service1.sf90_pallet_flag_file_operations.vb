' Client-side proxy calls for a SOAP web service, with each remote operation offered in up to
' three calling styles: a blocking call, a Begin/End pair built on IAsyncResult, and an
' event-based Async method that reports through a completion event. Every style packs its
' arguments into an object array in signature order and passes it, with the operation name as a
' string, to the SoapHttpClientProtocol base class. The base class serializes the array using the
' SoapDocumentMethod attribute on the blocking method of that name, then unwraps the response into
' an array whose first slot holds the return value. Each Async method lazily creates a
' per-operation completion delegate, which later raises the matching Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts fensavo_update_checklist without blocking, using the event-based pattern. The five
    ''' arguments travel to the server, and userState comes back unchanged as UserState in the
    ''' completion event, so a caller can match results to concurrent requests.
    ''' </summary>
    Public Overloads Sub fensavo_update_checklistAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal document_record_no As Integer, ByVal userState As Object)
        ' The delegate is created only on the first call and reused afterwards, so repeated calls
        ' do not allocate a new callback each time.
        If (Me.fensavo_update_checklistOperationCompleted Is Nothing) Then
            Me.fensavo_update_checklistOperationCompleted = AddressOf Me.Onfensavo_update_checklistOperationCompleted
        End If
        ' The name string must match the operation name exactly, because the base class looks up
        ' the SOAP metadata for the call by that name. The array order must follow the declared
        ' parameter order, since values are matched to parameters by position.
        Me.InvokeAsync("fensavo_update_checklist", New Object() {company_id, company_key, record_no, description, document_record_no}, Me.fensavo_update_checklistOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The base class runs this once the request finishes, succeeds, fails or is cancelled. It
    ''' turns the generic completion data into the typed event args for this operation.
    ''' </summary>
    Private Sub Onfensavo_update_checklistOperationCompleted(ByVal arg As Object)
        ' The implicit backing field of the event is Nothing when no handler is attached. In that
        ' case the result, including any error, is silently dropped.
        If (Not (Me.fensavo_update_checklistCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs boxed as Object, so the cast
            ' restores access to Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied straight into the typed args.
            ' Handlers should check Error and Cancelled before reading any result.
            RaiseEvent fensavo_update_checklistCompleted(Me, New fensavo_update_checklistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first argument is the SOAPAction header value. Wrapped style with Literal use sends one
    ''' element, named after the operation, in the request namespace, with one child element per
    ''' parameter. Renaming a parameter therefore changes the XML sent, and the server may no longer
    ''' recognize it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/create_SF90_pallet_flag_file", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_SF90_pallet_flag_file(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean) As Boolean
        ' Invoke blocks until the response arrives. A SOAP fault from the server surfaces as an
        ' exception here rather than as a False return.
        Dim results() As Object = Me.Invoke("create_SF90_pallet_flag_file", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring})
        ' Slot 0 of the unwrapped response holds the return value. If that slot were Nothing, VB's
        ' CType would yield False instead of throwing.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Begins the same operation on the IAsyncResult pattern. callback fires on completion, and
    ''' asyncState is exposed as IAsyncResult.AsyncState.
    ''' </summary>
    Public Function Begincreate_SF90_pallet_flag_file(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Reuses the operation name of the blocking method, so it relies on that method's
        ' SoapDocumentMethod attribute for its wire format.
        Return Me.BeginInvoke("create_SF90_pallet_flag_file", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult returned by the matching Begin call. It blocks if the request
    ''' has not finished yet and rethrows any error raised during the call.
    ''' </summary>
    Public Function Endcreate_SF90_pallet_flag_file(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The conversion here is the same as in the blocking method, so both calling styles give
        ' identical results for the same response.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' A convenience overload that forwards with userState set to Nothing. Completion handlers then
    ''' see Nothing as UserState and cannot tell calls apart.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean)
        Me.create_SF90_pallet_flag_fileAsync(company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start for create_SF90_pallet_flag_file. It returns at once, and the Boolean
    ''' outcome arrives later through the completion event args.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_fileAsync(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal userState As Object)
        ' The completion delegate field for this operation is set once here and shared by every
        ' later Async call on this instance.
        If (Me.create_SF90_pallet_flag_fileOperationCompleted Is Nothing) Then
            Me.create_SF90_pallet_flag_fileOperationCompleted = AddressOf Me.Oncreate_SF90_pallet_flag_fileOperationCompleted
        End If
        ' The five arguments match the blocking signature. For example, ("A","K",42,"P1",True)
        ' becomes a five-element array with 42 at index 2 and True at index 4.
        Me.InvokeAsync("create_SF90_pallet_flag_file", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring}, Me.create_SF90_pallet_flag_fileOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when the create_SF90_pallet_flag_file request completes, and converts the base-class
    ''' completion data into this operation's typed args.
    ''' </summary>
    Private Sub Oncreate_SF90_pallet_flag_fileOperationCompleted(ByVal arg As Object)
        ' Without subscribers nothing is raised, so a failure of a fire-and-forget Async call goes
        ' unnoticed.
        If (Not (Me.create_SF90_pallet_flag_fileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw results array. The Boolean is read from it only when a
            ' handler asks for the result.
            RaiseEvent create_SF90_pallet_flag_fileCompleted(Me, New create_SF90_pallet_flag_fileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation has its own SOAPAction and element name, so the server sees it as a separate
    ''' operation from create_SF90_pallet_flag_file, even though the first five parameters are the
    ''' same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/create_SF90_pallet_flag_file_16_1_113", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_SF90_pallet_flag_file_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean) As Boolean
        ' There are six values here. bolUP_flag is appended last, at index 5, after the five
        ' values shared with the base operation.
        Dim results() As Object = Me.Invoke("create_SF90_pallet_flag_file_16_1_113", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag})
        ' A Nothing in slot 0 would convert to False, which looks the same as an explicit False
        ' from the server.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The Begin variant of the six-argument operation. callback and asyncState are not sent to the
    ''' server; they stay on the client.
    ''' </summary>
    Public Function Begincreate_SF90_pallet_flag_file_16_1_113(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This array must stay in the same order as the blocking method's parameters, because both
        ' serialize through that method's metadata.
        Return Me.BeginInvoke("create_SF90_pallet_flag_file_16_1_113", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass only an IAsyncResult obtained from Begincreate_SF90_pallet_flag_file_16_1_113. Errors
    ''' from the request are thrown here, not in Begin.
    ''' </summary>
    Public Function Endcreate_SF90_pallet_flag_file_16_1_113(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean)
        Me.create_SF90_pallet_flag_file_16_1_113Async(company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start for the six-argument operation. Its completion delegate and event are
    ''' separate from those of the five-argument operation, so handlers do not cross over.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_113Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal userState As Object)
        ' The delegate is created lazily, just as for the other operations.
        If (Me.create_SF90_pallet_flag_file_16_1_113OperationCompleted Is Nothing) Then
            Me.create_SF90_pallet_flag_file_16_1_113OperationCompleted = AddressOf Me.Oncreate_SF90_pallet_flag_file_16_1_113OperationCompleted
        End If
        ' The argument order, with bolUP_flag last, must match the blocking signature above.
        Me.InvokeAsync("create_SF90_pallet_flag_file_16_1_113", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag}, Me.create_SF90_pallet_flag_file_16_1_113OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises create_SF90_pallet_flag_file_16_1_113Completed once the asynchronous request ends,
    ''' whatever its outcome.
    ''' </summary>
    Private Sub Oncreate_SF90_pallet_flag_file_16_1_113OperationCompleted(ByVal arg As Object)
        ' When no handler is attached, nothing happens and the outcome is discarded.
        If (Not (Me.create_SF90_pallet_flag_file_16_1_113CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the results, so a handler has to check them before
            ' it reads the Boolean.
            RaiseEvent create_SF90_pallet_flag_file_16_1_113Completed(Me, New create_SF90_pallet_flag_file_16_1_113CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameter list matches the 16_1_113 operation exactly. Only the SOAPAction and the
    ''' element name differ, so choosing between the two depends solely on which method is called.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/create_SF90_pallet_flag_file_16_1_116", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_SF90_pallet_flag_file_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean) As Boolean
        ' The six values go in the same order as for 16_1_113, but under the operation name
        ' 16_1_116.
        Dim results() As Object = Me.Invoke("create_SF90_pallet_flag_file_16_1_116", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag})
        ' The result is converted the same way, and Nothing becomes False.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The Begin variant. It returns at once, and the request continues in the background.
    ''' </summary>
    Public Function Begincreate_SF90_pallet_flag_file_16_1_116(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("create_SF90_pallet_flag_file_16_1_116", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be paired with the IAsyncResult from Begincreate_SF90_pallet_flag_file_16_1_116. A
    ''' mismatched result from another operation is not meant to be passed here.
    ''' </summary>
    Public Function Endcreate_SF90_pallet_flag_file_16_1_116(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The short overload. It passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean)
        Me.create_SF90_pallet_flag_file_16_1_116Async(company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. This operation has its own delegate field and event, separate from those
    ''' of 16_1_113.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_116Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal userState As Object)
        ' The delegate is initialized on the first call only.
        If (Me.create_SF90_pallet_flag_file_16_1_116OperationCompleted Is Nothing) Then
            Me.create_SF90_pallet_flag_file_16_1_116OperationCompleted = AddressOf Me.Oncreate_SF90_pallet_flag_file_16_1_116OperationCompleted
        End If
        ' The operation name string decides which remote operation runs. Copying this line from
        ' 16_1_113 without changing the string would silently call the wrong operation.
        Me.InvokeAsync("create_SF90_pallet_flag_file_16_1_116", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag}, Me.create_SF90_pallet_flag_file_16_1_116OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for 16_1_116. It builds the typed args from the base-class completion
    ''' data.
    ''' </summary>
    Private Sub Oncreate_SF90_pallet_flag_file_16_1_116OperationCompleted(ByVal arg As Object)
        ' Guards against raising an event that has no subscribers.
        If (Not (Me.create_SF90_pallet_flag_file_16_1_116CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results array together with the error, cancellation and state values for
            ' handlers.
            RaiseEvent create_SF90_pallet_flag_file_16_1_116Completed(Me, New create_SF90_pallet_flag_file_16_1_116CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation adds bolSF247 as a seventh parameter. Under the wrapped literal style, it
    ''' becomes a seventh child element named bolSF247.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/create_SF90_pallet_flag_file_16_1_125", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_SF90_pallet_flag_file_16_1_125(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal bolSF247 As Boolean) As Boolean
        ' For example, ("A","K",42,"P1",True,False,True) yields seven slots, with bolUP_flag at
        ' index 5 and bolSF247 at index 6.
        Dim results() As Object = Me.Invoke("create_SF90_pallet_flag_file_16_1_125", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, bolSF247})
        ' Slot 0 of the response holds the Boolean, converted the same way as in the sibling
        ' operations.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The Begin variant of the seven-argument operation. Parameters 1 to 7 are sent to the server,
    ''' and callback and asyncState stay on the client.
    ''' </summary>
    Public Function Begincreate_SF90_pallet_flag_file_16_1_125(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal bolSF247 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("create_SF90_pallet_flag_file_16_1_125", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, bolSF247}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes the call started by Begincreate_SF90_pallet_flag_file_16_1_125, blocking if needed
    ''' and rethrowing any error.
    ''' </summary>
    Public Function Endcreate_SF90_pallet_flag_file_16_1_125(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Forwards all seven values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_125Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal bolSF247 As Boolean)
        Me.create_SF90_pallet_flag_file_16_1_125Async(company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, bolSF247, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start for the seven-argument operation. The result arrives through
    ''' create_SF90_pallet_flag_file_16_1_125Completed.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_16_1_125Async(ByVal company_id As String, ByVal company_key As String, ByVal intRecord_no As Integer, ByVal strPallet_flag_printer As String, ByVal bolProv_blastring As Boolean, ByVal bolUP_flag As Boolean, ByVal bolSF247 As Boolean, ByVal userState As Object)
        ' The delegate is set up once and reused.
        If (Me.create_SF90_pallet_flag_file_16_1_125OperationCompleted Is Nothing) Then
            Me.create_SF90_pallet_flag_file_16_1_125OperationCompleted = AddressOf Me.Oncreate_SF90_pallet_flag_file_16_1_125OperationCompleted
        End If
        ' bolSF247 must stay last, as in the blocking signature.
        Me.InvokeAsync("create_SF90_pallet_flag_file_16_1_125", New Object() {company_id, company_key, intRecord_no, strPallet_flag_printer, bolProv_blastring, bolUP_flag, bolSF247}, Me.create_SF90_pallet_flag_file_16_1_125OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Invoked by the base class when the seven-argument request ends.
    ''' </summary>
    Private Sub Oncreate_SF90_pallet_flag_file_16_1_125OperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the outcome is dropped.
        If (Not (Me.create_SF90_pallet_flag_file_16_1_125CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent create_SF90_pallet_flag_file_16_1_125Completed(Me, New create_SF90_pallet_flag_file_16_1_125CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation sends only the two leading values common to every call in this class, with no
    ''' record number or printer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/create_SF90_pallet_flag_file_DorlaVia", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function create_SF90_pallet_flag_file_DorlaVia(ByVal company_id As String, ByVal company_key As String) As Boolean
        ' The request array has two elements, so the server receives only company_id and
        ' company_key.
        Dim results() As Object = Me.Invoke("create_SF90_pallet_flag_file_DorlaVia", New Object() {company_id, company_key})
        ' The returned Boolean is converted the same way as in the other create operations.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The Begin variant with only the two common values.
    ''' </summary>
    Public Function Begincreate_SF90_pallet_flag_file_DorlaVia(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("create_SF90_pallet_flag_file_DorlaVia", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call begun by Begincreate_SF90_pallet_flag_file_DorlaVia and returns its Boolean.
    ''' </summary>
    Public Function Endcreate_SF90_pallet_flag_file_DorlaVia(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_DorlaViaAsync(ByVal company_id As String, ByVal company_key As String)
        Me.create_SF90_pallet_flag_file_DorlaViaAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. The result is delivered by
    ''' create_SF90_pallet_flag_file_DorlaViaCompleted.
    ''' </summary>
    Public Overloads Sub create_SF90_pallet_flag_file_DorlaViaAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' The delegate is created on first use.
        If (Me.create_SF90_pallet_flag_file_DorlaViaOperationCompleted Is Nothing) Then
            Me.create_SF90_pallet_flag_file_DorlaViaOperationCompleted = AddressOf Me.Oncreate_SF90_pallet_flag_file_DorlaViaOperationCompleted
        End If
        ' The two-element array must match the two parameters of the blocking method.
        Me.InvokeAsync("create_SF90_pallet_flag_file_DorlaVia", New Object() {company_id, company_key}, Me.create_SF90_pallet_flag_file_DorlaViaOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the two-argument operation.
    ''' </summary>
    Private Sub Oncreate_SF90_pallet_flag_file_DorlaViaOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is listening.
        If (Not (Me.create_SF90_pallet_flag_file_DorlaViaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the base-class completion data.
            RaiseEvent create_SF90_pallet_flag_file_DorlaViaCompleted(Me, New create_SF90_pallet_flag_file_DorlaViaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns an Integer rather than a Boolean, sending record_no as the third value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_checklist_header_pdf", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_checklist_header_pdf(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Integer
        ' Three values are sent: company_id, company_key and record_no.
        Dim results() As Object = Me.Invoke("fensavo_get_checklist_header_pdf", New Object() {company_id, company_key, record_no})
        ' Slot 0 is converted to Integer. If the slot were Nothing, CType would yield 0, which a
        ' caller cannot tell apart from a real 0.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' The Begin variant of the Integer-returning call.
    ''' </summary>
    Public Function Beginfensavo_get_checklist_header_pdf(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_checklist_header_pdf", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and converts slot 0 to Integer, the same as the blocking method.
    ''' </summary>
    Public Function Endfensavo_get_checklist_header_pdf(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_checklist_header_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_get_checklist_header_pdfAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. The Integer arrives through the typed completion args.
    ''' </summary>
    Public Overloads Sub fensavo_get_checklist_header_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Lazy, one-time setup of the completion delegate.
        If (Me.fensavo_get_checklist_header_pdfOperationCompleted Is Nothing) Then
            Me.fensavo_get_checklist_header_pdfOperationCompleted = AddressOf Me.Onfensavo_get_checklist_header_pdfOperationCompleted
        End If
        ' The order company_id, company_key, record_no must match the blocking signature.
        Me.InvokeAsync("fensavo_get_checklist_header_pdf", New Object() {company_id, company_key, record_no}, Me.fensavo_get_checklist_header_pdfOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for fensavo_get_checklist_header_pdf.
    ''' </summary>
    Private Sub Onfensavo_get_checklist_header_pdfOperationCompleted(ByVal arg As Object)
        ' Returns without raising when there are no subscribers.
        If (Not (Me.fensavo_get_checklist_header_pdfCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw results. The Integer is read from them when a handler
            ' requests it.
            RaiseEvent fensavo_get_checklist_header_pdfCompleted(Me, New fensavo_get_checklist_header_pdfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a DataSet. The XML serializer rebuilds the DataSet, tables included, from the
    ''' response on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_attention_get_mixed_mode_slide", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_attention_get_mixed_mode_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer) As System.Data.DataSet
        ' Sends slide_id as the third value.
        Dim results() As Object = Me.Invoke("fensavo_attention_get_mixed_mode_slide", New Object() {company_id, company_key, slide_id})
        ' Slot 0 is cast to DataSet. A Nothing result would come back as Nothing, so callers
        ' should check it before reading tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin variant of the DataSet-returning call.
    ''' </summary>
    Public Function Beginfensavo_attention_get_mixed_mode_slide(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_attention_get_mixed_mode_slide", New Object() {company_id, company_key, slide_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and returns the DataSet, rethrowing any error from the request.
    ''' </summary>
    Public Function Endfensavo_attention_get_mixed_mode_slide(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_attention_get_mixed_mode_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer)
        Me.fensavo_attention_get_mixed_mode_slideAsync(company_id, company_key, slide_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. The DataSet arrives through
    ''' fensavo_attention_get_mixed_mode_slideCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_attention_get_mixed_mode_slideAsync(ByVal company_id As String, ByVal company_key As String, ByVal slide_id As Integer, ByVal userState As Object)
        ' The delegate is created once.
        If (Me.fensavo_attention_get_mixed_mode_slideOperationCompleted Is Nothing) Then
            Me.fensavo_attention_get_mixed_mode_slideOperationCompleted = AddressOf Me.Onfensavo_attention_get_mixed_mode_slideOperationCompleted
        End If
        ' The three values follow the blocking signature order.
        Me.InvokeAsync("fensavo_attention_get_mixed_mode_slide", New Object() {company_id, company_key, slide_id}, Me.fensavo_attention_get_mixed_mode_slideOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback that turns the raw completion data into typed args.
    ''' </summary>
    Private Sub Onfensavo_attention_get_mixed_mode_slideOperationCompleted(ByVal arg As Object)
        ' If there are no handlers, the DataSet is discarded.
        If (Not (Me.fensavo_attention_get_mixed_mode_slideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the results, error, cancellation flag and state to handlers.
            RaiseEvent fensavo_attention_get_mixed_mode_slideCompleted(Me, New fensavo_attention_get_mixed_mode_slideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a part number string and an Integer flag_id, and returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_fenlenex_access_21_5_0", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_fenlenex_access_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal flag_id As Integer) As String
        ' The order is company_id, company_key, strPart_no, flag_id. Swapping strPart_no and
        ' flag_id would fail to compile against the signature but not against this array, so keep
        ' the two in step.
        Dim results() As Object = Me.Invoke("fensavo_fenlenex_access_21_5_0", New Object() {company_id, company_key, strPart_no, flag_id})
        ' Slot 0 is cast to String. Nothing stays Nothing rather than becoming an empty string.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The Begin variant of the String-returning call.
    ''' </summary>
    Public Function Beginfensavo_fenlenex_access_21_5_0(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal flag_id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_fenlenex_access_21_5_0", New Object() {company_id, company_key, strPart_no, flag_id}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and returns the String.
    ''' </summary>
    Public Function Endfensavo_fenlenex_access_21_5_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_fenlenex_access_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal flag_id As Integer)
        Me.fensavo_fenlenex_access_21_5_0Async(company_id, company_key, strPart_no, flag_id, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. The String arrives through fensavo_fenlenex_access_21_5_0Completed.
    ''' </summary>
    Public Overloads Sub fensavo_fenlenex_access_21_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strPart_no As String, ByVal flag_id As Integer, ByVal userState As Object)
        ' The delegate is set once.
        If (Me.fensavo_fenlenex_access_21_5_0OperationCompleted Is Nothing) Then
            Me.fensavo_fenlenex_access_21_5_0OperationCompleted = AddressOf Me.Onfensavo_fenlenex_access_21_5_0OperationCompleted
        End If
        ' The four values follow the blocking signature order.
        Me.InvokeAsync("fensavo_fenlenex_access_21_5_0", New Object() {company_id, company_key, strPart_no, flag_id}, Me.fensavo_fenlenex_access_21_5_0OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the String-returning call.
    ''' </summary>
    Private Sub Onfensavo_fenlenex_access_21_5_0OperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nobody is subscribed.
        If (Not (Me.fensavo_fenlenex_access_21_5_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args for handlers.
            RaiseEvent fensavo_fenlenex_access_21_5_0Completed(Me, New fensavo_fenlenex_access_21_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes an Integer intQuery_link and returns a DataSet from the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_sql_query_link_result", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_sql_query_link_result(ByVal company_id As String, ByVal company_key As String, ByVal intQuery_link As Integer) As System.Data.DataSet
        ' Three values are sent, with intQuery_link at index 2.
        Dim results() As Object = Me.Invoke("fensavo_get_sql_query_link_result", New Object() {company_id, company_key, intQuery_link})
        ' A Nothing result stays Nothing after the cast to DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The Begin variant of the DataSet query call.
    ''' </summary>
    Public Function Beginfensavo_get_sql_query_link_result(ByVal company_id As String, ByVal company_key As String, ByVal intQuery_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_sql_query_link_result", New Object() {company_id, company_key, intQuery_link}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends the call and returns the DataSet.
    ''' </summary>
    Public Function Endfensavo_get_sql_query_link_result(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_sql_query_link_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal intQuery_link As Integer)
        Me.fensavo_get_sql_query_link_resultAsync(company_id, company_key, intQuery_link, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based start. The result arrives through fensavo_get_sql_query_link_resultCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_sql_query_link_resultAsync(ByVal company_id As String, ByVal company_key As String, ByVal intQuery_link As Integer, ByVal userState As Object)
        ' The delegate is created on first use.
        If (Me.fensavo_get_sql_query_link_resultOperationCompleted Is Nothing) Then
            Me.fensavo_get_sql_query_link_resultOperationCompleted = AddressOf Me.Onfensavo_get_sql_query_link_resultOperationCompleted
        End If
        ' The three values follow the blocking signature order.
        Me.InvokeAsync("fensavo_get_sql_query_link_result", New Object() {company_id, company_key, intQuery_link}, Me.fensavo_get_sql_query_link_resultOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the query call.
    ''' </summary>
    Private Sub Onfensavo_get_sql_query_link_resultOperationCompleted(ByVal arg As Object)
        ' Returns without raising when there are no handlers.
        If (Not (Me.fensavo_get_sql_query_link_resultCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results and the status values to handlers.
            RaiseEvent fensavo_get_sql_query_link_resultCompleted(Me, New fensavo_get_sql_query_link_resultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a machine id string and returns a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_update_finished_date_single_machine", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_finished_date_single_machine(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String) As Boolean
        ' Three values are sent: company_id, company_key and strMachine_id.
        Dim results() As Object = Me.Invoke("fensavo_update_finished_date_single_machine", New Object() {company_id, company_key, strMachine_id})
        ' The result is converted to Boolean, and a Nothing slot would read as False.
        Return CType(results(0), Boolean)
    End Function

End Class
