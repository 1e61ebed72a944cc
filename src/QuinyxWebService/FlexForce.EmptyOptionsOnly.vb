Option Strict Off
Option Explicit On


Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
    End Class
    
End Namespace
