' Client proxy that calls a SOAP web-orders service over HTTP, built on SoapHttpClientProtocol.
' For each operation it is named after, it keeps a callback field for asynchronous completion, and
' it declares completion events for some of them. The constructor reads the endpoint address from
' application settings. It turns on default credentials only when that address is a local
' file-system service. The shadowing Url and UseDefaultCredentials properties share one flag,
' which records whether credentials were chosen by the caller so that changing the endpoint can
' undo a default the constructor applied.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebOrdersAPISoap", [Namespace]:="http://orders-service.example/WebOrdersAPI/")>  _
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the SendOrPostCallback used to hand the result of an asynchronous
        ''' PopulateJournalForWebOrders call back to the caller. The fields that follow play the
        ''' same role for the operations they are named after.
        ''' </summary>
        Private PopulateJournalForWebOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateLoyaltyCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubscriptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateWebOrdersNotificationSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateRefundURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateWebOrdersStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSalesTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FixWebOrderDoubleJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompareWebOrderSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FixWebOrderSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAtStoreStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateReceiptPrintedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePluStockLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePluKeyboardAllocationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMultiPluStockLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAdjustmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMediasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPriceLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderDatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuByPriceLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuByPriceLevelV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetGiftCardDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyAccountDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CleanDeliveryLocationDuplicatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDeliveryLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderV1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLocationStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AAA_AddDummyOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckVoucherCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UseVoucherCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPollModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWebOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWebOrdersForCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False while the credential setting is still the constructor's automatic choice, and True
        ''' once a caller has assigned UseDefaultCredentials or the endpoint was remote from the
        ''' start. The Url setter clears default credentials only while this is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Me.Url goes through the shadowing Url property below, so its local-to-remote check
            ' runs even here, before the credential flag has been decided.
            Me.Url = My.MySettings.Default.PosLink_WebOrdersAPI_WebOrdersAPI
            ' A local file-system endpoint gets default credentials automatically. That choice is
            ' marked as not explicit, so moving later to a remote endpoint can drop it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above, because assigning Me.UseDefaultCredentials
                ' goes through the shadowing setter, which sets this flag to True. Without
                ' resetting it here, the automatic choice would look explicit and would never be
                ' cleared.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is set to True, so later Url changes leave the
                ' credential setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can also adjust credentials. Callers
        ''' using the base class type bypass this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the current URL is
                ' local, credentials were set automatically, and the new URL is not local. For
                ' example, a proxy built against a local file URL starts with default credentials
                ' on and the flag False; assigning a remote http address then turns them off. If
                ' the caller had set UseDefaultCredentials themselves, the flag is True and their
                ' choice stays.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is assigned only after the check, because the test needs the old
                ' value in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller is recorded as explicit and
        ''' protected from the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marking the value as explicit stops a later local-to-remote Url change from
                ' overriding it, even when the assigned value is the same as before.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event PopulateJournalForWebOrdersCompleted As PopulateJournalForWebOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        '''<remarks/>
        Public Event LogonCompleted As LogonCompletedEventHandler
        
        '''<remarks/>
        Public Event ActivateLoyaltyCardCompleted As ActivateLoyaltyCardCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSubscriptionCompleted As GetSubscriptionCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateWebOrdersNotificationSettingsCompleted As UpdateWebOrdersNotificationSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateRefundURLCompleted As UpdateRefundURLCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateWebOrdersStatusCompleted As UpdateWebOrdersStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSalesTotalsCompleted As GetSalesTotalsCompletedEventHandler
        
        '''<remarks/>
        Public Event FixWebOrderDoubleJournalCompleted As FixWebOrderDoubleJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event CompareWebOrderSalesCompleted As CompareWebOrderSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event FixWebOrderSalesCompleted As FixWebOrderSalesCompletedEventHandler
    End Class
    
End Namespace
