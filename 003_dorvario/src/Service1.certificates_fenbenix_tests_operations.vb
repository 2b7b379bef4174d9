' Client-side SOAP calls for a set of web service operations covering certificates, test data,
' checklist values, messages, OPC action sequences and work order documents, all sent with
' company_id and company_key first. An operation can be called three ways, each ending in the base
' SoapHttpClientProtocol: a blocking function through Invoke, a Begin/End pair through BeginInvoke
' and EndInvoke, and an Async sub through InvokeAsync. The Async sub comes back through a private
' On...OperationCompleted method, which raises the matching Completed event. Every variant packs
' its arguments into an Object array in declaration order and reads the result from element 0. The
' operation is named by a string that the base class matches to the attributed method of the same
' name to find its SOAP action and namespaces.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the call without blocking and returns at once. callback, if not Nothing, runs when
    ''' the reply arrives, and asyncState comes back unchanged as IAsyncResult.AsyncState. The
    ''' result and any exception only appear in the matching End call. work_orders fills one array
    ''' slot, so a caller array of {"W1","W2"} goes out as one parameter holding two strings, not as
    ''' two parameters.
    ''' </summary>
    Public Function Beginfensavo_get_fenbenix_tests_from_work_orders(ByVal company_id As String, ByVal company_key As String, ByVal work_orders() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_fenbenix_tests_from_work_orders", New Object() {company_id, company_key, work_orders}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass only the IAsyncResult returned by Beginfensavo_get_fenbenix_tests_from_work_orders on this
    ''' same proxy instance, and call this exactly once per Begin.
    ''' </summary>
    Public Function Endfensavo_get_fenbenix_tests_from_work_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' If the call has not finished yet, EndInvoke waits for it. A server error reply or
        ' transport failure is thrown from here, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the operation's return value. CType to DataSet gives Nothing when that
        ' element is Nothing, so callers should test for Nothing before reading Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. With Nothing, overlapping calls cannot be told apart in the
    ''' Completed handler, and none can be singled out by CancelAsync.
    ''' </summary>
    Public Overloads Sub fensavo_get_fenbenix_tests_from_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_orders() As String)
        Me.fensavo_get_fenbenix_tests_from_work_ordersAsync(company_id, company_key, work_orders, Nothing)
    End Sub

    Public Overloads Sub fensavo_get_fenbenix_tests_from_work_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_orders() As String, ByVal userState As Object)
        ' The SendOrPostCallback is built on the first Async call for this proxy instance. Later
        ' calls reuse the stored delegate instead of creating a new one.
        If (Me.fensavo_get_fenbenix_tests_from_work_ordersOperationCompleted Is Nothing) Then
            Me.fensavo_get_fenbenix_tests_from_work_ordersOperationCompleted = AddressOf Me.Onfensavo_get_fenbenix_tests_from_work_ordersOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context. The completion method, and so
        ' the Completed event, therefore runs on that context, for example a UI thread, when one
        ' exists. userState is kept with the pending call and comes back in the event args.
        Me.InvokeAsync("fensavo_get_fenbenix_tests_from_work_orders", New Object() {company_id, company_key, work_orders}, Me.fensavo_get_fenbenix_tests_from_work_ordersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs built by the base class and copies its Results, Error,
    ''' Cancelled and UserState, in that order, into this operation's own args type.
    ''' </summary>
    Private Sub Onfensavo_get_fenbenix_tests_from_work_ordersOperationCompleted(ByVal arg As Object)
        ' Tests the hidden backing field that VB creates for the event. When no handler is
        ' attached, this skips the cast and the new args object; RaiseEvent alone would also do
        ' nothing in that case.
        If (Not (Me.fensavo_get_fenbenix_tests_from_work_ordersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel next to Results, so a handler should check them before
            ' using the returned data.
            RaiseEvent fensavo_get_fenbenix_tests_from_work_ordersCompleted(Me, New fensavo_get_fenbenix_tests_from_work_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The first argument becomes the SOAPAction HTTP header. Literal use with Wrapped style sends
    ''' the parameters as child elements of one element named after the method, in the request
    ''' namespace. Invoke finds this attribute through the method name string, so the name passed to
    ''' Invoke, BeginInvoke and InvokeAsync must match this function's name exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_fenbenix_overview_inclusion", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_update_fenbenix_overview_inclusion(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet) As Boolean
        ' The base class maps array elements to SOAP parameters by position, so the array must
        ' follow this function's parameter list. Swapping company_id and company_key here would
        ' send each value under the other's element name.
        Dim results() As Object = Me.Invoke("fensavo_update_fenbenix_overview_inclusion", New Object() {company_id, company_key, data})
        ' Unboxes the Boolean reply. CType of Nothing to Boolean gives False, so a missing value
        ' reads the same as a negative reply.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The data DataSet is serialized as the third parameter. The Boolean outcome is only available
    ''' from the matching End call.
    ''' </summary>
    Public Function Beginfensavo_update_fenbenix_overview_inclusion(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_fenbenix_overview_inclusion", New Object() {company_id, company_key, data}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes the IAsyncResult from Beginfensavo_update_fenbenix_overview_inclusion and blocks until
    ''' the reply is in. Any exception from the request is rethrown here before the Boolean is read.
    ''' </summary>
    Public Function Endfensavo_update_fenbenix_overview_inclusion(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the four-argument overload below.
    ''' </summary>
    Public Overloads Sub fensavo_update_fenbenix_overview_inclusionAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet)
        Me.fensavo_update_fenbenix_overview_inclusionAsync(company_id, company_key, data, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the update without blocking. Its Boolean result reaches callers only through the
    ''' fensavo_update_fenbenix_overview_inclusionCompleted event.
    ''' </summary>
    Public Overloads Sub fensavo_update_fenbenix_overview_inclusionAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataSet, ByVal userState As Object)
        ' Builds the delegate on first use and keeps it on the instance for every later update
        ' call.
        If (Me.fensavo_update_fenbenix_overview_inclusionOperationCompleted Is Nothing) Then
            Me.fensavo_update_fenbenix_overview_inclusionOperationCompleted = AddressOf Me.Onfensavo_update_fenbenix_overview_inclusionOperationCompleted
        End If
        ' The array matches the synchronous function's order: company_id, company_key, then data.
        ' userState is what CancelAsync matches against when cancelling this call.
        Me.InvokeAsync("fensavo_update_fenbenix_overview_inclusion", New Object() {company_id, company_key, data}, Me.fensavo_update_fenbenix_overview_inclusionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion for the update operation to its public event.
    ''' </summary>
    Private Sub Onfensavo_update_fenbenix_overview_inclusionOperationCompleted(ByVal arg As Object)
        ' Does nothing unless at least one handler is attached to
        ' fensavo_update_fenbenix_overview_inclusionCompleted.
        If (Not (Me.fensavo_update_fenbenix_overview_inclusionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays inside Results; the args type reads it from there.
            RaiseEvent fensavo_update_fenbenix_overview_inclusionCompleted(Me, New fensavo_update_fenbenix_overview_inclusionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Thirteen parameters are serialized as child elements in declaration order. quantity travels
    ''' as a string, so any number formatting is done by the caller before this point.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_certificate", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_create_certificate(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet) As Integer
        ' There are 13 positional slots, with the work_orders DataSet last. Adding a parameter to
        ' the signature without adding it at the same position here shifts every later value into
        ' the wrong element.
        Dim results() As Object = Me.Invoke("fensavo_create_certificate", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders})
        ' Unboxes the Integer reply. CType of Nothing to Integer gives 0, so a reply of 0 looks
        ' the same as an absent value.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Begin form of certificate creation with the same 13 values in the same order. callback and
    ''' asyncState follow them and are not sent to the server.
    ''' </summary>
    Public Function Beginfensavo_create_certificate(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_create_certificate", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until certificate creation finishes and rethrows any error from the request. The new
    ''' Integer comes from element 0 exactly as in the synchronous call.
    ''' </summary>
    Public Function Endfensavo_create_certificate(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. The Integer result is then delivered through
    ''' fensavo_create_certificateCompleted without a caller tag.
    ''' </summary>
    Public Overloads Sub fensavo_create_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet)
        Me.fensavo_create_certificateAsync(company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form of certificate creation. The Integer result arrives through
    ''' fensavo_create_certificateCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_create_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal fenbenix_order_no As String, ByVal part_no As String, ByVal product As String, ByVal customer As String, ByVal customer_address_1 As String, ByVal customer_address_2 As String, ByVal customer_p_o_number As String, ByVal customer_part_no As String, ByVal quantity As String, ByVal created_by As String, ByVal work_orders As System.Data.DataSet, ByVal userState As Object)
        ' The completion delegate is created once per proxy and reused.
        If (Me.fensavo_create_certificateOperationCompleted Is Nothing) Then
            Me.fensavo_create_certificateOperationCompleted = AddressOf Me.Onfensavo_create_certificateOperationCompleted
        End If
        ' Uses the same 13-element array as the synchronous and Begin forms. All three must be
        ' changed together when a parameter is added or reordered.
        Me.InvokeAsync("fensavo_create_certificate", New Object() {company_id, company_key, fenbenix_order_no, part_no, product, customer, customer_address_1, customer_address_2, customer_p_o_number, customer_part_no, quantity, created_by, work_orders}, Me.fensavo_create_certificateOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the base class completion into fensavo_create_certificateCompleted.
    ''' </summary>
    Private Sub Onfensavo_create_certificateOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is listening.
        If (Not (Me.fensavo_create_certificateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object passed to the Async call, or Nothing from the shorter
            ' overload.
            RaiseEvent fensavo_create_certificateCompleted(Me, New fensavo_create_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' record_no is an Integer and is serialized as an XML integer element, unlike the string
    ''' identifiers that come before it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_certificate_head", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_certificate_head(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Sends company_id, company_key and record_no in that order, then waits for the reply.
        Dim results() As Object = Me.Invoke("fensavo_get_certificate_head", New Object() {company_id, company_key, record_no})
        ' Returns the DataSet from element 0, or Nothing if the reply held none.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the certificate head lookup. record_no is boxed into the Object array.
    ''' </summary>
    Public Function Beginfensavo_get_certificate_head(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_certificate_head", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits if needed, rethrows any request error, then casts element 0 to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_certificate_head(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState to the four-argument overload.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificate_headAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_get_certificate_headAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based certificate head lookup. The DataSet arrives through
    ''' fensavo_get_certificate_headCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificate_headAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Creates and keeps the completion delegate the first time this operation is called
        ' asynchronously.
        If (Me.fensavo_get_certificate_headOperationCompleted Is Nothing) Then
            Me.fensavo_get_certificate_headOperationCompleted = AddressOf Me.Onfensavo_get_certificate_headOperationCompleted
        End If
        ' The operation name string must match the attributed synchronous function so the base
        ' class can find its SOAP metadata.
        Me.InvokeAsync("fensavo_get_certificate_head", New Object() {company_id, company_key, record_no}, Me.fensavo_get_certificate_headOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion for the certificate head lookup to its public event.
    ''' </summary>
    Private Sub Onfensavo_get_certificate_headOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field before building the args.
        If (Not (Me.fensavo_get_certificate_headCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results from the base class are passed on unchanged; the DataSet stays inside them.
            RaiseEvent fensavo_get_certificate_headCompleted(Me, New fensavo_get_certificate_headCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI is split over two lines with &amp; _. VB joins the parts at compile time into
    ''' one constant, so the header carries the unbroken string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_certificate_lines_for_certif" & _
        "icate", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_certificate_lines_for_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Uses the same three-value shape as the certificate head lookup: company_id, company_key
        ' and an Integer record_no.
        Dim results() As Object = Me.Invoke("fensavo_get_certificate_lines_for_certificate", New Object() {company_id, company_key, record_no})
        ' Casts element 0 to DataSet. A reply without a value yields Nothing, not an empty
        ' DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the certificate lines lookup.
    ''' </summary>
    Public Function Beginfensavo_get_certificate_lines_for_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_certificate_lines_for_certificate", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the lines lookup completes. Any exception from the request surfaces here.
    ''' </summary>
    Public Function Endfensavo_get_certificate_lines_for_certificate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificate_lines_for_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_get_certificate_lines_for_certificateAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based certificate lines lookup. Giving each overlapping call its own userState lets
    ''' the handler tell their results apart.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificate_lines_for_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Creates the completion delegate once per proxy.
        If (Me.fensavo_get_certificate_lines_for_certificateOperationCompleted Is Nothing) Then
            Me.fensavo_get_certificate_lines_for_certificateOperationCompleted = AddressOf Me.Onfensavo_get_certificate_lines_for_certificateOperationCompleted
        End If
        ' Three-element array in the synchronous function's parameter order.
        Me.InvokeAsync("fensavo_get_certificate_lines_for_certificate", New Object() {company_id, company_key, record_no}, Me.fensavo_get_certificate_lines_for_certificateOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion to
    ''' fensavo_get_certificate_lines_for_certificateCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_certificate_lines_for_certificateOperationCompleted(ByVal arg As Object)
        ' Returns without raising anything when no handler is attached.
        If (Not (Me.fensavo_get_certificate_lines_for_certificateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four fields of the base args into the operation-specific args.
            RaiseEvent fensavo_get_certificate_lines_for_certificateCompleted(Me, New fensavo_get_certificate_lines_for_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the two company values and no record filter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_certificates", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_certificates(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' A two-element array; there are no further parameters to position.
        Dim results() As Object = Me.Invoke("fensavo_get_certificates", New Object() {company_id, company_key})
        ' Returns the DataSet or Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the certificate list call, with callback and asyncState kept on the client
    ''' side.
    ''' </summary>
    Public Function Beginfensavo_get_certificates(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_certificates", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the certificate list and rethrows any error before the cast.
    ''' </summary>
    Public Function Endfensavo_get_certificates(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificatesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_certificatesAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based certificate list call. The DataSet arrives through
    ''' fensavo_get_certificatesCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_certificatesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the completion delegate lazily.
        If (Me.fensavo_get_certificatesOperationCompleted Is Nothing) Then
            Me.fensavo_get_certificatesOperationCompleted = AddressOf Me.Onfensavo_get_certificatesOperationCompleted
        End If
        ' Sends the two company values only.
        Me.InvokeAsync("fensavo_get_certificates", New Object() {company_id, company_key}, Me.fensavo_get_certificatesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion to fensavo_get_certificatesCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_certificatesOperationCompleted(ByVal arg As Object)
        ' Skips the work when nobody is subscribed.
        If (Not (Me.fensavo_get_certificatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the args from the base completion data.
            RaiseEvent fensavo_get_certificatesCompleted(Me, New fensavo_get_certificatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Another action URI split across lines and joined at compile time. The joined text must match
    ''' the operation name the server expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_internal_activity_checklist_s" & _
        "tandard_entered_value", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_internal_activity_checklist_standard_entered_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
        ' Sends company_id, company_key and the Integer record_no.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_checklist_standard_entered_value", New Object() {company_id, company_key, record_no})
        ' Casts element 0 to DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the checklist value lookup.
    ''' </summary>
    Public Function Beginfensavo_get_internal_activity_checklist_standard_entered_value(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_internal_activity_checklist_standard_entered_value", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if needed, rethrows any request error, then casts to DataSet.
    ''' </summary>
    Public Function Endfensavo_get_internal_activity_checklist_standard_entered_value(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_checklist_standard_entered_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_get_internal_activity_checklist_standard_entered_valueAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based checklist value lookup. The DataSet arrives through its Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_internal_activity_checklist_standard_entered_valueAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        ' Builds the completion delegate once and keeps it on this instance.
        If (Me.fensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted Is Nothing) Then
            Me.fensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted
        End If
        ' The array order and the operation name must stay aligned with the synchronous function
        ' above.
        Me.InvokeAsync("fensavo_get_internal_activity_checklist_standard_entered_value", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion for the checklist value lookup.
    ''' </summary>
    Private Sub Onfensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted(ByVal arg As Object)
        ' Returns early when no handler is attached.
        If (Not (Me.fensavo_get_internal_activity_checklist_standard_entered_valueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on Results, Error, Cancelled and UserState unchanged.
            RaiseEvent fensavo_get_internal_activity_checklist_standard_entered_valueCompleted(Me, New fensavo_get_internal_activity_checklist_standard_entered_valueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' machine_id is a string and opc_action_record_link is an Integer. The reply is a single
    ''' string, not a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_write_opc_action_sequence", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_write_opc_action_sequence(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal opc_action_record_link As Integer) As String
        ' Four positional values. machine_id must stay third and the Integer link fourth to match
        ' the parameter list.
        Dim results() As Object = Me.Invoke("fensavo_write_opc_action_sequence", New Object() {company_id, company_key, machine_id, opc_action_record_link})
        ' CType of Nothing to String stays Nothing, so callers should not assume a non-empty
        ' reply.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the OPC action sequence write.
    ''' </summary>
    Public Function Beginfensavo_write_opc_action_sequence(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal opc_action_record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_write_opc_action_sequence", New Object() {company_id, company_key, machine_id, opc_action_record_link}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the write to finish, rethrows any error, and returns element 0 as String.
    ''' </summary>
    Public Function Endfensavo_write_opc_action_sequence(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_write_opc_action_sequenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal opc_action_record_link As Integer)
        Me.fensavo_write_opc_action_sequenceAsync(company_id, company_key, machine_id, opc_action_record_link, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based OPC action sequence write. The string reply arrives through
    ''' fensavo_write_opc_action_sequenceCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_write_opc_action_sequenceAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal opc_action_record_link As Integer, ByVal userState As Object)
        ' Creates the completion delegate once per proxy.
        If (Me.fensavo_write_opc_action_sequenceOperationCompleted Is Nothing) Then
            Me.fensavo_write_opc_action_sequenceOperationCompleted = AddressOf Me.Onfensavo_write_opc_action_sequenceOperationCompleted
        End If
        ' Same four-element array as the synchronous form.
        Me.InvokeAsync("fensavo_write_opc_action_sequence", New Object() {company_id, company_key, machine_id, opc_action_record_link}, Me.fensavo_write_opc_action_sequenceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion for the OPC write to its public event.
    ''' </summary>
    Private Sub Onfensavo_write_opc_action_sequenceOperationCompleted(ByVal arg As Object)
        ' Does nothing without subscribers.
        If (Not (Me.fensavo_write_opc_action_sequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string result stays inside Results.
            RaiseEvent fensavo_write_opc_action_sequenceCompleted(Me, New fensavo_write_opc_action_sequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' question_note is sent as a string after record_no. The reply is a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_entered_value_by_question_note" & _
        "", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_entered_value_by_question_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal question_note As String) As String
        ' Array order is company_id, company_key, record_no, question_note.
        Dim results() As Object = Me.Invoke("fensavo_get_entered_value_by_question_note", New Object() {company_id, company_key, record_no, question_note})
        ' Returns element 0 as String, which may be Nothing.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Begin form of the lookup by question note.
    ''' </summary>
    Public Function Beginfensavo_get_entered_value_by_question_note(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal question_note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_entered_value_by_question_note", New Object() {company_id, company_key, record_no, question_note}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the lookup finishes and rethrows any request error.
    ''' </summary>
    Public Function Endfensavo_get_entered_value_by_question_note(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_entered_value_by_question_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal question_note As String)
        Me.fensavo_get_entered_value_by_question_noteAsync(company_id, company_key, record_no, question_note, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based lookup by question note. The string arrives through its Completed event.
    ''' </summary>
    Public Overloads Sub fensavo_get_entered_value_by_question_noteAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal question_note As String, ByVal userState As Object)
        ' Creates the completion delegate lazily.
        If (Me.fensavo_get_entered_value_by_question_noteOperationCompleted Is Nothing) Then
            Me.fensavo_get_entered_value_by_question_noteOperationCompleted = AddressOf Me.Onfensavo_get_entered_value_by_question_noteOperationCompleted
        End If
        ' Four values in the synchronous function's order.
        Me.InvokeAsync("fensavo_get_entered_value_by_question_note", New Object() {company_id, company_key, record_no, question_note}, Me.fensavo_get_entered_value_by_question_noteOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion for the question note lookup.
    ''' </summary>
    Private Sub Onfensavo_get_entered_value_by_question_noteOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before building the args.
        If (Not (Me.fensavo_get_entered_value_by_question_noteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the base completion data into the operation's args.
            RaiseEvent fensavo_get_entered_value_by_question_noteCompleted(Me, New fensavo_get_entered_value_by_question_noteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only the two company values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_messages", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_messages(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Sends a two-element array.
        Dim results() As Object = Me.Invoke("fensavo_get_messages", New Object() {company_id, company_key})
        ' Casts element 0 to DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the message fetch.
    ''' </summary>
    Public Function Beginfensavo_get_messages(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_messages", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the message fetch and rethrows any request error.
    ''' </summary>
    Public Function Endfensavo_get_messages(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_messagesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_messagesAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based message fetch. The DataSet arrives through fensavo_get_messagesCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_messagesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        ' Creates the completion delegate once.
        If (Me.fensavo_get_messagesOperationCompleted Is Nothing) Then
            Me.fensavo_get_messagesOperationCompleted = AddressOf Me.Onfensavo_get_messagesOperationCompleted
        End If
        ' Sends the two company values.
        Me.InvokeAsync("fensavo_get_messages", New Object() {company_id, company_key}, Me.fensavo_get_messagesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class completion to fensavo_get_messagesCompleted.
    ''' </summary>
    Private Sub Onfensavo_get_messagesOperationCompleted(ByVal arg As Object)
        ' Skips the work when nothing is subscribed.
        If (Not (Me.fensavo_get_messagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on the four fields of the base args.
            RaiseEvent fensavo_get_messagesCompleted(Me, New fensavo_get_messagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' strWo_nr is a string sent as the third element, named exactly as in the parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_wo_documents_ERP", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function fensavo_get_wo_documents_ERP(ByVal company_id As String, ByVal company_key As String, ByVal strWo_nr As String) As System.Data.DataSet
        ' Three positional values: company_id, company_key, strWo_nr.
        Dim results() As Object = Me.Invoke("fensavo_get_wo_documents_ERP", New Object() {company_id, company_key, strWo_nr})
        ' Returns the DataSet or Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the work order documents call.
    ''' </summary>
    Public Function Beginfensavo_get_wo_documents_ERP(ByVal company_id As String, ByVal company_key As String, ByVal strWo_nr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_wo_documents_ERP", New Object() {company_id, company_key, strWo_nr}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the work order documents reply arrives and rethrows any error.
    ''' </summary>
    Public Function Endfensavo_get_wo_documents_ERP(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub fensavo_get_wo_documents_ERPAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWo_nr As String)
        Me.fensavo_get_wo_documents_ERPAsync(company_id, company_key, strWo_nr, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based work order documents call. It follows the same lazy delegate setup as every
    ''' other Async sub here.
    ''' </summary>
    Public Overloads Sub fensavo_get_wo_documents_ERPAsync(ByVal company_id As String, ByVal company_key As String, ByVal strWo_nr As String, ByVal userState As Object)
        If (Me.fensavo_get_wo_documents_ERPOperationCompleted Is Nothing) Then
            Me.fensavo_get_wo_documents_ERPOperationCompleted = AddressOf Me.Onfensavo_get_wo_documents_ERPOperationCompleted
        End If
        ' The completion routes through Onfensavo_get_wo_documents_ERPOperationCompleted on the
        ' captured synchronization context.
        Me.InvokeAsync("fensavo_get_wo_documents_ERP", New Object() {company_id, company_key, strWo_nr}, Me.fensavo_get_wo_documents_ERPOperationCompleted, userState)
    End Sub

End Class
