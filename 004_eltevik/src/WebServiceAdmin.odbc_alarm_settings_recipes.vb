' Acts as a SOAP client for one remote admin service and exposes each remote operation in three
' forms. The blocking form calls Invoke and casts index 0 of the reply. The Begin and End pair
' wraps BeginInvoke and EndInvoke around an IAsyncResult. The event form calls InvokeAsync, which
' later runs a private On...OperationCompleted handler that raises a typed Completed event. All
' three forms of one operation send the same operation name string and the same argument order,
' and that name also selects the blocking method whose SoapDocumentMethod attribute supplies the
' action and namespaces. Every operation here puts company_id and company_key first in its
' argument array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion handler for the event-based get_odbc_data_source call. InvokeAsync posts it
    ''' through the synchronization context that was current when the call started, so in a UI
    ''' application it runs on the thread that made the call.
    ''' </summary>
    Private Sub Onfensavo_get_odbc_data_sourceOperationCompleted(ByVal arg As Object)
        ' fensavo_get_odbc_data_sourceCompletedEvent is the hidden field that Visual Basic creates
        ' behind the event. When no handler is attached, this test skips building the event
        ' arguments, and the result of the call is simply dropped.
        If (Not (Me.fensavo_get_odbc_data_sourceCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes this callback an InvokeCompletedEventArgs typed as Object, and
            ' the cast recovers it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are all copied into the operation-specific
            ' args. If Error is set or Cancelled is True, handlers should check those values
            ' before reading any result.
            RaiseEvent fensavo_get_odbc_data_sourceCompleted(Me, New fensavo_get_odbc_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Literal use with the Wrapped parameter style means the request body is a single element
    ''' named after the operation, in the request namespace. That element has one child per
    ''' parameter, named exactly like the Visual Basic parameter, so renaming a parameter changes
    ''' the XML the server receives. The first string becomes the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_create_odbc_data_source", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal odbc_source_name As String, ByVal odbc_source_destination As String) As Boolean
        ' Invoke blocks until the reply arrives. It finds this method by the name string to read
        ' the attribute above, so the string must equal the method name. Array positions must
        ' follow the parameter order, from company_id at index 0 to odbc_source_destination at
        ' index 3. A SOAP fault from the server is thrown here as a SoapException.
        Dim results() As Object = Me.Invoke("fensavo_create_odbc_data_source", New Object() {company_id, company_key, odbc_source_name, odbc_source_destination})
        ' Index 0 of the results holds the return value. CType from Object to Boolean goes through
        ' the Visual Basic conversion routines, so a Nothing value here reads as False, exactly
        ' like a server reply of false.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Uses the same name string and argument order as the blocking call, so the request on the
    ''' wire is identical and only the threading differs.
    ''' </summary>
    Public Function Beginfensavo_create_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal odbc_source_name As String, ByVal odbc_source_destination As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke starts the request and returns at once. callback runs when it completes, and
        ' asyncState comes back in the IAsyncResult. The caller must still call
        ' Endfensavo_create_odbc_data_source to read the result or the error.
        Return Me.BeginInvoke("fensavo_create_odbc_data_source", New Object() {company_id, company_key, odbc_source_name, odbc_source_destination}, callback, asyncState)
    End Function

    Public Function Endfensavo_create_odbc_data_source(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke blocks until the call started by the matching Begin method has finished. If
        ' that call failed, EndInvoke throws the failure here rather than in the callback. Pass
        ' the IAsyncResult returned by Beginfensavo_create_odbc_data_source, not one from a
        ' different operation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke returns the same results array that Invoke would, so index 0 again holds the
        ' Boolean reply.
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so completions of calls made this way
    ''' cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub fensavo_create_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal odbc_source_name As String, ByVal odbc_source_destination As String)
        Me.fensavo_create_odbc_data_sourceAsync(company_id, company_key, odbc_source_name, odbc_source_destination, Nothing)
    End Sub

    ''' <summary>
    ''' Event form: it returns at once and reports through fensavo_create_odbc_data_sourceCompleted
    ''' instead of a return value. Attach the handler before calling, because the completion handler
    ''' drops the result when no handler is attached.
    ''' </summary>
    Public Overloads Sub fensavo_create_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal odbc_source_name As String, ByVal odbc_source_destination As String, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in the field. Later calls reuse
        ' it instead of allocating a new one, and it holds no per-call data.
        If (Me.fensavo_create_odbc_data_sourceOperationCompleted Is Nothing) Then
            Me.fensavo_create_odbc_data_sourceOperationCompleted = AddressOf Me.Onfensavo_create_odbc_data_sourceOperationCompleted
        End If
        ' userState travels with the request and comes back as UserState in the completed args. It
        ' is also the key that HttpWebClientProtocol.CancelAsync takes to cancel this particular
        ' call.
        Me.InvokeAsync("fensavo_create_odbc_data_source", New Object() {company_id, company_key, odbc_source_name, odbc_source_destination}, Me.fensavo_create_odbc_data_sourceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unwraps the InvokeCompletedEventArgs and raises it again as the typed
    ''' fensavo_create_odbc_data_sourceCompleted event, on the context that InvokeAsync captured.
    ''' </summary>
    Private Sub Onfensavo_create_odbc_data_sourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_create_odbc_data_sourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_create_odbc_data_sourceCompleted(Me, New fensavo_create_odbc_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same wrapped literal layout as the create call, with an extra record_no child that
    ''' is written as an integer element between company_key and odbc_source_name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_odbc_data_source", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal odbc_source_name As String, ByVal odbc_source_destination As String) As Boolean
        ' Worked example: record_no 7 with name "A" and destination "B" becomes {company_id,
        ' company_key, 7, "A", "B"}. Swapping two entries would send each value under the wrong
        ' element name, because values are matched to parameter names by position.
        Dim results() As Object = Me.Invoke("fensavo_update_odbc_data_source", New Object() {company_id, company_key, record_no, odbc_source_name, odbc_source_destination})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' record_no is boxed into the Object array. callback is not tied to the caller's thread and
    ''' may run on a thread-pool thread, so UI work inside it needs marshalling.
    ''' </summary>
    Public Function Beginfensavo_update_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal odbc_source_name As String, ByVal odbc_source_destination As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_odbc_data_source", New Object() {company_id, company_key, record_no, odbc_source_name, odbc_source_destination}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The update's Boolean is read from index 0 of the array that EndInvoke returns, just as in
    ''' the blocking form.
    ''' </summary>
    Public Function Endfensavo_update_odbc_data_source(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState, so this call is reported with UserState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_update_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal odbc_source_name As String, ByVal odbc_source_destination As String)
        Me.fensavo_update_odbc_data_sourceAsync(company_id, company_key, record_no, odbc_source_name, odbc_source_destination, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own callback field and completion event, separate from the create operation.
    ''' Pending create and update calls on the same client instance therefore report through
    ''' different events.
    ''' </summary>
    Public Overloads Sub fensavo_update_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal odbc_source_name As String, ByVal odbc_source_destination As String, ByVal userState As Object)
        If (Me.fensavo_update_odbc_data_sourceOperationCompleted Is Nothing) Then
            Me.fensavo_update_odbc_data_sourceOperationCompleted = AddressOf Me.Onfensavo_update_odbc_data_sourceOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_odbc_data_source", New Object() {company_id, company_key, record_no, odbc_source_name, odbc_source_destination}, Me.fensavo_update_odbc_data_sourceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each finished update call started through InvokeAsync, including failed and
    ''' cancelled calls, which arrive with Error or Cancelled set.
    ''' </summary>
    Private Sub Onfensavo_update_odbc_data_sourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_odbc_data_sourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_odbc_data_sourceCompleted(Me, New fensavo_update_odbc_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Worked example: fensavo_delete_odbc_data_source("c1", "k1", 42) sends one element named
    ''' after the operation. It contains company_id "c1", company_key "k1" and record_no 42, in that
    ''' order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_delete_odbc_data_source", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_delete_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' Only three arguments are sent: record_no selects the record, after the company pair.
        Dim results() As Object = Me.Invoke("fensavo_delete_odbc_data_source", New Object() {company_id, company_key, record_no})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin form of the delete call. The Boolean reply is available only through
    ''' Endfensavo_delete_odbc_data_source.
    ''' </summary>
    Public Function Beginfensavo_delete_odbc_data_source(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_delete_odbc_data_source", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' As with the other Boolean replies, a Nothing value converts to False here, so False alone
    ''' does not show which of the two came back.
    ''' </summary>
    Public Function Endfensavo_delete_odbc_data_source(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Shorthand overload with no userState.
    ''' </summary>
    Public Overloads Sub fensavo_delete_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_delete_odbc_data_sourceAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Every pending delete started here shares the single delegate in
    ''' fensavo_delete_odbc_data_sourceOperationCompleted. Per-call details reach the handler only
    ''' through its arg.
    ''' </summary>
    Public Overloads Sub fensavo_delete_odbc_data_sourceAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_delete_odbc_data_sourceOperationCompleted Is Nothing) Then
            Me.fensavo_delete_odbc_data_sourceOperationCompleted = AddressOf Me.Onfensavo_delete_odbc_data_sourceOperationCompleted
        End If
        Me.InvokeAsync("fensavo_delete_odbc_data_source", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_odbc_data_sourceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Follows the same unwrap-and-raise steps as the other completion handlers; only the event and
    ''' the args type differ.
    ''' </summary>
    Private Sub Onfensavo_delete_odbc_data_sourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_delete_odbc_data_sourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_delete_odbc_data_sourceCompleted(Me, New fensavo_delete_odbc_data_sourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a DataSet. Its tables and columns are read from the schema and data in the reply, so
    ''' their layout is set by the server and not by this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_users_3_0_N", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_users_3_0_N(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        ' Two-argument request: only company_id and company_key are sent.
        Dim results() As Object = Me.Invoke("fensavo_get_users_3_0_N", New Object() {company_id, company_key})
        ' CType to DataSet is a reference cast, so a Nothing in results(0) passes through as
        ' Nothing. Callers must check for Nothing before reading Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form. The DataSet arrives only through Endfensavo_get_users_3_0_N with the
    ''' IAsyncResult returned here.
    ''' </summary>
    Public Function Beginfensavo_get_users_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_users_3_0_N", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_users_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub fensavo_get_users_3_0_NAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_users_3_0_NAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The callback field for this operation is set on the first call and never cleared afterwards.
    ''' </summary>
    Public Overloads Sub fensavo_get_users_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_users_3_0_NOperationCompleted Is Nothing) Then
            Me.fensavo_get_users_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_users_3_0_NOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_users_3_0_N", New Object() {company_id, company_key}, Me.fensavo_get_users_3_0_NOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Because the handler runs on the captured context, a UI application can bind the DataSet from
    ''' the args directly in the event handler without extra marshalling.
    ''' </summary>
    Private Sub Onfensavo_get_users_3_0_NOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_users_3_0_NCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_users_3_0_NCompleted(Me, New fensavo_get_users_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Read call that returns a DataSet for the company pair. fensavo_update_alarm_user_settings
    ''' below writes settings for one username.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_alarm_user_settings", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_alarm_user_settings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_alarm_user_settings", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of the settings read. It sends the same two-element argument array as the
    ''' blocking call.
    ''' </summary>
    Public Function Beginfensavo_get_alarm_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_alarm_user_settings", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Reference cast as in the blocking form, so a Nothing reply reaches the caller unchanged.
    ''' </summary>
    Public Function Endfensavo_get_alarm_user_settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_alarm_user_settingsAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_alarm_user_settingsAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The DataSet reaches the handler through fensavo_get_alarm_user_settingsCompletedEventArgs,
    ''' and only if a handler is attached to fensavo_get_alarm_user_settingsCompleted.
    ''' </summary>
    Public Overloads Sub fensavo_get_alarm_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_alarm_user_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_get_alarm_user_settingsOperationCompleted = AddressOf Me.Onfensavo_get_alarm_user_settingsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_alarm_user_settings", New Object() {company_id, company_key}, Me.fensavo_get_alarm_user_settingsOperationCompleted, userState)
    End Sub

    Private Sub Onfensavo_get_alarm_user_settingsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_alarm_user_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_alarm_user_settingsCompleted(Me, New fensavo_get_alarm_user_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' machines is declared as an array of Object, so the serializer writes each entry with a type
    ''' taken from its runtime type. Entries must be of types the client's XmlSerializer can write,
    ''' such as strings or numbers, or the call fails while the request is written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_alarm_user_settings", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_alarm_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machines() As Object) As String
        ' Worked example: username "u1" with machines {"M1", "M2"} gives {company_id, company_key,
        ' "u1", {"M1", "M2"}}. The inner array stays a single element at index 3 and is serialized
        ' as a nested list.
        Dim results() As Object = Me.Invoke("fensavo_update_alarm_user_settings", New Object() {company_id, company_key, username, machines})
        ' Unlike the create, update and delete calls, this call replies with a String. CType of
        ' Nothing to String gives Nothing, so an empty reply must be checked for.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Begin form. The String reply comes back through Endfensavo_update_alarm_user_settings.
    ''' </summary>
    Public Function Beginfensavo_update_alarm_user_settings(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machines() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_alarm_user_settings", New Object() {company_id, company_key, username, machines}, callback, asyncState)
    End Function

    Public Function Endfensavo_update_alarm_user_settings(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The machines array is not copied here; the same array object goes into the argument list of
    ''' the forwarded call.
    ''' </summary>
    Public Overloads Sub fensavo_update_alarm_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machines() As Object)
        Me.fensavo_update_alarm_user_settingsAsync(company_id, company_key, username, machines, Nothing)
    End Sub

    ''' <summary>
    ''' Returns before the request is sent, and the String reply arrives later in the completed
    ''' args.
    ''' </summary>
    Public Overloads Sub fensavo_update_alarm_user_settingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal username As String, ByVal machines() As Object, ByVal userState As Object)
        If (Me.fensavo_update_alarm_user_settingsOperationCompleted Is Nothing) Then
            Me.fensavo_update_alarm_user_settingsOperationCompleted = AddressOf Me.Onfensavo_update_alarm_user_settingsOperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_alarm_user_settings", New Object() {company_id, company_key, username, machines}, Me.fensavo_update_alarm_user_settingsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_update_alarm_user_settingsCompleted only when a handler is attached;
    ''' otherwise the String reply is dropped.
    ''' </summary>
    Private Sub Onfensavo_update_alarm_user_settingsOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_alarm_user_settingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_alarm_user_settingsCompleted(Me, New fensavo_update_alarm_user_settingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Another two-argument read that returns a DataSet and is cast as in fensavo_get_users_3_0_N.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_machine_alarm_codes", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_machine_alarm_codes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_machine_alarm_codes", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form. The DataSet is read by Endfensavo_get_machine_alarm_codes.
    ''' </summary>
    Public Function Beginfensavo_get_machine_alarm_codes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_machine_alarm_codes", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    Public Function Endfensavo_get_machine_alarm_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_machine_alarm_codesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_machine_alarm_codesAsync(company_id, company_key, Nothing)
    End Sub

    ''' <summary>
    ''' The callback field is initialized once, and each later call reuses it.
    ''' </summary>
    Public Overloads Sub fensavo_get_machine_alarm_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
        If (Me.fensavo_get_machine_alarm_codesOperationCompleted Is Nothing) Then
            Me.fensavo_get_machine_alarm_codesOperationCompleted = AddressOf Me.Onfensavo_get_machine_alarm_codesOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_machine_alarm_codes", New Object() {company_id, company_key}, Me.fensavo_get_machine_alarm_codesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Unwraps the args and raises fensavo_get_machine_alarm_codesCompleted if a handler is
    ''' attached.
    ''' </summary>
    Private Sub Onfensavo_get_machine_alarm_codesOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_machine_alarm_codesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_machine_alarm_codesCompleted(Me, New fensavo_get_machine_alarm_codesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The name fensavo_remove_larm_code appears in the SOAPAction, in every Invoke-family string
    ''' and in the method name. All of them must stay identical to the server's operation name for
    ''' the request to match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_remove_larm_code", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_remove_larm_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
        ' record_no is the only value sent after the company pair, and the Boolean reply sits at
        ' index 0.
        Dim results() As Object = Me.Invoke("fensavo_remove_larm_code", New Object() {company_id, company_key, record_no})
        Return CType(results(0),Boolean)
    End Function

    ''' <summary>
    ''' Begin form with the same three-element argument array as the blocking call.
    ''' </summary>
    Public Function Beginfensavo_remove_larm_code(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_remove_larm_code", New Object() {company_id, company_key, record_no}, callback, asyncState)
    End Function

    ''' <summary>
    ''' A Nothing reply converts to False here, as for the other Boolean operations.
    ''' </summary>
    Public Function Endfensavo_remove_larm_code(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function

    Public Overloads Sub fensavo_remove_larm_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
        Me.fensavo_remove_larm_codeAsync(company_id, company_key, record_no, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own callback field and event, so these completions never arrive through another
    ''' operation's event.
    ''' </summary>
    Public Overloads Sub fensavo_remove_larm_codeAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
        If (Me.fensavo_remove_larm_codeOperationCompleted Is Nothing) Then
            Me.fensavo_remove_larm_codeOperationCompleted = AddressOf Me.Onfensavo_remove_larm_codeOperationCompleted
        End If
        Me.InvokeAsync("fensavo_remove_larm_code", New Object() {company_id, company_key, record_no}, Me.fensavo_remove_larm_codeOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_remove_larm_codeCompleted with the unwrapped results, error, cancel flag and
    ''' user state.
    ''' </summary>
    Private Sub Onfensavo_remove_larm_codeOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_remove_larm_codeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_remove_larm_codeCompleted(Me, New fensavo_remove_larm_codeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' intCategory is sent as an integer element named intCategory, because the wrapped style uses
    ''' parameter names as element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_file_storage_files_by_category", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_file_storage_files_by_category(ByVal company_id As String, ByVal company_key As String, ByVal intCategory As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_file_storage_files_by_category", New Object() {company_id, company_key, intCategory})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form. intCategory is boxed into position 2 of the argument array.
    ''' </summary>
    Public Function Beginfensavo_get_file_storage_files_by_category(ByVal company_id As String, ByVal company_key As String, ByVal intCategory As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_file_storage_files_by_category", New Object() {company_id, company_key, intCategory}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Reference cast to DataSet; Nothing passes through unchanged.
    ''' </summary>
    Public Function Endfensavo_get_file_storage_files_by_category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Overloads Sub fensavo_get_file_storage_files_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal intCategory As Integer)
        Me.fensavo_get_file_storage_files_by_categoryAsync(company_id, company_key, intCategory, Nothing)
    End Sub

    ''' <summary>
    ''' The callback is set once here; the DataSet reply reaches the handler through the completed
    ''' args.
    ''' </summary>
    Public Overloads Sub fensavo_get_file_storage_files_by_categoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal intCategory As Integer, ByVal userState As Object)
        If (Me.fensavo_get_file_storage_files_by_categoryOperationCompleted Is Nothing) Then
            Me.fensavo_get_file_storage_files_by_categoryOperationCompleted = AddressOf Me.Onfensavo_get_file_storage_files_by_categoryOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_file_storage_files_by_category", New Object() {company_id, company_key, intCategory}, Me.fensavo_get_file_storage_files_by_categoryOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_get_file_storage_files_by_categoryCompleted only if a handler is attached.
    ''' </summary>
    Private Sub Onfensavo_get_file_storage_files_by_categoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_file_storage_files_by_categoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_file_storage_files_by_categoryCompleted(Me, New fensavo_get_file_storage_files_by_categoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' data is marked base64Binary, so the bytes travel as base64 text inside the data element and
    ''' grow by about a third on the wire. For example, 3,000 bytes become 4,000 characters. The
    ''' reply is a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_generic_file_to_db_16_1_108", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_generic_file_to_db_16_1_108(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal iRecord_no As Integer, ByVal sync_files_to_applications As Boolean) As String
        ' Index map: 0 company_id, 1 company_key, 2 name, 3 hash, 4 data, 5 path, 6 category, 7
        ' iRecord_no, 8 sync_files_to_applications. The order must match the parameter list above.
        Dim results() As Object = Me.Invoke("fensavo_update_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, iRecord_no, sync_files_to_applications})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' data has no base64Binary attribute here, but BeginInvoke looks up the metadata of
    ''' fensavo_update_generic_file_to_db_16_1_108 by name, so the encoding stays the same.
    ''' </summary>
    Public Function Beginfensavo_update_generic_file_to_db_16_1_108(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal iRecord_no As Integer, ByVal sync_files_to_applications As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_update_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, iRecord_no, sync_files_to_applications}, callback, asyncState)
    End Function

    ''' <summary>
    ''' EndInvoke returns the results array, and the String at index 0 is the reply.
    ''' </summary>
    Public Function Endfensavo_update_generic_file_to_db_16_1_108(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The byte array goes into the forwarded argument list as the same array object, without
    ''' copying.
    ''' </summary>
    Public Overloads Sub fensavo_update_generic_file_to_db_16_1_108Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal iRecord_no As Integer, ByVal sync_files_to_applications As Boolean)
        Me.fensavo_update_generic_file_to_db_16_1_108Async(company_id, company_key, name, hash, data, path, category, iRecord_no, sync_files_to_applications, Nothing)
    End Sub

    ''' <summary>
    ''' Returns before the upload runs, and the String reply arrives in the completed args. The same
    ''' name-based metadata lookup keeps data base64-encoded.
    ''' </summary>
    Public Overloads Sub fensavo_update_generic_file_to_db_16_1_108Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal category As String, ByVal iRecord_no As Integer, ByVal sync_files_to_applications As Boolean, ByVal userState As Object)
        If (Me.fensavo_update_generic_file_to_db_16_1_108OperationCompleted Is Nothing) Then
            Me.fensavo_update_generic_file_to_db_16_1_108OperationCompleted = AddressOf Me.Onfensavo_update_generic_file_to_db_16_1_108OperationCompleted
        End If
        Me.InvokeAsync("fensavo_update_generic_file_to_db_16_1_108", New Object() {company_id, company_key, name, hash, data, path, category, iRecord_no, sync_files_to_applications}, Me.fensavo_update_generic_file_to_db_16_1_108OperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises fensavo_update_generic_file_to_db_16_1_108Completed with the unwrapped args when a
    ''' handler is attached.
    ''' </summary>
    Private Sub Onfensavo_update_generic_file_to_db_16_1_108OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_update_generic_file_to_db_16_1_108CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_update_generic_file_to_db_16_1_108Completed(Me, New fensavo_update_generic_file_to_db_16_1_108CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two-argument read that returns a DataSet, with the same shape as
    ''' fensavo_get_machine_alarm_codes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_get_recipes", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_recipes(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_recipes", New Object() {company_id, company_key})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin form of fensavo_get_recipes. The DataSet comes only through Endfensavo_get_recipes.
    ''' </summary>
    Public Function Beginfensavo_get_recipes(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_recipes", New Object() {company_id, company_key}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Uses the same reference cast as the blocking call, so a Nothing reply passes through.
    ''' </summary>
    Public Function Endfensavo_get_recipes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing userState. The result is reported asynchronously instead of being
    ''' returned.
    ''' </summary>
    Public Overloads Sub fensavo_get_recipesAsync(ByVal company_id As String, ByVal company_key As String)
        Me.fensavo_get_recipesAsync(company_id, company_key, Nothing)
    End Sub

End Class
