' Declares a SOAP-over-HTTP client class for a loyalty web service, built on
' SoapHttpClientProtocol from System.Web.Services, which supplies the standard client members such
' as Url, Timeout, Invoke and BeginInvoke. It exposes 22 public completion events, one per named
' service operation, covering card lookups, points, top-ups, scheme polling and codes.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService

    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event is typed by its own delegate, so any handler must match that delegate's
        ''' signature. In Visual Basic, raising an event that has no attached handler does nothing,
        ''' so callers only need to subscribe to the events they use.
        ''' </summary>
        Public Event GetGivexPromoCodesCompleted As GetGivexPromoCodesCompletedEventHandler

        ''' <summary>
        ''' The ServiceTest and ClearCache events follow the same one-event-per-operation pattern as
        ''' the rest.
        ''' </summary>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler

        Public Event TopUpCashCompleted As TopUpCashCompletedEventHandler

        Public Event GetAddressFromPostCodeCompleted As GetAddressFromPostCodeCompletedEventHandler

        Public Event TopUpCashByCardCompleted As TopUpCashByCardCompletedEventHandler

        Public Event TopUpPointsByCardCompleted As TopUpPointsByCardCompletedEventHandler

        Public Event GetCodesCompleted As GetCodesCompletedEventHandler

        Public Event CheckCompanyCodeCompleted As CheckCompanyCodeCompletedEventHandler

        Public Event CustomerSearchCompleted As CustomerSearchCompletedEventHandler

        Public Event GetAllSchemeRecordsCompleted As GetAllSchemeRecordsCompletedEventHandler

        Public Event GetSearchFieldsCompleted As GetSearchFieldsCompletedEventHandler

        Public Event GetAllSchemeCardRangesCompleted As GetAllSchemeCardRangesCompletedEventHandler

        Public Event ClearCacheCompleted As ClearCacheCompletedEventHandler

        Public Event PosLinkGetCardDetailsSimpleCompleted As PosLinkGetCardDetailsSimpleCompletedEventHandler

        Public Event PosLinkGetCardDetailsByEmailCompleted As PosLinkGetCardDetailsByEmailCompletedEventHandler

        Public Event PosLinkGetCardDetailsCompleted As PosLinkGetCardDetailsCompletedEventHandler

        Public Event PosLinkUsePointsRewardCompleted As PosLinkUsePointsRewardCompletedEventHandler

        Public Event PosLinkUsePointsCompleted As PosLinkUsePointsCompletedEventHandler

        Public Event SetLastUpdateDateCompleted As SetLastUpdateDateCompletedEventHandler

        Public Event PollLoyaltySchemesCompleted As PollLoyaltySchemesCompletedEventHandler

        Public Event PollBonusOffersCompleted As PollBonusOffersCompletedEventHandler

        Public Event PosLinkGainPointsCompleted As PosLinkGainPointsCompletedEventHandler

    End Class
End Namespace
