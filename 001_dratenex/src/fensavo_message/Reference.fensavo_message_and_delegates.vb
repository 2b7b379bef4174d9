' SOAP client for a mail web service. Each operation has a blocking call plus a Begin/End pair
' that share the same request name and argument array, and the result is read from slot zero of
' the returned object array. The endpoint comes from application settings at construction. Url and
' UseDefaultCredentials are shadowed so that default credentials picked automatically for a
' localhost endpoint are dropped again when the URL moves to a remote host. A value that callers
' set explicitly is left alone, and the private flag tracks which case applies.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace fensavo_message
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class fensavo_message
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Becomes True once credentials are set through UseDefaultCredentials, or when the
        ''' endpoint was not local at construction; while it is False, the Url setter may turn
        ''' default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.Url = Global.dratenex.My.MySettings.Default.dratenex_fensavo_message_Service1
            ' A localhost endpoint on port 1024 or above gets default credentials. The flag is
            ' reset afterwards because the UseDefaultCredentials setter has just marked it
            ' explicit, and leaving it True would stop a later remote Url from clearing them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as explicit, so changing Url later never alters the
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears default credentials only when leaving an implicitly credentialed local
                ' endpoint for a non-local one. For example, moving from localhost port 8080 to a
                ' remote host clears them, while moving from localhost 8080 to localhost 9090
                ' keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check reads the old URL
                ' from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, marks the choice as explicit so that
                ' the Url setter stops overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As <System.Xml.Serialization.XmlElementAttribute("HelloWorldResult")> String
            ' Invoke sends the request synchronously. The empty array (upper bound -1) means no
            ' parameters, and slot zero of the reply holds the return value.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginHelloWorld(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HelloWorld", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndHelloWorld(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits until the reply arrives and rethrows any failure from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/fensavo_send_mail_alarm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_mail_alarm(ByVal strMailTo As String, ByVal strSubject As String, ByVal strMessage As String, ByVal strUser As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_send_mail_alarmResult")> Boolean
            ' Arguments go in the same order as the parameters, and the Boolean result is cast
            ' from slot zero.
            Dim results() As Object = Me.Invoke("fensavo_send_mail_alarm", New Object() {strMailTo, strSubject, strMessage, strUser})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Pass the returned IAsyncResult to Endfensavo_send_mail_alarm to get the result; a SOAP
        ''' fault is raised there, not here.
        ''' </summary>
        Public Function Beginfensavo_send_mail_alarm(ByVal strMailTo As String, ByVal strSubject As String, ByVal strMessage As String, ByVal strUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_send_mail_alarm", New Object() {strMailTo, strSubject, strMessage, strUser}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_send_mail_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/fensavo_send_consumption_mail_alarm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_send_consumption_mail_alarm(ByVal strMailTo As String) As <System.Xml.Serialization.XmlElementAttribute("fensavo_send_consumption_mail_alarmResult")> Boolean
            Dim results() As Object = Me.Invoke("fensavo_send_consumption_mail_alarm", New Object() {strMailTo})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_send_consumption_mail_alarm(ByVal strMailTo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_send_consumption_mail_alarm", New Object() {strMailTo}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_send_consumption_mail_alarm(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/send_support_mail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function send_support_mail(ByVal strMailTo As String, ByRef objContext As Object, ByVal strMessage As String) As <System.Xml.Serialization.XmlElementAttribute("send_support_mailResult")> Boolean
            ' objContext is ByRef. The reply array holds the return value at index zero and the
            ' updated context at index one, which is copied back to the caller.
            Dim results() As Object = Me.Invoke("send_support_mail", New Object() {strMailTo, objContext, strMessage})
            objContext = CType(results(1),Object)
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginsend_support_mail(ByVal strMailTo As String, ByRef objContext As Object, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here objContext is only sent; the updated value comes back through
            ' Endsend_support_mail.
            Return Me.BeginInvoke("send_support_mail", New Object() {strMailTo, objContext, strMessage}, callback, asyncState)
        End Function
        
        Public Function Endsend_support_mail(ByVal asyncResult As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef objContext As Object) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the blocking call, with the result at index zero and the
            ' context at index one.
            objContext = CType(results(1),Object)
            Return CType(results(0),Boolean)
        End Function
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null or empty URLs count as non-local.
            If String.IsNullOrEmpty(url) Then
                Return false
            End If
            ' A non-empty string that is not an absolute URI makes the Uri constructor throw.
            Dim wsUri As New System.Uri(url)
            Return (wsUri.Port >= 1024) AndAlso String.Equals(wsUri.Host, "localhost", System.StringComparison.OrdinalIgnoreCase)
        End Function
    End Class
    
    ''' <summary>
    ''' Each service operation has a handler delegate that takes the sender and that operation's
    ''' completed-event argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub fensavo_send_mail_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_mail_alarmCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub fensavo_send_consumption_mail_alarmCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_send_consumption_mail_alarmCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3062.0")>  _
    Public Delegate Sub send_support_mailCompletedEventHandler(ByVal sender As Object, ByVal e As send_support_mailCompletedEventArgs)
End Namespace
