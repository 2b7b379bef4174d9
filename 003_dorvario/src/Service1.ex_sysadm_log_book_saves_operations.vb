' Exposes the remote operations of Service1 to callers in up to four shapes each: a blocking call,
' a Begin/End pair, and Async methods whose outcome arrives through a Completed event. Each shape
' packs its arguments into a new Object array in parameter order. It passes that array and the
' operation name to the SoapHttpClientProtocol base class, which builds the document/literal
' wrapped request and parses the reply. The blocking and End methods take element zero of the
' returned array as the typed result. The Async methods create one completion delegate per
' operation on first use and keep it on the instance. The private On...OperationCompleted handlers
' turn the base class's InvokeCompletedEventArgs into operation-specific event arguments, but only
' when a handler is attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The first string is sent as the SOAPAction header, and the server uses it to choose the
    ''' operation. The request and response namespaces must match what the server expects, or its
    ''' wrapper elements will not be recognised. Wrapped style puts all parameters inside one
    ''' element named after the method, and each parameter name becomes a child element name.
    ''' Renaming a parameter here therefore changes the message on the wire, even though callers
    ''' still compile.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_log_book_time(ByVal company_id As String, ByVal company_key As String, ByVal hours As Double, ByVal employee As String, ByVal log_order_no As Integer, ByVal username As String, ByVal note As String) As String
        ' Invoke looks up this method's SOAP metadata by the string it is given, so the string
        ' must stay identical to the method's own name. It blocks until the reply arrives and
        ' throws SoapException for a SOAP fault or WebException for an HTTP or network failure.
        ' For example, hours = 1.5 is written as the text 1.5 inside the hours element.
        Dim results() As Object = Me.Invoke("fensavo_save_log_book_time", New Object() {company_id, company_key, hours, employee, log_order_no, username, note})
        ' The returned array holds the return value first, followed by any ByRef values. This
        ' operation has none, so element zero is the only entry read. A nil result element gives
        ' Nothing, and an empty one gives an empty string.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Starts the same request and returns at once without waiting for the reply. The callback, if
    ''' given, runs when the reply arrives, and it is not marshalled back to the caller's
    ''' synchronization context, so UI work inside it needs its own dispatch.
    ''' </summary>
    Public Function Beginfensavo_save_log_book_time(ByVal company_id As String, ByVal company_key As String, ByVal hours As Double, ByVal employee As String, ByVal log_order_no As Integer, ByVal username As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is not sent to the server. BeginInvoke only stores it and hands it back as
        ' AsyncState on the returned IAsyncResult.
        Return Me.BeginInvoke("fensavo_save_log_book_time", New Object() {company_id, company_key, hours, employee, log_order_no, username, note}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_log_book_time(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke must receive the IAsyncResult returned by the matching Begin call. A SOAP
        ' fault or network failure is raised here, not in Beginfensavo_save_log_book_time, so this
        ' call needs the error handling that the synchronous version would have.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. The call then cannot be singled out later by CancelAsync with a
    ''' state object, and a Completed handler cannot tell overlapping calls of this operation apart
    ''' by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_save_log_book_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal hours As Double, ByVal employee As String, ByVal log_order_no As Integer, ByVal username As String, ByVal note As String)
        Me.fensavo_save_log_book_timeAsync(company_id, company_key, hours, employee, log_order_no, username, note, Nothing)
    End Sub

    ''' <summary>
    ''' Returns as soon as the request is queued and reports the outcome only through
    ''' fensavo_save_log_book_timeCompleted, never by return value or thrown exception.
    ''' </summary>
    Public Overloads Sub fensavo_save_log_book_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal hours As Double, ByVal employee As String, ByVal log_order_no As Integer, ByVal username As String, ByVal note As String, ByVal userState As Object)
        ' The completion delegate is created once and stored in the field, so every later Async
        ' call of this operation on the same instance reuses it instead of allocating a new one.
        If (Me.fensavo_save_log_book_timeOperationCompleted Is Nothing) Then
            Me.fensavo_save_log_book_timeOperationCompleted = AddressOf Me.Onfensavo_save_log_book_timeOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context, so the completion delegate,
        ' and with it the Completed event, runs on the calling thread's context when one exists,
        ' such as a UI thread. A non-Nothing userState must differ from that of every other
        ' pending call on this instance, because the base class tracks pending calls by it.
        Me.InvokeAsync("fensavo_save_log_book_time", New Object() {company_id, company_key, hours, employee, log_order_no, username, note}, Me.fensavo_save_log_book_timeOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_log_book_timeOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to fensavo_save_log_book_timeCompleted, the result and any
        ' error are silently discarded. Subscribe before calling the Async method if the outcome
        ' matters.
        If (Not (Me.fensavo_save_log_book_timeCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to this delegate for calls started by
            ' InvokeAsync, so the cast matches what the delegate receives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is set
            ' or Cancelled is true there is no usable result, so handlers should check those two
            ' before reading it.
            RaiseEvent fensavo_save_log_book_timeCompleted(Me, New fensavo_save_log_book_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The binding follows the same rules as the other operations, and only the operation name and
    ''' SOAPAction differ. planned_qty and used_qty are Doubles sent as xsd:double, so fractional
    ''' quantities such as 2.5 are kept exactly as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_log_book_material", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_log_book_material(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal material_text As String, ByVal planned_qty As Double, ByVal used_qty As Double, ByVal part_no As String, ByVal employee As String, ByVal username As String) As String
        ' Here log_order_no comes third, before material_text, whereas fensavo_save_log_book_time
        ' sends log_order_no after employee. Each array follows its own method's parameter list,
        ' not a layout shared between operations.
        Dim results() As Object = Me.Invoke("fensavo_save_log_book_material", New Object() {company_id, company_key, log_order_no, material_text, planned_qty, used_qty, part_no, employee, username})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Returns an IAsyncResult that must later be passed to Endfensavo_save_log_book_material to
    ''' collect the String reply or the failure.
    ''' </summary>
    Public Function Beginfensavo_save_log_book_material(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal material_text As String, ByVal planned_qty As Double, ByVal used_qty As Double, ByVal part_no As String, ByVal employee As String, ByVal username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_log_book_material", New Object() {company_id, company_key, log_order_no, material_text, planned_qty, used_qty, part_no, employee, username}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_log_book_material(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so overlapping material saves started through this overload
    ''' look the same to a Completed handler.
    ''' </summary>
    Public Overloads Sub fensavo_save_log_book_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal material_text As String, ByVal planned_qty As Double, ByVal used_qty As Double, ByVal part_no As String, ByVal employee As String, ByVal username As String)
        Me.fensavo_save_log_book_materialAsync(company_id, company_key, log_order_no, material_text, planned_qty, used_qty, part_no, employee, username, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_log_book_materialAsync(ByVal company_id As String, ByVal company_key As String, ByVal log_order_no As Integer, ByVal material_text As String, ByVal planned_qty As Double, ByVal used_qty As Double, ByVal part_no As String, ByVal employee As String, ByVal username As String, ByVal userState As Object)
        ' Each operation has its own delegate field and handler, so the completion of a material
        ' save never reaches the log book time event or any other operation's event.
        If (Me.fensavo_save_log_book_materialOperationCompleted Is Nothing) Then
            Me.fensavo_save_log_book_materialOperationCompleted = AddressOf Me.Onfensavo_save_log_book_materialOperationCompleted
        End If
        ' This array must stay in the same order as those in fensavo_save_log_book_material and
        ' its Begin variant. All three describe the same wire message.
        Me.InvokeAsync("fensavo_save_log_book_material", New Object() {company_id, company_key, log_order_no, material_text, planned_qty, used_qty, part_no, employee, username}, Me.fensavo_save_log_book_materialOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_log_book_materialOperationCompleted(ByVal arg As Object)
        ' VB keeps the handlers of fensavo_save_log_book_materialCompleted in this hidden backing
        ' field. It is Nothing when no handler is attached, and the result is then dropped.
        If (Not (Me.fensavo_save_log_book_materialCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_log_book_materialCompleted(Me, New fensavo_save_log_book_materialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' planned_order is a DataSet, which the serializer writes together with its schema and data.
    ''' The server therefore receives the caller's table and column definitions along with the rows.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_planned_workorder", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_planned_workorder(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet) As String
        ' Only three values are sent, and all details of the order travel inside the DataSet. The
        ' server therefore sees whatever tables and columns the caller built.
        Dim results() As Object = Me.Invoke("fensavo_save_planned_workorder", New Object() {company_id, company_key, planned_order})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Begin form of the planned work order save. Pair it with Endfensavo_save_planned_workorder,
    ''' which returns the server's String reply or throws the call's failure.
    ''' </summary>
    Public Function Beginfensavo_save_planned_workorder(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_planned_workorder", New Object() {company_id, company_key, planned_order}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_planned_workorder(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_save_planned_workorderAsync(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet)
        Me.fensavo_save_planned_workorderAsync(company_id, company_key, planned_order, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_planned_workorderAsync(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal userState As Object)
        If (Me.fensavo_save_planned_workorderOperationCompleted Is Nothing) Then
            Me.fensavo_save_planned_workorderOperationCompleted = AddressOf Me.Onfensavo_save_planned_workorderOperationCompleted
        End If
        Me.InvokeAsync("fensavo_save_planned_workorder", New Object() {company_id, company_key, planned_order}, Me.fensavo_save_planned_workorderOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_planned_workorderOperationCompleted(ByVal arg As Object)
        ' Only handlers of fensavo_save_planned_workorderCompleted see this result. The _3_0
        ' operation raises its own event, so subscribing to one does not observe calls to the
        ' other.
        If (Not (Me.fensavo_save_planned_workorderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_planned_workorderCompleted(Me, New fensavo_save_planned_workorderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This uses its own SOAP action, separate from fensavo_save_planned_workorder, and also sends
    ''' strWorkorder_no. The two methods are distinct server operations and are not interchangeable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_planned_workorder_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_planned_workorder_3_0(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String) As String
        ' strWorkorder_no is appended after planned_order. The first three array entries therefore
        ' line up with fensavo_save_planned_workorder, and only the fourth value and the operation
        ' name differ.
        Dim results() As Object = Me.Invoke("fensavo_save_planned_workorder_3_0", New Object() {company_id, company_key, planned_order, strWorkorder_no})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Same four values as the blocking _3_0 call, plus callback and asyncState, which stay on the
    ''' client and are not part of the message.
    ''' </summary>
    Public Function Beginfensavo_save_planned_workorder_3_0(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_planned_workorder_3_0", New Object() {company_id, company_key, planned_order, strWorkorder_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_planned_workorder_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_save_planned_workorder_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String)
        Me.fensavo_save_planned_workorder_3_0Async(company_id, company_key, planned_order, strWorkorder_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_planned_workorder_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal planned_order As System.Data.DataSet, ByVal strWorkorder_no As String, ByVal userState As Object)
        If (Me.fensavo_save_planned_workorder_3_0OperationCompleted Is Nothing) Then
            Me.fensavo_save_planned_workorder_3_0OperationCompleted = AddressOf Me.Onfensavo_save_planned_workorder_3_0OperationCompleted
        End If
        ' A new array is built for each call, so reassigning the caller's variables afterwards
        ' does not change the request. The DataSet itself goes into the array as a reference, not
        ' as a copy.
        Me.InvokeAsync("fensavo_save_planned_workorder_3_0", New Object() {company_id, company_key, planned_order, strWorkorder_no}, Me.fensavo_save_planned_workorder_3_0OperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_planned_workorder_3_0OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_planned_workorder_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_planned_workorder_3_0Completed(Me, New fensavo_save_planned_workorder_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' who and ssql are sent as plain string elements beside company_id and company_key. The client
    ''' passes them through without checking or changing them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/dratenex_sysadm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dratenex_sysadm(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String) As String
        ' The values are sent in the order company_id, company_key, who, ssql, which is the same
        ' layout used by dratenex_sysadm_3_0 and fensavo_ex_sysadm. Only the name string and the
        ' SOAPAction decide which server operation runs.
        Dim results() As Object = Me.Invoke("dratenex_sysadm", New Object() {company_id, company_key, who, ssql})
        Return CType(results(0),String)
    End Function

    Public Function Begindratenex_sysadm(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string passed to BeginInvoke must match the synchronous method's name as well, since
        ' the metadata lookup is the same.
        Return Me.BeginInvoke("dratenex_sysadm", New Object() {company_id, company_key, who, ssql}, callback, asyncState)
    End Function

    Public Function Enddratenex_sysadm(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub dratenex_sysadmAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String)
        ' Passes Nothing as userState, so such a call cannot be cancelled individually by state
        ' object.
        Me.dratenex_sysadmAsync(company_id, company_key, who, ssql, Nothing)
    End Sub

    ''' <summary>
    ''' As with the other Async methods, any failure is reported through the Error property of
    ''' dratenex_sysadmCompletedEventArgs, not thrown.
    ''' </summary>
    Public Overloads Sub dratenex_sysadmAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal userState As Object)
        If (Me.dratenex_sysadmOperationCompleted Is Nothing) Then
            Me.dratenex_sysadmOperationCompleted = AddressOf Me.Ondratenex_sysadmOperationCompleted
        End If
        ' Results of dratenex_sysadm_3_0Async and fensavo_ex_sysadmAsync never arrive through this
        ' delegate, even though their arguments have the same shape, because each operation keeps
        ' its own delegate field and event.
        Me.InvokeAsync("dratenex_sysadm", New Object() {company_id, company_key, who, ssql}, Me.dratenex_sysadmOperationCompleted, userState)
    End Sub

    Private Sub Ondratenex_sysadmOperationCompleted(ByVal arg As Object)
        ' No handler means no event, and any error from the call is not reported anywhere.
        If (Not (Me.dratenex_sysadmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dratenex_sysadmCompleted(Me, New dratenex_sysadmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This has the same parameters as dratenex_sysadm but a different SOAP action. Choosing
    ''' between them selects a different server operation, even though the client call looks
    ''' identical.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/dratenex_sysadm_3_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function dratenex_sysadm_3_0(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String) As String
        ' Both the string here and the SOAPAction say dratenex_sysadm_3_0, because Invoke finds
        ' the metadata by this string. Changing only one of them would pair the wrong metadata
        ' with the request.
        Dim results() As Object = Me.Invoke("dratenex_sysadm_3_0", New Object() {company_id, company_key, who, ssql})
        Return CType(results(0),String)
    End Function

    Public Function Begindratenex_sysadm_3_0(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair the returned IAsyncResult with Enddratenex_sysadm_3_0, not Enddratenex_sysadm,
        ' because each End method belongs to its own operation.
        Return Me.BeginInvoke("dratenex_sysadm_3_0", New Object() {company_id, company_key, who, ssql}, callback, asyncState)
    End Function

    Public Function Enddratenex_sysadm_3_0(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub dratenex_sysadm_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String)
        Me.dratenex_sysadm_3_0Async(company_id, company_key, who, ssql, Nothing)
    End Sub

    Public Overloads Sub dratenex_sysadm_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal userState As Object)
        If (Me.dratenex_sysadm_3_0OperationCompleted Is Nothing) Then
            Me.dratenex_sysadm_3_0OperationCompleted = AddressOf Me.Ondratenex_sysadm_3_0OperationCompleted
        End If
        Me.InvokeAsync("dratenex_sysadm_3_0", New Object() {company_id, company_key, who, ssql}, Me.dratenex_sysadm_3_0OperationCompleted, userState)
    End Sub

    Private Sub Ondratenex_sysadm_3_0OperationCompleted(ByVal arg As Object)
        ' Like the other handlers, this one does nothing when dratenex_sysadm_3_0Completed has no
        ' subscriber.
        If (Not (Me.dratenex_sysadm_3_0CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent dratenex_sysadm_3_0Completed(Me, New dratenex_sysadm_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The arguments go out as company_id, company_key, machine_id, who, record_no. who comes
    ''' before record_no here, whereas the scrap save below sends who last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_delete_scrap_object_transaction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_scrap_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal record_no As Integer) As String
        ' record_no is an Integer and is written as xsd:int, so only values in the Int32 range can
        ' be sent.
        Dim results() As Object = Me.Invoke("fensavo_delete_scrap_object_transaction", New Object() {company_id, company_key, machine_id, who, record_no})
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_delete_scrap_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_scrap_object_transaction", New Object() {company_id, company_key, machine_id, who, record_no}, callback, asyncState)
    End Function

    Public Function Endfensavo_delete_scrap_object_transaction(ByVal asyncResult As System.IAsyncResult) As String
        ' A fault raised by the server for this delete surfaces here as an exception, not as a
        ' String.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_delete_scrap_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal record_no As Integer)
        Me.fensavo_delete_scrap_object_transactionAsync(company_id, company_key, machine_id, who, record_no, Nothing)
    End Sub

    Public Overloads Sub fensavo_delete_scrap_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal who As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_scrap_object_transactionOperationCompleted Is Nothing) Then
            Me.fensavo_delete_scrap_object_transactionOperationCompleted = AddressOf Me.Onfensavo_delete_scrap_object_transactionOperationCompleted
        End If
        ' The delete's completion delegate and event are separate from those of the scrap save, so
        ' handlers for one never see results of the other.
        Me.InvokeAsync("fensavo_delete_scrap_object_transaction", New Object() {company_id, company_key, machine_id, who, record_no}, Me.fensavo_delete_scrap_object_transactionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_delete_scrap_object_transactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_scrap_object_transactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_scrap_object_transactionCompleted(Me, New fensavo_delete_scrap_object_transactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' trans_time is passed as a String, so the client does no date conversion or time-zone
    ''' handling, and the server receives exactly the text the caller supplies. number_of_scrap is
    ''' an Integer, so fractional counts cannot be sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_scrap_object_transaction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_scrap_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal scrap_reason As String, ByVal number_of_scrap As Integer, ByVal who As String) As String
        ' Seven values in parameter order. trans_time and scrap_reason are adjacent Strings, so
        ' swapping them here would still compile but would send each value under the other's
        ' element.
        Dim results() As Object = Me.Invoke("fensavo_save_scrap_object_transaction", New Object() {company_id, company_key, machine_id, trans_time, scrap_reason, number_of_scrap, who})
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_save_scrap_object_transaction(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal scrap_reason As String, ByVal number_of_scrap As Integer, ByVal who As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must stay identical in order to the one in the blocking call, because both
        ' describe the same request element.
        Return Me.BeginInvoke("fensavo_save_scrap_object_transaction", New Object() {company_id, company_key, machine_id, trans_time, scrap_reason, number_of_scrap, who}, callback, asyncState)
    End Function

    Public Function Endfensavo_save_scrap_object_transaction(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_save_scrap_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal scrap_reason As String, ByVal number_of_scrap As Integer, ByVal who As String)
        Me.fensavo_save_scrap_object_transactionAsync(company_id, company_key, machine_id, trans_time, scrap_reason, number_of_scrap, who, Nothing)
    End Sub

    Public Overloads Sub fensavo_save_scrap_object_transactionAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal scrap_reason As String, ByVal number_of_scrap As Integer, ByVal who As String, ByVal userState As Object)
        If (Me.fensavo_save_scrap_object_transactionOperationCompleted Is Nothing) Then
            Me.fensavo_save_scrap_object_transactionOperationCompleted = AddressOf Me.Onfensavo_save_scrap_object_transactionOperationCompleted
        End If
        ' The same seven-value layout as the blocking and Begin forms, followed by the shared
        ' completion delegate and the caller's userState.
        Me.InvokeAsync("fensavo_save_scrap_object_transaction", New Object() {company_id, company_key, machine_id, trans_time, scrap_reason, number_of_scrap, who}, Me.fensavo_save_scrap_object_transactionOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_save_scrap_object_transactionOperationCompleted(ByVal arg As Object)
        ' The scrap save's outcome reaches callers only through
        ' fensavo_save_scrap_object_transactionCompleted.
        If (Not (Me.fensavo_save_scrap_object_transactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_scrap_object_transactionCompleted(Me, New fensavo_save_scrap_object_transactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other operations, this one returns a DataSet rather than a String. The reply is
    ''' deserialized into a DataSet together with any schema the server includes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_login", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_login(ByVal username As String, ByVal password As String, ByVal IP As String) As System.Data.DataSet
        ' The arguments go out in the order username, password, IP. This is the only operation
        ' here that sends no company_id or company_key.
        Dim results() As Object = Me.Invoke("fensavo_ex_login", New Object() {username, password, IP})
        ' A nil result element gives Nothing, so callers should check the DataSet before reading
        ' its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function Beginfensavo_ex_login(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here must go to Endfensavo_ex_login, whose return value is the
        ' DataSet.
        Return Me.BeginInvoke("fensavo_ex_login", New Object() {username, password, IP}, callback, asyncState)
    End Function

    Public Function Endfensavo_ex_login(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same cast as in the blocking login. A failure of the call is thrown by EndInvoke
        ' before this line is reached.
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_ex_loginAsync(ByVal username As String, ByVal password As String, ByVal IP As String)
        Me.fensavo_ex_loginAsync(username, password, IP, Nothing)
    End Sub

    Public Overloads Sub fensavo_ex_loginAsync(ByVal username As String, ByVal password As String, ByVal IP As String, ByVal userState As Object)
        If (Me.fensavo_ex_loginOperationCompleted Is Nothing) Then
            Me.fensavo_ex_loginOperationCompleted = AddressOf Me.Onfensavo_ex_loginOperationCompleted
        End If
        ' The completion delegate is created on the first Async login and reused for later ones on
        ' this instance.
        Me.InvokeAsync("fensavo_ex_login", New Object() {username, password, IP}, Me.fensavo_ex_loginOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_ex_loginOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_ex_loginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet reaches handlers through the forwarded Results array, just as the String
            ' replies do for the other operations.
            RaiseEvent fensavo_ex_loginCompleted(Me, New fensavo_ex_loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameter list and order are the same as dratenex_sysadm, but with a separate SOAPAction
    ''' and operation name, so the two requests reach different server operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_sysadm", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_sysadm(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String) As String
        Dim results() As Object = Me.Invoke("fensavo_ex_sysadm", New Object() {company_id, company_key, who, ssql})
        Return CType(results(0),String)
    End Function

    Public Function Beginfensavo_ex_sysadm(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_ex_sysadm", New Object() {company_id, company_key, who, ssql}, callback, asyncState)
    End Function

    Public Function Endfensavo_ex_sysadm(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    Public Overloads Sub fensavo_ex_sysadmAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String)
        Me.fensavo_ex_sysadmAsync(company_id, company_key, who, ssql, Nothing)
    End Sub

    Public Overloads Sub fensavo_ex_sysadmAsync(ByVal company_id As String, ByVal company_key As String, ByVal who As String, ByVal ssql As String, ByVal userState As Object)
        If (Me.fensavo_ex_sysadmOperationCompleted Is Nothing) Then
            Me.fensavo_ex_sysadmOperationCompleted = AddressOf Me.Onfensavo_ex_sysadmOperationCompleted
        End If
        ' A non-Nothing userState must not already be in use by another pending call on this
        ' instance, or the base class rejects the call.
        Me.InvokeAsync("fensavo_ex_sysadm", New Object() {company_id, company_key, who, ssql}, Me.fensavo_ex_sysadmOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_ex_sysadmOperationCompleted(ByVal arg As Object)
        ' The fensavo_ex_sysadmCompleted backing field is checked here. With no subscriber, the
        ' reply and any error are dropped.
        If (Not (Me.fensavo_ex_sysadmCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_ex_sysadmCompleted(Me, New fensavo_ex_sysadmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' With Wrapped style, each of the twenty parameters becomes its own child element named after
    ''' the parameter, so names such as RFID must keep their exact spelling and capitalisation.
    ''' allow_out is written as true or false, and op_no and qty are written as xsd:int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_ex_save_palette", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_ex_save_palette(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String) As String
        ' This array has twenty entries, many of them adjacent String parameters. Swapping two of
        ' them, such as part_no and material_no or prod_time and trans_time, still compiles but
        ' stores the values in the wrong fields on the server. Keep this array and the one in
        ' Beginfensavo_ex_save_palette in the same order as the parameter list.
        Dim results() As Object = Me.Invoke("fensavo_ex_save_palette", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description})
        ' Element zero is the server's String reply. A nil element gives Nothing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Takes the same twenty values plus callback and asyncState. Those two are not part of the
    ''' message and go only to BeginInvoke.
    ''' </summary>
    Public Function Beginfensavo_ex_save_palette(ByVal company_id As String, ByVal company_key As String, ByVal type_id As String, ByVal RFID As String, ByVal status As String, ByVal order_no As String, ByVal card_no As String, ByVal op_no As Integer, ByVal part_no As String, ByVal material_no As String, ByVal melt_batch As String, ByVal prod_batch As String, ByVal qty As Integer, ByVal pic_time As String, ByVal trans_time As String, ByVal allow_out As Boolean, ByVal prod_machine As String, ByVal prod_time As String, ByVal next_op As String, ByVal next_op_description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order is the same as in fensavo_ex_save_palette, entry by entry, with callback
        ' and asyncState kept outside it.
        Return Me.BeginInvoke("fensavo_ex_save_palette", New Object() {company_id, company_key, type_id, RFID, status, order_no, card_no, op_no, part_no, material_no, melt_batch, prod_batch, qty, pic_time, trans_time, allow_out, prod_machine, prod_time, next_op, next_op_description}, callback, asyncState)
    End Function

    Public Function Endfensavo_ex_save_palette(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any failure of the call started by Beginfensavo_ex_save_palette. Call
        ' it exactly once per Begin call, with that call's IAsyncResult.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply is read from element zero, exactly as in the blocking fensavo_ex_save_palette
        ' call.
        Return CType(results(0),String)
    End Function

End Class
