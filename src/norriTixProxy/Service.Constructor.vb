' Gives each new Service SOAP client proxy a fixed default HTTPS endpoint address for its calls.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace norriTixProxy
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
            ' Url stays writable, so callers can point a constructed instance at another endpoint.
            Me.Url = "https://api.donorservice.example:443/v2messaging/service"
        End Sub
        
    End Class
    
End Namespace
