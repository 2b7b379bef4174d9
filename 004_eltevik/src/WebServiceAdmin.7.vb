Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
End Class
