' Client-side SOAP calls for the remote LogIn operation, sending a site, interface, operator and
' password and receiving a cResponse plus a session ID. The synchronous call passes all five
' values through Invoke and unpacks the returned array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/LogIn", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogIn(ByVal SiteID As String, ByVal InterfaceID As Integer, ByVal OperatorCode As String, ByVal Password As String, ByRef SessionID As String) As cResponse
            ' SessionID is sent with its current value because it is passed ByRef and travels both
            ' ways.
            Dim results() As Object = Me.Invoke("LogIn", New Object() {SiteID, InterfaceID, OperatorCode, Password, SessionID})
            ' Invoke puts the return value first and ByRef outputs after it, so index 1 holds the
            ' new session ID.
            SessionID = CType(results(1),String)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogInAsync(ByVal SiteID As String, ByVal InterfaceID As Integer, ByVal OperatorCode As String, ByVal Password As String, ByVal SessionID As String)
            ' Forwards to the six-argument overload, passing Nothing as its last argument.
            Me.LogInAsync(SiteID, InterfaceID, OperatorCode, Password, SessionID, Nothing)
        End Sub
        
    End Class
    
End Namespace
