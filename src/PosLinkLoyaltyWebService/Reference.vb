' A SOAP client class for a loyalty web service, built on SoapHttpClientProtocol. The constructor
' takes the endpoint from application settings. The Url and UseDefaultCredentials properties are
' replaced with versions that share one private flag, so the class can drop default credentials
' again if it turned them on itself and the endpoint later moves from a local file-system service
' to another location. The SendOrPostCallback fields and the Completed events belong to the
' asynchronous form of the service operations.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkLoyaltyServiceSoap", [Namespace]:="http://poslinkloyaltyservice.example/")>  _
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' These SendOrPostCallback fields, named after the service operations, hold delegates that
        ''' hand an asynchronous call's completion back through a synchronization context. Nothing
        ''' here assigns them, so they start as Nothing.
        ''' </summary>
        Private UseStampOperationCompleted As System.Threading.SendOrPostCallback

        Private AddStampsToCardRangeOperationCompleted As System.Threading.SendOrPostCallback

        Private AddStampsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkAddWorldPointsDetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private HandleBAALoyaltyOperationCompleted As System.Threading.SendOrPostCallback

        Private EmployeeSearchOperationCompleted As System.Threading.SendOrPostCallback

        Private AddEmployeeTransactionOperationCompleted As System.Threading.SendOrPostCallback

        Private GetEmployeeDetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private ImportFileOperationCompleted As System.Threading.SendOrPostCallback

        Private DeDupeCustomersOperationCompleted As System.Threading.SendOrPostCallback

        Private GivexProcOperationCompleted As System.Threading.SendOrPostCallback

        Private SendTxtMsgOperationCompleted As System.Threading.SendOrPostCallback

        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback

        Private GetGivexPromoCodesOperationCompleted As System.Threading.SendOrPostCallback

        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback

        Private TopUpCashOperationCompleted As System.Threading.SendOrPostCallback

        Private GetAddressFromPostCodeOperationCompleted As System.Threading.SendOrPostCallback

        Private TopUpCashByCardOperationCompleted As System.Threading.SendOrPostCallback

        Private TopUpPointsByCardOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCodesOperationCompleted As System.Threading.SendOrPostCallback

        Private CheckCompanyCodeOperationCompleted As System.Threading.SendOrPostCallback

        Private CustomerSearchOperationCompleted As System.Threading.SendOrPostCallback

        Private GetAllSchemeRecordsOperationCompleted As System.Threading.SendOrPostCallback

        Private GetSearchFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private GetAllSchemeCardRangesOperationCompleted As System.Threading.SendOrPostCallback

        Private ClearCacheOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGetCardDetailsSimpleOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGetCardDetailsByEmailOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGetCardDetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkUsePointsRewardOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkUsePointsOperationCompleted As System.Threading.SendOrPostCallback

        Private SetLastUpdateDateOperationCompleted As System.Threading.SendOrPostCallback

        Private PollLoyaltySchemesOperationCompleted As System.Threading.SendOrPostCallback

        Private PollBonusOffersOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGainPointsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGainPointsV2OperationCompleted As System.Threading.SendOrPostCallback

        Private ReverseRenewLoyaltyCardOperationCompleted As System.Threading.SendOrPostCallback

        Private RenewLoyaltyCardOperationCompleted As System.Threading.SendOrPostCallback

        Private AddNewCardOperationCompleted As System.Threading.SendOrPostCallback

        Private GetMandatoryFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkAddTransactionDetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkAddTransactionDetailsV2OperationCompleted As System.Threading.SendOrPostCallback

        Private GetCustomerTransactionItemsOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCustomerTransactionsOperationCompleted As System.Threading.SendOrPostCallback

        Private GetAdjustmentCodeOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCylanixAdjustmentCodeOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCustomerTransactionsDetailOperationCompleted As System.Threading.SendOrPostCallback

        Private PelviVioAddTransactionDetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkGetCustomerCardsOperationCompleted As System.Threading.SendOrPostCallback

        Private PosLinkUpdateCustomerDetailsOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once something has decided the credential setting on purpose. It stays False only
        ''' when the constructor turned default credentials on by itself for a local URL, and that
        ''' is the only case in which the Url setter will undo them.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        '''<remarks/>
        Public Sub New()
            MyBase.New()
            ' This assignment goes through the shadowed Url setter. The flag is still False at
            ' this point, so the setter's check runs against whatever the base Url held before.
            Me.Url = My.MySettings.Default.PosLink_PosLinkLoyaltyWebService_PosLinkLoyaltyService
            ' A local file-system endpoint gets default credentials automatically, marked as not
            ' explicit so a later change of URL can revert them. Any other endpoint is marked
            ' explicit at once, so the Url setter never changes its credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Setting Me.UseDefaultCredentials above goes through the shadowed setter, which
                ' flips the flag to True, so this reset must come after it. If the two lines were
                ' swapped, the flag would stay True and the automatic credentials would never be
                ' reverted.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows hides the base property only for calls made through a reference of this class's
        ''' type. A Url set through a SoapHttpClientProtocol-typed reference skips the credential
        ''' check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Trace: the class is built with a local URL, so credentials are True and the flag
                ' is False. The caller then sets a non-local URL. All three tests pass and default
                ' credentials are turned off. If the caller had assigned UseDefaultCredentials in
                ' between, or the new URL is also local, credentials are left as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This goes through MyBase rather than the shadowed property, so the flag
                    ' stays False and the change still counts as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Any assignment through this property counts as an explicit choice, even one that repeats
        ''' the current value. After that, the Url setter no longer changes credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Setting this after the base assignment means the Url setter treats every later
                ' credential value as the caller's own, including False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        '''<remarks/>
        Public Event UseStampCompleted As UseStampCompletedEventHandler

        '''<remarks/>
        Public Event AddStampsToCardRangeCompleted As AddStampsToCardRangeCompletedEventHandler

        '''<remarks/>
        Public Event AddStampsCompleted As AddStampsCompletedEventHandler

        '''<remarks/>
        Public Event PosLinkAddWorldPointsDetailsCompleted As PosLinkAddWorldPointsDetailsCompletedEventHandler

        '''<remarks/>
        Public Event HandleBAALoyaltyCompleted As HandleBAALoyaltyCompletedEventHandler

        '''<remarks/>
        Public Event EmployeeSearchCompleted As EmployeeSearchCompletedEventHandler

        '''<remarks/>
        Public Event AddEmployeeTransactionCompleted As AddEmployeeTransactionCompletedEventHandler

        '''<remarks/>
        Public Event GetEmployeeDetailsCompleted As GetEmployeeDetailsCompletedEventHandler

        '''<remarks/>
        Public Event ImportFileCompleted As ImportFileCompletedEventHandler

        '''<remarks/>
        Public Event DeDupeCustomersCompleted As DeDupeCustomersCompletedEventHandler

        '''<remarks/>
        Public Event GivexProcCompleted As GivexProcCompletedEventHandler

        '''<remarks/>
        Public Event SendTxtMsgCompleted As SendTxtMsgCompletedEventHandler

        '''<remarks/>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler

    End Class

End Namespace
