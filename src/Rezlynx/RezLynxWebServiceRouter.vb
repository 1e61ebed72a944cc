Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RezLynx Web Service RouterSoap", [Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GeneralResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileShort))>  _
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field named after a web method plus OperationCompleted holds the completion
        ''' callback for that method. It pairs by name with an event of the same name plus
        ''' Completed, declared further down. Add or remove the two together so every callback has
        ''' an event to raise. Field order carries no meaning, so a new pair can go anywhere in the
        ''' class.
        ''' </summary>
        Private LogInOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every callback field is Nothing on a new instance. A SendOrPostCallback takes one Object
        ''' argument, so state that travels through it arrives untyped and has to be cast back.
        ''' Option Strict Off at the top of the file allows late binding and implicit narrowing, so
        ''' a wrong cast or member name here compiles and fails only at run time.
        ''' </summary>
        Private LogOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate field that is still Nothing throws NullReferenceException if it is invoked.
        ''' Any code that calls one of these callbacks must assign it first or test it against
        ''' Nothing.
        ''' </summary>
        Private diag_SleepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field pairs with the event diag_TimeToLiveCompleted and its handler type of the
        ''' same stem. A rename has to change the field, the event and the handler type together, or
        ''' the names drift apart.
        ''' </summary>
        Private diag_TimeToLiveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A plain search for RoomFolio matches this field, the GetRoomFolioInfoV2 and V2All
        ''' fields, and pmsbkg_RoomFolioItemsAndBalance further down. Search on the full name before
        ''' editing any one of them.
        ''' </summary>
        Private pmsbkg_RoomFolioInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the V2All one below belong to separate methods with separate events.
        ''' Neither is an alias of the other or of RoomFolioInfo above.
        ''' </summary>
        Private pmsbkg_GetRoomFolioInfoV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRoomFolioInfoV2 is a leading part of GetRoomFolioInfoV2All, so a prefix search for
        ''' the V2 name also lands here. Match whole identifiers when changing either one.
        ''' </summary>
        Private pmsbkg_GetRoomFolioInfoV2AllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProfile also begins pmsprf_GetProfileEvents, the GetProfileSummary variants and
        ''' pmsprf_GetProfileBillingAddresses. Only the pmsint prefix and the exact ending keep this
        ''' field apart from them.
        ''' </summary>
        Private pmsint_GetProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the next share the SendProfilePassword suffix but differ in prefix. They
        ''' are two members with two events, so treat the prefix as part of the name when searching
        ''' for callers.
        ''' </summary>
        Private pmsprf_SendProfilePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A handler attached to one SendProfilePassword event runs only when that event is raised.
        ''' Listening to both takes two separate AddHandler calls or two Handles entries.
        ''' </summary>
        Private pmsint_SendProfilePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cancel names also appear under cnb (CancelEvent, CancelFunctionBooking, CancelDelegate)
        ''' and under sync (GetReservationCancellations and its V2). Each has its own callback, so
        ''' wiring this one covers none of the others.
        ''' </summary>
        Private pmsres_CancelReservationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Among the fields here, CreateReservation appears only in its V2 form, so this V2 has no
        ''' unversioned sibling in this class to keep in step.
        ''' </summary>
        Private pmsres_CreateReservationV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Allocation also occurs in pmsres_ReservationRoomAllocation and
        ''' pmsres_ReservationRoomUnAllocate just below. This pmsfoh field is a third, separate
        ''' member with its own event.
        ''' </summary>
        Private pmsfoh_GetAllocationRoomListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_ReservationRoomAddDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_GetProfileSummaryWithStaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReservationRoomAllocation and ReservationRoomUnAllocate differ only by the Un inside the
        ''' second name. They are two fields raising two events, not one member with a flag.
        ''' </summary>
        Private pmsres_ReservationRoomAllocationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_ReservationRoomUnAllocateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsbkg_PreCheckIn further down also ends in CheckIn and shares the pmsbkg prefix, so a
        ''' suffix search for CheckInOperationCompleted finds both. Only Pre tells them apart.
        ''' </summary>
        Private pmsbkg_CheckInOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This V2 carries the pmsres prefix, while the unversioned CreateNewProfile below carries
        ''' pmsprf. The version suffix does not pair the two under one prefix.
        ''' </summary>
        Private pmsres_CreateNewProfileV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_CreateNewProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AvailAndRate, AvailAndRateV2 and AvailAndRateComposite are three fields with three
        ''' events. All three begin with AvailAndRate, so a search on that stem alone cannot single
        ''' one out.
        ''' </summary>
        Private pmsavl_AvailAndRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsavl_AvailAndRateV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsavl_AvailAndRateCompositeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' cim_GetAccounts further down also ends in GetAccounts but has a different prefix, its
        ''' own callback and its own event.
        ''' </summary>
        Private pmsint_GetCompanyAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LedgerFreePosting and RoomFreePosting share the pmschg prefix and the FreePosting ending
        ''' and differ only in their first word. Check which one a caller means before changing
        ''' either.
        ''' </summary>
        Private pmschg_LedgerFreePostingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name uses the plural Details and the pmsres prefix. pmsdoc_GetDocumentDetail
        ''' further down is singular and is a different member, one letter apart.
        ''' </summary>
        Private pmsres_GetDocumentDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmschg_RoomFreePostingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CheckOut and CheckIn callbacks are independent fields even though both carry pmsbkg.
        ''' Assigning or clearing one leaves the other as it was.
        ''' </summary>
        Private pmsbkg_CheckOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Period also appears in pmsint_GetPeriodList and sync_GetFinPeriods under other prefixes.
        ''' Each of the three is a distinct member.
        ''' </summary>
        Private pmsfoh_ClosePeriodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsfoh_GetMovementsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Events here is part of the member name and has nothing to do with the VB Event
        ''' declarations below. Its completion event is the ordinary
        ''' pmsprf_GetProfileEventsCompleted.
        ''' </summary>
        Private pmsprf_GetProfileEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_UpdateProfileAttributeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The V2 sits beside the unversioned UpdateProfileAttribute and does not replace it.
        ''' pmscom_UpdateCompanyAttribute just below is a third member under another prefix.
        ''' </summary>
        Private pmsprf_UpdateProfileAttributeV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscom_UpdateCompanyAttributeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_SpaProfileSyncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Availability also appears in pmsavl_CheckAvailability and
        ''' pmsavl_GetDetailedCheapestRateAvailability. This pmsfoh field pairs only with
        ''' pmsfoh_GetAvailabilityCompleted.
        ''' </summary>
        Private pmsfoh_GetAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsint_GetRooms is a leading part of pmsint_GetRoomsByStatusCode, and GetRoomStatus
        ''' shares most of its letters with both. Compare whole names when tracing which callback a
        ''' caller uses.
        ''' </summary>
        Private pmsint_GetRoomsByStatusCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetRoomStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetRoomsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetArrivalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetAverageLengthOfStayOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetAverageBookingPaceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetBookingsCreatedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetAverageOccupancyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetAverageRoomRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsint_GetDepartures and pmsfoh_GetDeparturesExtended differ in prefix as well as in
        ''' ending, so a search on pmsint_GetDepartures will not reach the Extended one.
        ''' </summary>
        Private pmsint_GetDeparturesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsfoh_GetDeparturesExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetResidentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Balance also occurs in pmsbkg_RoomFolioItemsAndBalance, in singular form and under
        ''' another prefix. The two fields raise different events.
        ''' </summary>
        Private pmsint_GetRoomBalancesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' cim_FinancialExportReport and its V2 further down also contain Financial and Report but
        ''' are separate members from this pmsint one.
        ''' </summary>
        Private pmsint_GetFinancialReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_SendEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsint_GetPeriodListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmscfg_HouseKeepingCodes is plural and has no verb. pmsbkg_SetHouseKeepingCode and its
        ''' lower-case v2 are separate members under another prefix.
        ''' </summary>
        Private pmscfg_HouseKeepingCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_AnalListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_PayTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SalesZPosting and PaymentZPosting each have a V2 further down with its own callback and
        ''' event. The V2 fields sit beside these and do not replace them.
        ''' </summary>
        Private pmsped_SalesZPostingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsped_PaymentZPostingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsdev_HeartBeatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_RoomFolioItemsAndBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_UpdateAlarmCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_SetHouseKeepingCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the lower-case v2 suffix separates this from the field above. VB identifiers ignore
        ''' case, so a new member spelled with V2 would clash with this one instead of sitting
        ''' beside it.
        ''' </summary>
        Private pmsbkg_SetHouseKeepingCodev2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsped_SalesZPostingV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsped_PaymentZPostingV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PostZRead shares the pmsped prefix with the Z posting fields but has no V2 partner here.
        ''' The Z posting V2 notes above do not cover it.
        ''' </summary>
        Private pmsped_PostZReadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four cusrpt callbacks sit together. pmsrpt_GetOfflineReports further down also deals
        ''' in reports but carries another prefix and raises its own event.
        ''' </summary>
        Private cusrpt_GetSpecificReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cusrpt_GetLatestAvailableReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cusrpt_UploadReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cusrpt_GetReportHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsavl_CheckAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This pmsavl field, CheckAvailability just above and pmsfoh_GetAvailability all mention
        ''' availability. Each pairs only with its own Completed event.
        ''' </summary>
        Private pmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field has the same suffix as the next one but a different prefix. Both stay, each
        ''' with its own event.
        ''' </summary>
        Private pmscfg_GetProductUpSellListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprd_GetProductUpSellListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_GetAccessCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmschg_PostPaymentToRoom further down does not contain the text PostToRoom, so a search
        ''' for this name will not find it, even though both post to a room under pmschg.
        ''' </summary>
        Private pmschg_PostToRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsusr occurs only in this field and its event, so it has no same-prefix neighbour to
        ''' keep in step.
        ''' </summary>
        Private pmsusr_AreBiometricsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' crsenq_CreateWebEnquiry here and cnbenq_CreateWebEnquiry below share a suffix but are
        ''' separate members, each with its own callback and event.
        ''' </summary>
        Private crsenq_CreateWebEnquiryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the one non-callback value among these fields. It is per instance, so each proxy
        ''' object carries its own AuthenticationContext, and a new instance starts with Nothing
        ''' here. Nothing in this class shares it between instances.
        ''' </summary>
        Private authenticationContextValueField As AuthenticationContext
        
        Private cnbenq_CreateWebEnquiryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' In cnb_SaveEvent, GetEvent and CancelEvent, the word Event belongs to the member name.
        ''' Their completion events read cnb_SaveEventCompleted and so on, which is easy to misread
        ''' next to the Event keyword.
        ''' </summary>
        Private cnb_SaveEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_GetEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_CancelEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_GetAllCancellationReasonsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_SaveFunctionBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_GetFunctionBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_CancelFunctionBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate here is plain text inside a longer identifier, not the VB Delegate keyword, so
        ''' it needs no square brackets. The same holds for GetDelegate and CancelDelegate.
        ''' </summary>
        Private cnb_SaveDelegateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_GetDelegateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_CancelDelegateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for sync_GetReservation matches this field and both GetReservationCancellations
        ''' fields. Only the plural s marks GetReservations as its own member.
        ''' </summary>
        Private sync_GetReservationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The V2 below is a separate member from this one, and each raises its own event.
        ''' </summary>
        Private sync_GetReservationCancellationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetReservationCancellationsV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' sync_GetProfiles is a leading part of sync_GetProfilesFeedback further down, so prefix
        ''' searches for this name also return that field.
        ''' </summary>
        Private sync_GetProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetComProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' sync_GetFinTrans is a leading part of sync_GetFinTransByTimestampAndId further down. The
        ''' two are distinct members with distinct events.
        ''' </summary>
        Private sync_GetFinTransOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetLedgTransOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetProductCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' sync_GetMediaCodes here and pmscfg_GetMediaCodes further down share a suffix but are
        ''' separate members.
        ''' </summary>
        Private sync_GetMediaCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetRoomStructureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_CreateProfileAlternateAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Profile billing addresses are read under pmsprf, while reservation billing addresses are
        ''' read and set under pmsres. Only the reservation side has a Set callback among these
        ''' fields.
        ''' </summary>
        Private pmsprf_GetProfileBillingAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_GetResBillingAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_SetResBillingAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Several profile-summary read variants and three update variants coexist below. Removing
        ''' an older one also removes its callback and its event. Any handler attached to that event
        ''' by Handles or AddHandler then stops compiling.
        ''' </summary>
        Private pmsprf_GetProfileSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProfileSummary is a leading part of its V2, V3, WithAttributes and WithStays forms.
        ''' Searching on the bare stem returns all of them.
        ''' </summary>
        Private pmsprf_GetProfileSummaryV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_GetProfileSummaryWithAttributesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_GetProfileSummaryV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_UpdateProfileSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_UpdateProfileSummaryV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsprf_UpdateProfileSummaryV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscom_CreateCompanyProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmscom_GetCompanyProfile sits far below, next to the document fields, yet it belongs
        ''' with this Create and Update pair by prefix.
        ''' </summary>
        Private pmscom_UpdateCompanyProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_LoadSiteIdsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_RoomTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetEnquiriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetEnquiryOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetEnquiries, GetEnquiryOptions and GetEnquiryWebs share the sync prefix. The two
        ''' CreateWebEnquiry members above use crsenq and cnbenq and are unrelated callbacks.
        ''' </summary>
        Private sync_GetEnquiryWebsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_FinancialExportReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_FinancialExportReportV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Eight sync_GetCIM fields follow, and CIM is used as written. GetCIMDocuments,
        ''' GetCIMTransactions and GetCIMAccounts each share a stem with longer neighbours such as
        ''' GetCIMDocumentNumbers or GetCIMTransactionSplits.
        ''' </summary>
        Private sync_GetCIMAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMAccountAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMDocumentNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMTransactionTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMDocumentLinksPMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCIMTransactionSplitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetDenialsCRS and GetDenialsPMS differ only in their last three letters, so a typo in
        ''' those letters silently selects the other callback.
        ''' </summary>
        Private sync_GetDenialsCRSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetDenialsPMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsbkg_GetReservation is a leading part of the BookingLines, Transactions, Products and
        ''' ProductRules names below, and GetReservationProducts is in turn a leading part of
        ''' GetReservationProductRules.
        ''' </summary>
        Private pmsbkg_GetReservationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_GetReservationBookingLinesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_GetReservationTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_GetReservationProductsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_GetReservationProductRulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RemoveReservationProduct is likewise a leading part of RemoveReservationProductRule, so
        ''' match whole names when editing either one.
        ''' </summary>
        Private pmsbkg_RemoveReservationProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_RemoveReservationProductRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Token callbacks appear under three prefixes: pmsbkg here, cnb and pmsrga next. Each
        ''' raises its own event.
        ''' </summary>
        Private pmsbkg_AddPaymentTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cnb_AddEventPaymentTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsrga_AddGATokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_BookingSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' sync_GetAttributes and pmscfg_GetAttributeConfiguration further down both concern
        ''' attributes but are separate members.
        ''' </summary>
        Private sync_GetAttributesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetInterfaceMessage and RemoveInterfaceMessage form a pmssys pair with two callbacks.
        ''' Changing one leaves the other untouched.
        ''' </summary>
        Private pmssys_SetInterfaceMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmssys_RemoveInterfaceMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetAvlRoomTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmschg_PostPaymentToRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsbkg_PreCheckInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_RoomUpgradeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The cim_ names in this block do not overlap with the sync_GetCIM names above. For
        ''' example, cim_GetTransactions and sync_GetCIMTransactions are different members.
        ''' </summary>
        Private cim_GetAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_CreateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_UpdateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_GetTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_GetUnallocatedCreditsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_AddPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_RetrievePayableInvoicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cim_AllocateExistingPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_GetMediaCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscfg_GetAttributeConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsrpt_GetOfflineReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetFinPeriodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetOrgSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_CreateResDiaryBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_CreateZonalActivityBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_AddReservationUpsellOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Case differs between FeedBack here and Feedback in sync_GetProfilesFeedback. VB ignores
        ''' case, so only the prefixes and the other letters keep these names apart.
        ''' </summary>
        Private pmsprf_CreateProfileFeedBackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetDataExtractStatisticsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetProfilesFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetGroupRoomBlocksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsres_LinkProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CNB inside these sync names and the cnb prefix above compare equal under VB's case
        ''' rules. The full identifiers still differ, so no clash arises.
        ''' </summary>
        Private sync_GetCNBEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetCNBFunctionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sync_GetFinTransByTimestampAndIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field shares the GetDocumentSummaryList suffix with pmsdoc_GetDocumentSummaryList
        ''' further down; the two are distinct members.
        ''' </summary>
        Private sync_GetDocumentSummaryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmscom_GetCompanyProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' pmsdoc_GetDocumentSummaryList and pmsdoc_GetDocumentDetail share the pmsdoc prefix, but
        ''' each has its own callback.
        ''' </summary>
        Private pmsdoc_GetDocumentSummaryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pmsdoc_GetDocumentDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is False on every new instance. Being Private, it can be changed only by code
        ''' inside this class, including its other Partial parts.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Only code inside this class can raise these events, because VB events are raised only
        ''' from the declaring class. Outside code can attach handlers but cannot fire them.
        ''' </summary>
        Public Event LogInCompleted As LogInCompletedEventHandler
        
        ''' <summary>
        ''' A SendOrPostCallback posted to a SynchronizationContext runs wherever that context runs
        ''' posted work. Under Windows Forms or WPF that is the UI thread, and with no current
        ''' context it is a thread-pool thread. Handlers that touch controls therefore depend on
        ''' where the call was started.
        ''' </summary>
        Public Event LogOutCompleted As LogOutCompletedEventHandler
        
        ''' <summary>
        ''' VB backs each event with a hidden private field named after it plus Event, here
        ''' diag_SleepCompletedEvent. Declaring any member of that name in this class or its other
        ''' Partial parts is a compile error.
        ''' </summary>
        Public Event diag_SleepCompleted As diag_SleepCompletedEventHandler
        
        ''' <summary>
        ''' RaiseEvent on an event with no attached handler does nothing, so a completion nobody
        ''' listens to passes without error or trace.
        ''' </summary>
        Public Event diag_TimeToLiveCompleted As diag_TimeToLiveCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached to one event run in the order they were added. If one throws, the
        ''' later ones do not run, and the exception goes to the code that raised the event.
        ''' </summary>
        Public Event pmsbkg_RoomFolioInfoCompleted As pmsbkg_RoomFolioInfoCompletedEventHandler
        
        ''' <summary>
        ''' An attached handler holds a reference to its target object. A form or other subscriber
        ''' therefore stays reachable as long as this proxy does, unless RemoveHandler detaches it.
        ''' </summary>
        Public Event pmsbkg_GetRoomFolioInfoV2Completed As pmsbkg_GetRoomFolioInfoV2CompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler must name the same method on the same object that AddHandler used. A
        ''' different delegate leaves the original handler attached.
        ''' </summary>
        Public Event pmsbkg_GetRoomFolioInfoV2AllCompleted As pmsbkg_GetRoomFolioInfoV2AllCompletedEventHandler
        
        ''' <summary>
        ''' Handles clauses work only through a variable declared WithEvents of this class type.
        ''' Assigning a new proxy to that variable detaches handlers from the old instance and
        ''' attaches them to the new one.
        ''' </summary>
        Public Event pmsint_GetProfileCompleted As pmsint_GetProfileCompletedEventHandler
        
        Public Event pmsprf_SendProfilePasswordCompleted As pmsprf_SendProfilePasswordCompletedEventHandler
        
        Public Event pmsint_SendProfilePasswordCompleted As pmsint_SendProfilePasswordCompletedEventHandler
        
        ''' <summary>
        ''' AddHandler does not check for duplicates. Attaching the same handler twice makes it run
        ''' twice for each raise.
        ''' </summary>
        Public Event pmsres_CancelReservationCompleted As pmsres_CancelReservationCompletedEventHandler
        
        ''' <summary>
        ''' The handler type on this line fixes the handler's parameter list. VB's relaxed delegate
        ''' conversion also lets a handler leave out the parameters entirely.
        ''' </summary>
        Public Event pmsres_CreateReservationV2Completed As pmsres_CreateReservationV2CompletedEventHandler
        
        ''' <summary>
        ''' The class carries DebuggerStepThrough, so stepping into its members in the debugger
        ''' steps over them. A breakpoint in the attached handler is where a completion can be
        ''' watched.
        ''' </summary>
        Public Event pmsfoh_GetAllocationRoomListCompleted As pmsfoh_GetAllocationRoomListCompletedEventHandler
        
        Public Event pmsres_ReservationRoomAddDepositCompleted As pmsres_ReservationRoomAddDepositCompletedEventHandler
        
        ''' <summary>
        ''' This event belongs to the WithStays field, not to the GetProfileSummary block further
        ''' down. Handlers on that block never see its completions.
        ''' </summary>
        Public Event pmsprf_GetProfileSummaryWithStaysCompleted As pmsprf_GetProfileSummaryWithStaysCompletedEventHandler
        
        Public Event pmsres_ReservationRoomAllocationCompleted As pmsres_ReservationRoomAllocationCompletedEventHandler
        
        Public Event pmsres_ReservationRoomUnAllocateCompleted As pmsres_ReservationRoomUnAllocateCompletedEventHandler
        
        ''' <summary>
        ''' A handler for this event does not fire for pmsbkg_PreCheckIn, which has its own event
        ''' further down.
        ''' </summary>
        Public Event pmsbkg_CheckInCompleted As pmsbkg_CheckInCompletedEventHandler
        
        Public Event pmsres_CreateNewProfileV2Completed As pmsres_CreateNewProfileV2CompletedEventHandler
        
        Public Event pmsprf_CreateNewProfileCompleted As pmsprf_CreateNewProfileCompletedEventHandler
        
        Public Event pmsavl_AvailAndRateCompleted As pmsavl_AvailAndRateCompletedEventHandler
        
        Public Event pmsavl_AvailAndRateV2Completed As pmsavl_AvailAndRateV2CompletedEventHandler
        
        ''' <summary>
        ''' Each AvailAndRate event has its own handler type. One Sub can serve all three only if
        ''' its parameter list fits every one of those types.
        ''' </summary>
        Public Event pmsavl_AvailAndRateCompositeCompleted As pmsavl_AvailAndRateCompositeCompletedEventHandler
        
        Public Event pmsint_GetCompanyAccountsCompleted As pmsint_GetCompanyAccountsCompletedEventHandler
        
        Public Event pmschg_LedgerFreePostingCompleted As pmschg_LedgerFreePostingCompletedEventHandler
        
        Public Event pmsres_GetDocumentDetailsCompleted As pmsres_GetDocumentDetailsCompletedEventHandler
        
        Public Event pmschg_RoomFreePostingCompleted As pmschg_RoomFreePostingCompletedEventHandler
        
        Public Event pmsbkg_CheckOutCompleted As pmsbkg_CheckOutCompletedEventHandler
        
        Public Event pmsfoh_ClosePeriodCompleted As pmsfoh_ClosePeriodCompletedEventHandler
        
        Public Event pmsfoh_GetMovementsCompleted As pmsfoh_GetMovementsCompletedEventHandler
        
        ''' <summary>
        ''' The name runs Events then Completed, yet this is a single ordinary event like its
        ''' neighbours. Its hidden backing field is pmsprf_GetProfileEventsCompletedEvent.
        ''' </summary>
        Public Event pmsprf_GetProfileEventsCompleted As pmsprf_GetProfileEventsCompletedEventHandler
        
        Public Event pmsprf_UpdateProfileAttributeCompleted As pmsprf_UpdateProfileAttributeCompletedEventHandler
        
        Public Event pmsprf_UpdateProfileAttributeV2Completed As pmsprf_UpdateProfileAttributeV2CompletedEventHandler
        
        Public Event pmscom_UpdateCompanyAttributeCompleted As pmscom_UpdateCompanyAttributeCompletedEventHandler
        
        Public Event pmsprf_SpaProfileSyncCompleted As pmsprf_SpaProfileSyncCompletedEventHandler
        
        Public Event pmsfoh_GetAvailabilityCompleted As pmsfoh_GetAvailabilityCompletedEventHandler
        
        Public Event pmsint_GetRoomsByStatusCodeCompleted As pmsint_GetRoomsByStatusCodeCompletedEventHandler
        
        Public Event pmsint_GetRoomStatusCompleted As pmsint_GetRoomStatusCompletedEventHandler
        
        ''' <summary>
        ''' Because GetRooms begins GetRoomsByStatusCode, a handler wired by searching for
        ''' pmsint_GetRoomsCompleted should be checked against the exact event name.
        ''' </summary>
        Public Event pmsint_GetRoomsCompleted As pmsint_GetRoomsCompletedEventHandler
        
        Public Event pmsint_GetArrivalsCompleted As pmsint_GetArrivalsCompletedEventHandler
        
        Public Event pmsint_GetAverageLengthOfStayCompleted As pmsint_GetAverageLengthOfStayCompletedEventHandler
        
        Public Event pmsint_GetAverageBookingPaceCompleted As pmsint_GetAverageBookingPaceCompletedEventHandler
        
        Public Event pmsint_GetBookingsCreatedCompleted As pmsint_GetBookingsCreatedCompletedEventHandler
        
        Public Event pmsint_GetAverageOccupancyCompleted As pmsint_GetAverageOccupancyCompletedEventHandler
        
        Public Event pmsint_GetAverageRoomRateCompleted As pmsint_GetAverageRoomRateCompletedEventHandler
        
        Public Event pmsint_GetDeparturesCompleted As pmsint_GetDeparturesCompletedEventHandler
        
        ''' <summary>
        ''' pmsfoh_GetDeparturesExtendedCompleted and pmsint_GetDeparturesCompleted fire
        ''' independently. Code listening for departures must attach to whichever one its call
        ''' completes on.
        ''' </summary>
        Public Event pmsfoh_GetDeparturesExtendedCompleted As pmsfoh_GetDeparturesExtendedCompletedEventHandler
        
        Public Event pmsint_GetResidentsCompleted As pmsint_GetResidentsCompletedEventHandler
        
        Public Event pmsint_GetRoomBalancesCompleted As pmsint_GetRoomBalancesCompletedEventHandler
        
        Public Event pmsint_GetFinancialReportCompleted As pmsint_GetFinancialReportCompletedEventHandler
        
        Public Event pmsint_SendEmailCompleted As pmsint_SendEmailCompletedEventHandler
        
        Public Event pmsint_GetPeriodListCompleted As pmsint_GetPeriodListCompletedEventHandler
        
        Public Event pmscfg_HouseKeepingCodesCompleted As pmscfg_HouseKeepingCodesCompletedEventHandler
        
        Public Event pmscfg_AnalListCompleted As pmscfg_AnalListCompletedEventHandler
        
        Public Event pmscfg_PayTypeListCompleted As pmscfg_PayTypeListCompletedEventHandler
        
        Public Event pmsped_SalesZPostingCompleted As pmsped_SalesZPostingCompletedEventHandler
        
        Public Event pmsped_PaymentZPostingCompleted As pmsped_PaymentZPostingCompletedEventHandler
        
        Public Event pmsdev_HeartBeatCompleted As pmsdev_HeartBeatCompletedEventHandler
        
        ''' <summary>
        ''' The RoomFolioItemsAndBalance event is separate from the three RoomFolioInfo events
        ''' above. A handler for one folio call is not reached by another.
        ''' </summary>
        Public Event pmsbkg_RoomFolioItemsAndBalanceCompleted As pmsbkg_RoomFolioItemsAndBalanceCompletedEventHandler
        
        Public Event pmsbkg_UpdateAlarmCallCompleted As pmsbkg_UpdateAlarmCallCompletedEventHandler
        
        Public Event pmsbkg_SetHouseKeepingCodeCompleted As pmsbkg_SetHouseKeepingCodeCompletedEventHandler
        
        ''' <summary>
        ''' This is the event for the lower-case v2 member, and its handler type keeps the same
        ''' lower-case spelling. Case alone cannot tell two VB names apart.
        ''' </summary>
        Public Event pmsbkg_SetHouseKeepingCodev2Completed As pmsbkg_SetHouseKeepingCodev2CompletedEventHandler
        
        Public Event pmsped_SalesZPostingV2Completed As pmsped_SalesZPostingV2CompletedEventHandler
        
        Public Event pmsped_PaymentZPostingV2Completed As pmsped_PaymentZPostingV2CompletedEventHandler
        
        ''' <summary>
        ''' PostZReadCompleted has no V2 partner, unlike the two Z posting events just above it.
        ''' </summary>
        Public Event pmsped_PostZReadCompleted As pmsped_PostZReadCompletedEventHandler
        
        Public Event cusrpt_GetSpecificReportCompleted As cusrpt_GetSpecificReportCompletedEventHandler
        
        Public Event cusrpt_GetLatestAvailableReportsCompleted As cusrpt_GetLatestAvailableReportsCompletedEventHandler
        
        Public Event cusrpt_UploadReportCompleted As cusrpt_UploadReportCompletedEventHandler
        
        ''' <summary>
        ''' The four cusrpt events are raised independently. A handler for
        ''' GetSpecificReportCompleted sees nothing from UploadReport or GetReportHistory.
        ''' </summary>
        Public Event cusrpt_GetReportHistoryCompleted As cusrpt_GetReportHistoryCompletedEventHandler
        
        Public Event pmsavl_CheckAvailabilityCompleted As pmsavl_CheckAvailabilityCompletedEventHandler
        
        Public Event pmsavl_GetDetailedCheapestRateAvailabilityCompleted As pmsavl_GetDetailedCheapestRateAvailabilityCompletedEventHandler
        
        Public Event pmscfg_GetProductUpSellListCompleted As pmscfg_GetProductUpSellListCompletedEventHandler
        
        ''' <summary>
        ''' In handler code the two GetProductUpSellList events can be told apart only by prefix, so
        ''' Handles clauses must spell pmscfg or pmsprd exactly.
        ''' </summary>
        Public Event pmsprd_GetProductUpSellListCompleted As pmsprd_GetProductUpSellListCompletedEventHandler
        
        Public Event pmscfg_GetAccessCodesCompleted As pmscfg_GetAccessCodesCompletedEventHandler
        
        Public Event pmschg_PostToRoomCompleted As pmschg_PostToRoomCompletedEventHandler
        
        Public Event pmsusr_AreBiometricsEnabledCompleted As pmsusr_AreBiometricsEnabledCompletedEventHandler
        
        Public Event crsenq_CreateWebEnquiryCompleted As crsenq_CreateWebEnquiryCompletedEventHandler
        
        Public Event cnbenq_CreateWebEnquiryCompleted As cnbenq_CreateWebEnquiryCompletedEventHandler
        
        ''' <summary>
        ''' The backing field for this event becomes cnb_SaveEventCompletedEvent, with Event
        ''' appearing twice. No other member here may take that name.
        ''' </summary>
        Public Event cnb_SaveEventCompleted As cnb_SaveEventCompletedEventHandler
        
        Public Event cnb_GetEventCompleted As cnb_GetEventCompletedEventHandler
        
        Public Event cnb_CancelEventCompleted As cnb_CancelEventCompletedEventHandler
        
        Public Event cnb_GetAllCancellationReasonsCompleted As cnb_GetAllCancellationReasonsCompletedEventHandler
        
        Public Event cnb_SaveFunctionBookingCompleted As cnb_SaveFunctionBookingCompletedEventHandler
        
        Public Event cnb_GetFunRoomLayoutsForFunRoomIDCompleted As cnb_GetFunRoomLayoutsForFunRoomIDCompletedEventHandler
        
        Public Event cnb_GetFunctionBookingCompleted As cnb_GetFunctionBookingCompletedEventHandler
        
        Public Event cnb_CancelFunctionBookingCompleted As cnb_CancelFunctionBookingCompletedEventHandler
        
        ''' <summary>
        ''' The handler type for this event ends DelegateCompletedEventHandler, with Delegate as
        ''' plain name text and not the keyword.
        ''' </summary>
        Public Event cnb_SaveDelegateCompleted As cnb_SaveDelegateCompletedEventHandler
        
        Public Event cnb_GetDelegateCompleted As cnb_GetDelegateCompletedEventHandler
        
        Public Event cnb_CancelDelegateCompleted As cnb_CancelDelegateCompletedEventHandler
        
        Public Event sync_GetReservationsCompleted As sync_GetReservationsCompletedEventHandler
        
        Public Event sync_GetReservationCancellationsCompleted As sync_GetReservationCancellationsCompletedEventHandler
        
        ''' <summary>
        ''' The V2 cancellations event uses its own handler type, so a handler written for the
        ''' unversioned event may not fit it without changes.
        ''' </summary>
        Public Event sync_GetReservationCancellationsV2Completed As sync_GetReservationCancellationsV2CompletedEventHandler
        
        Public Event sync_GetProfilesCompleted As sync_GetProfilesCompletedEventHandler
        
        Public Event sync_GetComProfilesCompleted As sync_GetComProfilesCompletedEventHandler
        
        Public Event sync_GetFinTransCompleted As sync_GetFinTransCompletedEventHandler
        
        Public Event sync_GetLedgTransCompleted As sync_GetLedgTransCompletedEventHandler
        
        Public Event sync_GetProductCodesCompleted As sync_GetProductCodesCompletedEventHandler
        
        ''' <summary>
        ''' sync_GetMediaCodesCompleted and pmscfg_GetMediaCodesCompleted are raised separately.
        ''' Attach to the one whose call is being awaited.
        ''' </summary>
        Public Event sync_GetMediaCodesCompleted As sync_GetMediaCodesCompletedEventHandler
        
        Public Event sync_GetRoomStructureCompleted As sync_GetRoomStructureCompletedEventHandler
        
        Public Event pmsprf_CreateProfileAlternateAddressCompleted As pmsprf_CreateProfileAlternateAddressCompletedEventHandler
        
        Public Event pmsprf_GetProfileBillingAddressesCompleted As pmsprf_GetProfileBillingAddressesCompletedEventHandler
        
        Public Event pmsres_GetResBillingAddressesCompleted As pmsres_GetResBillingAddressesCompletedEventHandler
        
        Public Event pmsres_SetResBillingAddressCompleted As pmsres_SetResBillingAddressCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached here does not receive completions of the V2, V3 or WithAttributes
        ''' summary reads, each of which has its own event.
        ''' </summary>
        Public Event pmsprf_GetProfileSummaryCompleted As pmsprf_GetProfileSummaryCompletedEventHandler
        
        Public Event pmsprf_GetProfileSummaryV2Completed As pmsprf_GetProfileSummaryV2CompletedEventHandler
        
        Public Event pmsprf_GetProfileSummaryWithAttributesCompleted As pmsprf_GetProfileSummaryWithAttributesCompletedEventHandler
        
        Public Event pmsprf_GetProfileSummaryV3Completed As pmsprf_GetProfileSummaryV3CompletedEventHandler
        
        Public Event pmsprf_UpdateProfileSummaryCompleted As pmsprf_UpdateProfileSummaryCompletedEventHandler
        
        Public Event pmsprf_UpdateProfileSummaryV2Completed As pmsprf_UpdateProfileSummaryV2CompletedEventHandler
        
        ''' <summary>
        ''' The three UpdateProfileSummary events are independent, and a caller using V3 must listen
        ''' on this V3 event rather than the unversioned one.
        ''' </summary>
        Public Event pmsprf_UpdateProfileSummaryV3Completed As pmsprf_UpdateProfileSummaryV3CompletedEventHandler
        
        Public Event pmscom_CreateCompanyProfileCompleted As pmscom_CreateCompanyProfileCompletedEventHandler
        
        Public Event pmscom_UpdateCompanyProfileCompleted As pmscom_UpdateCompanyProfileCompletedEventHandler
        
        Public Event pmscfg_LoadSiteIdsCompleted As pmscfg_LoadSiteIdsCompletedEventHandler
        
        Public Event pmscfg_RoomTypeListCompleted As pmscfg_RoomTypeListCompletedEventHandler
        
        Public Event sync_GetEnquiriesCompleted As sync_GetEnquiriesCompletedEventHandler
        
        Public Event sync_GetEnquiryOptionsCompleted As sync_GetEnquiryOptionsCompletedEventHandler
        
        Public Event sync_GetEnquiryWebsCompleted As sync_GetEnquiryWebsCompletedEventHandler
        
        Public Event cim_FinancialExportReportCompleted As cim_FinancialExportReportCompletedEventHandler
        
        ''' <summary>
        ''' The V2 financial export event stands beside the unversioned one, and each has its own
        ''' handler type.
        ''' </summary>
        Public Event cim_FinancialExportReportV2Completed As cim_FinancialExportReportV2CompletedEventHandler
        
        Public Event sync_GetCIMAccountsCompleted As sync_GetCIMAccountsCompletedEventHandler
        
        Public Event sync_GetCIMAccountAddressesCompleted As sync_GetCIMAccountAddressesCompletedEventHandler
        
        Public Event sync_GetCIMDocumentsCompleted As sync_GetCIMDocumentsCompletedEventHandler
        
        Public Event sync_GetCIMTransactionsCompleted As sync_GetCIMTransactionsCompletedEventHandler
        
        Public Event sync_GetCIMDocumentNumbersCompleted As sync_GetCIMDocumentNumbersCompletedEventHandler
        
        Public Event sync_GetCIMTransactionTracksCompleted As sync_GetCIMTransactionTracksCompletedEventHandler
        
        Public Event sync_GetCIMDocumentLinksPMSCompleted As sync_GetCIMDocumentLinksPMSCompletedEventHandler
        
        ''' <summary>
        ''' The CIM sync events mirror the eight CIM callback fields, one to one by name.
        ''' </summary>
        Public Event sync_GetCIMTransactionSplitsCompleted As sync_GetCIMTransactionSplitsCompletedEventHandler
        
        Public Event sync_GetDenialsCRSCompleted As sync_GetDenialsCRSCompletedEventHandler
        
        Public Event sync_GetDenialsPMSCompleted As sync_GetDenialsPMSCompletedEventHandler
        
        ''' <summary>
        ''' pmsbkg_GetReservationCompleted is singular. sync_GetReservationsCompleted above is
        ''' plural and carries another prefix, so the two must not be confused in Handles clauses.
        ''' </summary>
        Public Event pmsbkg_GetReservationCompleted As pmsbkg_GetReservationCompletedEventHandler
        
        Public Event pmsbkg_GetReservationBookingLinesCompleted As pmsbkg_GetReservationBookingLinesCompletedEventHandler
        
        Public Event pmsbkg_GetReservationTransactionsCompleted As pmsbkg_GetReservationTransactionsCompletedEventHandler
        
        Public Event pmsbkg_GetReservationProductsCompleted As pmsbkg_GetReservationProductsCompletedEventHandler
        
        Public Event pmsbkg_GetReservationProductRulesCompleted As pmsbkg_GetReservationProductRulesCompletedEventHandler
        
        Public Event pmsbkg_RemoveReservationProductCompleted As pmsbkg_RemoveReservationProductCompletedEventHandler
        
        Public Event pmsbkg_RemoveReservationProductRuleCompleted As pmsbkg_RemoveReservationProductRuleCompletedEventHandler
        
        Public Event pmsbkg_AddPaymentTokenCompleted As pmsbkg_AddPaymentTokenCompletedEventHandler
        
        Public Event cnb_AddEventPaymentTokenCompleted As cnb_AddEventPaymentTokenCompletedEventHandler
        
        ''' <summary>
        ''' The three token events, under pmsbkg, cnb and pmsrga, have distinct handler types, so
        ''' one handler does not fit all three unless its signature suits each.
        ''' </summary>
        Public Event pmsrga_AddGATokenCompleted As pmsrga_AddGATokenCompletedEventHandler
        
        Public Event pmsbkg_BookingSearchCompleted As pmsbkg_BookingSearchCompletedEventHandler
        
        Public Event sync_GetAttributesCompleted As sync_GetAttributesCompletedEventHandler
        
        Public Event pmssys_SetInterfaceMessageCompleted As pmssys_SetInterfaceMessageCompletedEventHandler
        
        ''' <summary>
        ''' SetInterfaceMessageCompleted and RemoveInterfaceMessageCompleted fire independently, one
        ''' per completed call of each kind.
        ''' </summary>
        Public Event pmssys_RemoveInterfaceMessageCompleted As pmssys_RemoveInterfaceMessageCompletedEventHandler
        
        Public Event sync_GetAvlRoomTypesCompleted As sync_GetAvlRoomTypesCompletedEventHandler
        
        Public Event pmschg_PostPaymentToRoomCompleted As pmschg_PostPaymentToRoomCompletedEventHandler
        
        Public Event pmsbkg_PreCheckInCompleted As pmsbkg_PreCheckInCompletedEventHandler
        
        Public Event pmsres_RoomUpgradeCompleted As pmsres_RoomUpgradeCompletedEventHandler
        
        ''' <summary>
        ''' cim_GetAccountsCompleted differs from pmsint_GetCompanyAccountsCompleted in prefix and
        ''' in the Company word, and each fires only for its own call.
        ''' </summary>
        Public Event cim_GetAccountsCompleted As cim_GetAccountsCompletedEventHandler
        
        Public Event cim_CreateAccountCompleted As cim_CreateAccountCompletedEventHandler
        
        Public Event cim_UpdateAccountCompleted As cim_UpdateAccountCompletedEventHandler
        
        ''' <summary>
        ''' cim_GetTransactionsCompleted is not the same event as sync_GetCIMTransactionsCompleted,
        ''' even though both names carry transactions and CIM-related text.
        ''' </summary>
        Public Event cim_GetTransactionsCompleted As cim_GetTransactionsCompletedEventHandler
        
        Public Event cim_GetUnallocatedCreditsCompleted As cim_GetUnallocatedCreditsCompletedEventHandler
        
        Public Event cim_AddPaymentCompleted As cim_AddPaymentCompletedEventHandler
        
        Public Event cim_RetrievePayableInvoicesCompleted As cim_RetrievePayableInvoicesCompletedEventHandler
        
        Public Event cim_AllocateExistingPaymentCompleted As cim_AllocateExistingPaymentCompletedEventHandler
        
        Public Event pmscfg_GetMediaCodesCompleted As pmscfg_GetMediaCodesCompletedEventHandler
        
        Public Event pmscfg_GetAttributeConfigurationCompleted As pmscfg_GetAttributeConfigurationCompletedEventHandler
        
        Public Event pmsrpt_GetOfflineReportsCompleted As pmsrpt_GetOfflineReportsCompletedEventHandler
        
        Public Event sync_GetFinPeriodsCompleted As sync_GetFinPeriodsCompletedEventHandler
        
        Public Event sync_GetOrgSitesCompleted As sync_GetOrgSitesCompletedEventHandler
        
        Public Event pmsres_CreateResDiaryBookingCompleted As pmsres_CreateResDiaryBookingCompletedEventHandler
        
        Public Event pmsres_CreateZonalActivityBookingCompleted As pmsres_CreateZonalActivityBookingCompletedEventHandler
        
        Public Event pmsres_AddReservationUpsellCompleted As pmsres_AddReservationUpsellCompletedEventHandler
        
        ''' <summary>
        ''' FeedBack keeps its capital B here as in the field. VB treats FeedBack and Feedback as
        ''' the same spelling, but the prefixes still make this event distinct from
        ''' sync_GetProfilesFeedbackCompleted.
        ''' </summary>
        Public Event pmsprf_CreateProfileFeedBackCompleted As pmsprf_CreateProfileFeedBackCompletedEventHandler
        
        Public Event sync_GetDataExtractStatisticsCompleted As sync_GetDataExtractStatisticsCompletedEventHandler
        
        Public Event sync_GetProfilesFeedbackCompleted As sync_GetProfilesFeedbackCompletedEventHandler
        
        Public Event sync_GetGroupRoomBlocksCompleted As sync_GetGroupRoomBlocksCompletedEventHandler
        
        Public Event pmsres_LinkProfileCompleted As pmsres_LinkProfileCompletedEventHandler
        
        Public Event sync_GetCNBEventsCompleted As sync_GetCNBEventsCompletedEventHandler
        
        Public Event sync_GetCNBFunctionsCompleted As sync_GetCNBFunctionsCompletedEventHandler
        
        ''' <summary>
        ''' sync_GetFinTransByTimestampAndIdCompleted is distinct from sync_GetFinTransCompleted,
        ''' and a handler on one never sees the other.
        ''' </summary>
        Public Event sync_GetFinTransByTimestampAndIdCompleted As sync_GetFinTransByTimestampAndIdCompletedEventHandler
        
        Public Event sync_GetDocumentSummaryListCompleted As sync_GetDocumentSummaryListCompletedEventHandler
        
        Public Event pmscom_GetCompanyProfileCompleted As pmscom_GetCompanyProfileCompletedEventHandler
        
        ''' <summary>
        ''' pmsdoc_GetDocumentSummaryListCompleted and sync_GetDocumentSummaryListCompleted share a
        ''' suffix. Only the prefix decides which call's completion a handler receives.
        ''' </summary>
        Public Event pmsdoc_GetDocumentSummaryListCompleted As pmsdoc_GetDocumentSummaryListCompletedEventHandler
        
        ''' <summary>
        ''' pmsdoc_GetDocumentDetailCompleted uses the singular Detail.
        ''' pmsres_GetDocumentDetailsCompleted, with the plural Details, is a different event higher
        ''' up.
        ''' </summary>
        Public Event pmsdoc_GetDocumentDetailCompleted As pmsdoc_GetDocumentDetailCompletedEventHandler
        
    End Class
    
End Namespace
