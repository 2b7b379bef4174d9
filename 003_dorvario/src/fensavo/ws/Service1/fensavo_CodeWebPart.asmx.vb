' Declares three per-instance fields and an empty, parameterless web method, dummy, on the partial
' fensavo_web service class.
Imports System
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.String
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Web.HttpServerUtility

Namespace fensavo.ws.Service1

Partial Class fensavo_web

Dim s_vars = New set_vars
Dim couple As String
Dim dbaccess = New fensavo_ws

<WebMethod()> _
Public Sub dummy
End Sub


End Class
End Namespace
