' Sets up a SOAP client whose default-credentials setting follows its endpoint URL. The
' constructor reads the URL from settings and turns on default credentials only for a local
' file-system service. The shadowed Url and UseDefaultCredentials properties share a flag that
' records whether the caller chose credentials explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assigns through the shadowed Url setter rather than MyBase, so the setter's
            ' credential check runs here too.
            Me.Url = My.MySettings.Default.PosLink_QuinyxWebService_FlexForce
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' A false flag means the URL chose the credentials, so a later move to a non-local
                ' Url may switch them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' For example, if the old URL is local, the caller never set credentials, and the
                ' new value is non-local, then default credentials are switched off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marks the credentials as the caller's choice, so later Url changes leave them as
                ' set.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
    End Class
    
End Namespace
