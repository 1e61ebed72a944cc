Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/stocknetapi/EposTabService.asmx")>  _
        Public ReadOnly Property SoapApis_EposTabService_EposTabService() As String
            Get
                Return CType(Me("SoapApis_EposTabService_EposTabService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/fileimportservice/fileimportservice.asmx")>  _
        Public ReadOnly Property PosLink_EposFileImportService_FileImportService() As String
            Get
                Return CType(Me("PosLink_EposFileImportService_FileImportService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://wsintegrationtesting.payrouter.net/cloudpayment4/cloudpayment.asmx")>  _
        Public ReadOnly Property PosLink_SagePayAPI_Payment() As String
            Get
                Return CType(Me("PosLink_SagePayAPI_Payment"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://apiqa.cylanix.com/CylanixHostAPI/CylanixHostAPI.svc")>  _
        Public ReadOnly Property PosLink_CylanixWebService2_CylanixHostAPI() As String
            Get
                Return CType(Me("PosLink_CylanixWebService2_CylanixHostAPI"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://trunk-services.elinapms.com/Service/EPOSService.svc")>  _
        Public ReadOnly Property PosLink_WellanexWebServices_EPOSService() As String
            Get
                Return CType(Me("PosLink_WellanexWebServices_EPOSService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/EposDataImport/eposdataimport.asmx")>  _
        Public ReadOnly Property PosLink_EPOSDataImportWebService_EPOSDataImport() As String
            Get
                Return CType(Me("PosLink_EPOSDataImportWebService_EPOSDataImport"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://vouchers-test.example/api/soap")>  _
        Public ReadOnly Property PosLink_fennezaVouchers_SOAPServiceService() As String
            Get
                Return CType(Me("PosLink_fennezaVouchers_SOAPServiceService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/loyaltywebservice/GiftCardWebService.asmx")>  _
        Public ReadOnly Property PosLink_GiftCardWebService_GiftCardWebService() As String
            Get
                Return CType(Me("PosLink_GiftCardWebService_GiftCardWebService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://local.livestore.uk.com:8080/Service2.asmx")>  _
        Public ReadOnly Property PosLink_LiveStoreAPI_Service2() As String
            Get
                Return CType(Me("PosLink_LiveStoreAPI_Service2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://hotel-pms.example/roommanager/pms_ws.asmx")>  _
        Public ReadOnly Property PosLink_telvolioRoomsPostingService_PMS_WS() As String
            Get
                Return CType(Me("PosLink_telvolioRoomsPostingService_PMS_WS"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://passbook-dev.example/purchase.asmx")>  _
        Public ReadOnly Property PosLink_PassBookWebService_purchase() As String
            Get
                Return CType(Me("PosLink_PassBookWebService_purchase"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://certification.paydiant.com/pos/posgateway")>  _
        Public ReadOnly Property PosLink_PaydiantWebService_PosGatewayService() As String
            Get
                Return CType(Me("PosLink_PaydiantWebService_PosGatewayService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkCashLessServi"& _ 
            "ce.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkCashLessService_PosLinkCashLessService() As String
            Get
                Return CType(Me("PosLink_PosLinkCashLessService_PosLinkCashLessService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkLoyaltyServic"& _ 
            "e.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkLoyaltyWebService_PosLinkLoyaltyService() As String
            Get
                Return CType(Me("PosLink_PosLinkLoyaltyWebService_PosLinkLoyaltyService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://eweve.test-loyalty-processing.com/StandardAPIWeve/StandardLoyaltyWS.asmx")>  _
        Public ReadOnly Property PosLink_SydeDexLoyaltyService_StandardLoyaltyWS() As String
            Get
                Return CType(Me("PosLink_SydeDexLoyaltyService_StandardLoyaltyWS"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://w1.mercurydev.net/ws/ws.asmx")>  _
        Public ReadOnly Property PosLink_MercuryPaymentsService_ws() As String
            Get
                Return CType(Me("PosLink_MercuryPaymentsService_ws"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.kxonline.co.uk/WebServices/KxEPOS.asmx")>  _
        Public ReadOnly Property EposApp_KXEpos_KxEPOS() As String
            Get
                Return CType(Me("EposApp_KXEpos_KxEPOS"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-one.example/stocknetapi/poslinkservice.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkConnectService_PosLinkService() As String
            Get
                Return CType(Me("PosLink_PosLinkConnectService_PosLinkService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/stocknetapi/webordersapi.asmx")>  _
        Public ReadOnly Property PosLink_WebOrdersAPI_WebOrdersAPI() As String
            Get
                Return CType(Me("PosLink_WebOrdersAPI_WebOrdersAPI"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkLedgerDeposi"& _ 
            "tService.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkLedgerDepositWebService_PosLinkLedgerDepositService() As String
            Get
                Return CType(Me("PosLink_PosLinkLedgerDepositWebService_PosLinkLedgerDepositService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkPlayLinkServic"& _ 
            "e.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkPlayLinkWebService_PosLinkPlayLinkService() As String
            Get
                Return CType(Me("PosLink_PosLinkPlayLinkWebService_PosLinkPlayLinkService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkRoomService.a"& _ 
            "smx")>  _
        Public ReadOnly Property PosLink_PosLinkRoomWebService_PosLinkRoomService() As String
            Get
                Return CType(Me("PosLink_PosLinkRoomWebService_PosLinkRoomService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkTableResService"& _ 
            ".asmx")>  _
        Public ReadOnly Property PosLink_PosLinkTableResWebService_PosLinkTableResService() As String
            Get
                Return CType(Me("PosLink_PosLinkTableResWebService_PosLinkTableResService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/LoyaltyWebService/PosLinkVoucherWebServi"& _ 
            "ce.asmx")>  _
        Public ReadOnly Property PosLink_PosLinkVoucherWebService_PosLinkVoucherWebService() As String
            Get
                Return CType(Me("PosLink_PosLinkVoucherWebService_PosLinkVoucherWebService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://rc.quinyx.com/FlexForceWebServices.php")>  _
        Public ReadOnly Property PosLink_QuinyxWebService_FlexForce() As String
            Get
                Return CType(Me("PosLink_QuinyxWebService_FlexForce"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://pmsws.eu.guestline.net/rlxsoaprouter/rlxsoap.asmx")>  _
        Public ReadOnly Property EposApp_Rezlynx_RezLynx_x0020_Web_x0020_Service_x0020_Portal() As String
            Get
                Return CType(Me("EposApp_Rezlynx_RezLynx_x0020_Web_x0020_Service_x0020_Portal"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://preprod-two.example/stocknetapi/EposTabService.asmx")>  _
        Public ReadOnly Property PosLink_EposTabService_EposTabService() As String
            Get
                Return CType(Me("PosLink_EposTabService_EposTabService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://203.0.113.10:63429/htng/HTNG_Interface.svc")>  _
        Public ReadOnly Property PosLink_LorriVanWebService_HTNG_Point_of_Sale() As String
            Get
                Return CType(Me("PosLink_LorriVanWebService_HTNG_Point_of_Sale"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.SoapApis.My.MySettings
            Get
                Return Global.SoapApis.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
