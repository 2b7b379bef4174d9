' Client proxy for a SOAP web service with four operations: HelloWorld returns a string, and three
' mail operations take string arguments and return a Boolean. Each operation has a blocking form
' and an Async pair. The blocking form calls Invoke and casts the first result element. The Async
' pair calls InvokeAsync with a lazily created callback, which wraps the InvokeCompletedEventArgs
' in a per-operation CompletedEventArgs class and raises the matching event. The constructor reads
' the endpoint from application settings, and the shadowed Url and UseDefaultCredentials
' properties share useDefaultCredentialsSetExplicitly, so default credentials switched on only
' because the endpoint is localhost are switched off when the URL moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace fensavo_message
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://fensavo.se/fensavo_messenger/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached delegate to OnHelloWorldOperationCompleted, created on the first HelloWorldAsync
        ''' call and reused afterwards; the next three callback fields follow the same pattern for
        ''' their operations.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fensavo_send_mail_alarmOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fensavo_send_consumption_mail_alarmOperationCompleted As System.Threading.SendOrPostCallback
        
        Private send_support_mailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor found a
        ''' non-local URL; only while it is False may the Url setter turn default credentials off
        ''' again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from My.MySettings, so the service address is changed in the
            ' configuration setting; assigning Url here also runs the shadowed setter below.
            Me.Url = My.MySettings.Default.dratenex_fensavo_message_Service1
            ' A localhost URL on port 1024 or above turns default credentials on but leaves the
            ' flag False, so a later move to another host can undo it; any other URL sets the flag
            ' True and leaves credentials at the base default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that leaving a local endpoint can reset credentials that were
        ''' enabled only because the old endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the current URL is local, the caller never set credentials,
                ' and the new URL is not local. Example: moving from localhost on port 8080 to a
                ' remote host with no caller-set credentials turns them off; moving from port 8080
                ' to port 9090 on localhost leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, because going through the shadowed setter
                    ' would mark the flag True as if the caller had chosen the value.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment, even of the current value, counts as the caller's
        ''' choice and stops the Url setter from overriding it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' The four events are raised only from the On...OperationCompleted callbacks, on whatever
        ''' context InvokeAsync uses to deliver completions.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event fensavo_send_mail_alarmCompleted As fensavo_send_mail_alarmCompletedEventHandler
        
        Public Event fensavo_send_consumption_mail_alarmCompleted As fensavo_send_consumption_mail_alarmCompletedEventHandler
        
        Public Event send_support_mailCompleted As send_support_mailCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavo.se/fensavo_messenger/HelloWorld", RequestNamespace:="http://fensavo.se/fensavo_messenger/", ResponseNamespace:="http://fensavo.se/fensavo_messenger/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' New Object(-1) {} is a zero-length argument array, since the operation takes no
            ' parameters; Invoke returns the response values, and element 0 holds the single
            ' return value.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels unchanged into the completed event args, which lets a caller tell
        ''' overlapping calls apart and pass the same object to CancelAsync.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' HelloWorldCompletedEvent is the implicit backing field VB declares for the
            ' HelloWorldCompleted event; when no handler is attached, the completion is dropped
            ' without casting arg.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged; reading
                ' Result later decides whether Error or Cancelled is thrown.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavo.se/fensavo_messenger/fensavo_send_mail_alarm", RequestNamespace:="http://fensavo.se/fensavo_messenger/", ResponseNamespace:="http://fensavo.se/fensavo_messenger/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_mail_alarm(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String) As Boolean
            ' Arguments are placed by position, so the array order send_to, from, subject, body
            ' must match the method's parameter list.
            Dim results() As Object = Me.Invoke("fensavo_send_mail_alarm", New Object() {send_to, from, subject, body})
            ' The Boolean reply arrives boxed in element 0 and is unboxed by the cast; a failed
            ' call throws from Invoke before this line runs.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_send_mail_alarmAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String)
            Me.fensavo_send_mail_alarmAsync(send_to, from, subject, body, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_send_mail_alarmAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal userState As Object)
            If (Me.fensavo_send_mail_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_send_mail_alarmOperationCompleted = AddressOf Me.Onfensavo_send_mail_alarmOperationCompleted
            End If
            ' Reuses the same four-element array layout as the blocking call, so both forms send
            ' identical messages.
            Me.InvokeAsync("fensavo_send_mail_alarm", New Object() {send_to, from, subject, body}, Me.fensavo_send_mail_alarmOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_send_mail_alarmOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_send_mail_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_send_mail_alarmCompleted(Me, New fensavo_send_mail_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavo.se/fensavo_messenger/fensavo_send_consumption_mail_alarm", RequestNamespace:="http://fensavo.se/fensavo_messenger/", ResponseNamespace:="http://fensavo.se/fensavo_messenger/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_consumption_mail_alarm(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String) As Boolean
            ' Five arguments this time, with company_id and company_key first and no send_to; the
            ' order again matches the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_send_consumption_mail_alarm", New Object() {company_id, company_key, from, subject, body})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_send_consumption_mail_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String)
            Me.fensavo_send_consumption_mail_alarmAsync(company_id, company_key, from, subject, body, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_send_consumption_mail_alarmAsync(ByVal company_id As String, ByVal company_key As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal userState As Object)
            If (Me.fensavo_send_consumption_mail_alarmOperationCompleted Is Nothing) Then
                Me.fensavo_send_consumption_mail_alarmOperationCompleted = AddressOf Me.Onfensavo_send_consumption_mail_alarmOperationCompleted
            End If
            ' The callback delegate is created once in the preceding check and reused for every
            ' later call of this operation.
            Me.InvokeAsync("fensavo_send_consumption_mail_alarm", New Object() {company_id, company_key, from, subject, body}, Me.fensavo_send_consumption_mail_alarmOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_send_consumption_mail_alarmOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_send_consumption_mail_alarmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_send_consumption_mail_alarmCompleted(Me, New fensavo_send_consumption_mail_alarmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavo.se/fensavo_messenger/send_support_mail", RequestNamespace:="http://fensavo.se/fensavo_messenger/", ResponseNamespace:="http://fensavo.se/fensavo_messenger/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function send_support_mail(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String) As Boolean
            ' Same argument layout as the first mail operation, but sent under the
            ' send_support_mail action and message name.
            Dim results() As Object = Me.Invoke("send_support_mail", New Object() {send_to, from, subject, body})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub send_support_mailAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String)
            Me.send_support_mailAsync(send_to, from, subject, body, Nothing)
        End Sub
        
        Public Overloads Sub send_support_mailAsync(ByVal send_to As String, ByVal from As String, ByVal subject As String, ByVal body As String, ByVal userState As Object)
            If (Me.send_support_mailOperationCompleted Is Nothing) Then
                Me.send_support_mailOperationCompleted = AddressOf Me.Onsend_support_mailOperationCompleted
            End If
            ' Completion is reported through send_support_mailCompleted only if a handler is
            ' attached when the callback runs.
            Me.InvokeAsync("send_support_mail", New Object() {send_to, from, subject, body}, Me.send_support_mailOperationCompleted, userState)
        End Sub
        
        Private Sub Onsend_support_mailOperationCompleted(ByVal arg As Object)
            If (Not (Me.send_support_mailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent send_support_mailCompleted(Me, New send_support_mailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only forwards to the base; userState must be the same object passed to the Async call
        ''' being cancelled, and Nothing matches calls started without a state.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the String.Empty instance return False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes New Uri throw, and the exception reaches whoever
            ' assigned Url or ran the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A URL with no explicit port reports its scheme default here, for example 80 for
            ' http, which fails the 1024 test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response array from the service, kept until Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy callbacks, can create these
        ''' args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled, so
                ' handlers should check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Element 0 holds the operation's single return value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for fensavo_send_mail_alarmAsync. Result follows the same rules as in
    ''' HelloWorldCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_send_mail_alarmCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed, and Result reads from it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast unboxes the service's Boolean reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for fensavo_send_consumption_mail_alarmAsync. Result follows the same rules as in
    ''' HelloWorldCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fensavo_send_consumption_mail_alarmCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed, and Result reads from it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for send_support_mailAsync; Result is a Boolean and follows the same rules as in
    ''' HelloWorldCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class send_support_mailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed, and Result reads from it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on failure or cancellation before the Boolean is unboxed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
