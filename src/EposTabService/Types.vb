Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposTabService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EposTabServiceSoap", [Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class EposTabService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' While False, UseDefaultCredentials counts as set automatically for a local endpoint. In
        ''' that state the Url setter may turn default credentials off again when the address moves
        ''' away from localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowing Url property below, so the configured address also
            ' passes the local/remote credential check in that setter.
            Me.Url = My.MySettings.Default.SoapApis_EposTabService_EposTabService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowing UseDefaultCredentials setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True.
                Me.UseDefaultCredentials = true
                ' Must run after the line above, because that setter has just marked the flag
                ' True. Resetting it records that this True was chosen automatically, so a later
                ' move to a remote Url may switch it off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the current credential setting is treated as final, so
                ' later Url changes never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides. The credential check runs only when the client is
        ''' referenced as EposTabService; code holding it as SoapHttpClientProtocol sets the base
        ''' Url directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False and this automatic
                    ' change is not recorded as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check above, so IsLocalFileSystemWebService still saw the
                ' previous address in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every assignment through this property counts as explicit, the constructor's included,
        ''' which is why the constructor clears the flag right after using it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on the Url setter leaves credentials alone, whatever addresses follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/ServiceTest", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cServiceTestResult
            ' Invoke finds the SOAP metadata of the method named ServiceTest on this class and
            ' sends the array values in the declared parameter order. In Wrapped style they travel
            ' as child elements of a ServiceTest element in the service namespace. The call blocks
            ' until a response arrives, and a SOAP fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szToken, szLocation, iTerminalNo})
            ' Element 0 of the result array holds the deserialized return value. The cast gives
            ' Nothing if the response carried none, and throws if it holds another type.
            Return CType(results(0),cServiceTestResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/TabStored", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TabStored(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTabID As Long, ByVal iTransType As Integer, ByVal lTransOffset As Long, ByVal szTransGUID As String, ByVal dValue As Double, ByVal bFinalized As Boolean, ByVal lFinalMedia As Long, ByVal bUserPressedMedia As Boolean, ByVal lClerkID As Long, ByVal szClerkName As String, ByVal iTransSaleType As Integer) As cLinkTabResult
            ' All fourteen values, ordered exactly as the parameters. Adding, removing or
            ' reordering a parameter requires editing this array in step, or values land in the
            ' wrong elements.
            Dim results() As Object = Me.Invoke("TabStored", New Object() {szToken, szLocation, iTerminalNo, lTabID, iTransType, lTransOffset, szTransGUID, dValue, bFinalized, lFinalMedia, bUserPressedMedia, lClerkID, szClerkName, iTransSaleType})
            ' Returns the same result type as LinkTab.
            Return CType(results(0),cLinkTabResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/GetNewTabs", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNewTabs(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bAll As Boolean, ByVal szTabRef As String) As cGetNewTabsResult
            ' bAll and szTabRef are passed to the service unchanged; this client applies no
            ' filtering of its own.
            Dim results() As Object = Me.Invoke("GetNewTabs", New Object() {szToken, szLocation, iTerminalNo, bAll, szTabRef})
            Return CType(results(0),cGetNewTabsResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/CheckRequests", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckRequests(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPOSGuid As String) As cCheckRequestsResult
            ' iWaitSeconds is only sent to the service. This client's own Timeout still limits how
            ' long the blocking call may take, so it must be longer than any wait the service
            ' honours.
            Dim results() As Object = Me.Invoke("CheckRequests", New Object() {szToken, szLocation, iTerminalNo, iWaitSeconds, szLastPosError, szPOSGuid})
            Return CType(results(0),cCheckRequestsResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/PostRequestResponse", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostRequestResponse(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal objTransaction As cRequestTransactionResult, ByVal szRequestGUID As String) As cPostRequestResponseResult
            ' objTransaction is serialized by XmlSerializer as a nested element inside the wrapped
            ' request.
            Dim results() As Object = Me.Invoke("PostRequestResponse", New Object() {szToken, szLocation, iTerminalNo, objTransaction, szRequestGUID})
            Return CType(results(0),cPostRequestResponseResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/LinkTab", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LinkTab(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTabID As Long, ByVal iTransType As Integer, ByVal lTransOffset As Long, ByVal szTransGUID As String) As cLinkTabResult
            ' The same seven leading values as TabStored; the finalisation, media and clerk
            ' details are not sent.
            Dim results() As Object = Me.Invoke("LinkTab", New Object() {szToken, szLocation, iTerminalNo, lTabID, iTransType, lTransOffset, szTransGUID})
            Return CType(results(0),cLinkTabResult)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tabservice.example/EposTabService/UnLinkTab", RequestNamespace:="http://tabservice.example/EposTabService/", ResponseNamespace:="http://tabservice.example/EposTabService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnLinkTab(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTabID As Long) As cAddTabResult
            ' Sends only the tab identifier and the three common values.
            Dim results() As Object = Me.Invoke("UnLinkTab", New Object() {szToken, szLocation, iTerminalNo, lTabID})
            ' The result is cast to cAddTabResult, not cLinkTabResult; the declared return type
            ' and this cast must stay the same.
            Return CType(results(0),cAddTabResult)
        End Function
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, and a string that is the same object as String.Empty, return False before
            ' any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for text that is not an
            ' absolute URI, so callers see that exception rather than False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default (80 for http, 443 for https), so
            ' an address without a port is never local. The host is compared to "localhost"
            ' ignoring case, so LOCALHOST also matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Enum eRequestType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Enum eSourceType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Enum eTrackType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Enum enumAPIFunction
        
        '''<remarks/>
        None
    End Enum

End Namespace
