' Gives the SOAP HTTP client proxy a parameterless constructor that fixes the endpoint its calls
' go to.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        '''<remarks/>
        Public Sub New()
            ' Runs the base SOAP client setup before the address is set.
            MyBase.New
            ' Each new instance starts at this fixed endpoint; callers can reassign Url
            ' afterwards.
            Me.Url = "http://www.adminhost.example/adminws/WebserviceAdmin.asmx"
        End Sub
    End Class
    
End Namespace
