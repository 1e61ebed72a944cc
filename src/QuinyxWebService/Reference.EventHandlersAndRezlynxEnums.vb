' Declares, in its first namespace, one event-handler delegate per asynchronous web-service
' operation, and in its second namespace the enumerations that XmlSerializer reads and writes for
' a second SOAP service, plus two more completion delegates. The delegates hold no state and call
' nothing; a handler with one of these signatures receives the object that raised the completion
' and the typed arguments for that operation. Every enum leaves its values implicit, so the first
' member is 0 and each next one is one higher. XmlSerializer puts the member name, not the number,
' on the wire, so renaming or removing a member breaks the exchange, while reordering only shifts
' the integers seen by code that casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    ''' <summary>
    ''' Every delegate here has the same two-parameter shape: the sending object and an arguments
    ''' type specific to one operation. Because the second parameter type differs per operation, a
    ''' handler is written for one operation's delegate, and reusing it elsewhere means changing
    ''' that parameter's type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetPayrollV2CompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetPayrollV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetRestaurantCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetRestaurantCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetRestaurantsAPIKeyCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetRestaurantsAPIKeyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetRestaurantsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetRestaurantsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetResultTransferToPayrollCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetResultTransferToPayrollCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetRolesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetRolesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSalaryCompensationsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSalaryCompensationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSalaryPeriodLockStatusCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSalaryPeriodLockStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetScheduleTasksCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetScheduleTasksCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSchedulesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSchedulesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSchedulesForAllUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSchedulesForAllUnitsCompletedEventArgs)
    
    ''' <summary>
    ''' The V2 and V3 schedule delegates are separate types with separate argument types. Code that
    ''' moves from one version of the call to the other must change its handler's second parameter
    ''' as well as the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSchedulesV2CompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSchedulesV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSchedulesV3CompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSchedulesV3CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSectionsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSectionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetShiftCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetShiftCategoriesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetSkillCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetSkillCategoriesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetTextItemsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetTextItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetTimePunchesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetTimePunchesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetTimeTrackerListCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetTimeTrackerListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetTimeTrackersBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetTimeTrackersBalanceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetUnitCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetUnitCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetUnitsAPIKeyCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetUnitsAPIKeyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetUnitsAPIKeyV2CompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetUnitsAPIKeyV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlGetUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlGetUnitsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlInitiateTransferToPayrollCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlInitiateTransferToPayrollCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlMoveEmployeesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlMoveEmployeesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlProcessLeavesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlProcessLeavesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlPunchCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlPunchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlReverseTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlReverseTransactionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlScheduleRequestApproveCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlScheduleRequestApproveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlScheduleRequestDenyCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlScheduleRequestDenyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlSendQmailCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlSendQmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateAbsenceCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateAbsenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateAgreementsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateAgreementsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateAgreementsV2CompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateAgreementsV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateDistrictsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateDistrictsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateEligibilityRulesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateEligibilityRulesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateEmployeeAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateEmployeeAttachmentsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateEmployeePortraitsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateEmployeePortraitsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateEmployeeSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateEmployeeSkillsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateEmployeesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateEmployeesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateManualSalariesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateManualSalariesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateSalaryCompensationsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateSalaryCompensationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateSectionsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateSectionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateShiftTypesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateShiftTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateShiftsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateShiftsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateSkillsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateStandardBankHolidaysCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateStandardBankHolidaysCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateTextItemsCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateTextItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateTimePunchesCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateTimePunchesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateTimeTrackersCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateTimeTrackersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlUpdateUnitCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlUpdateUnitCompletedEventArgs)
    
    ''' <summary>
    ''' The lower-case get is part of the type name as it stands. VB names are case-insensitive, so
    ''' this name must stay distinct, ignoring case, from every other type in the namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub wsdlgetStandardBankHolidaysCompletedEventHandler(ByVal sender As Object, ByVal e As wsdlgetStandardBankHolidaysCompletedEventArgs)
    
End Namespace

Namespace Rezlynx
    
    ''' <summary>
    ''' There is one member, so the only value is 0. Every instance, including an unset field, is
    ''' CustomDefault, and XmlSerializer rejects any other text for this type with an
    ''' InvalidOperationException when deserializing.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum AddressItemTypes
        CustomDefault
    End Enum
    
    ''' <summary>
    ''' Default is bracketed only because it is a VB keyword, and the brackets are not part of the
    ''' name, so the XML text is Default. With one member, an unset field and every valid value are
    ''' the same 0.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum AddressStatusTypes
        [Default]
    End Enum
    
    ''' <summary>
    ''' Success is 0, so an unset result reads as success. The single failure member is 1, and its
    ''' name joins several causes into one value, so a caller cannot tell those causes apart from
    ''' this value alone.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum AllocatePaymentResult
        Success
        InvalidMatchOrPartialMatchValueAndOrInsufficientFunds
    End Enum
    
    ''' <summary>
    ''' Values run 0 to 2 in declaration order. An unset field holds 0, so a request built without
    ''' assigning this serializes the first member's name.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum AuthorisationProviderType
        Worldpay
        SecureTrading
        PaymentExpress
    End Enum
    
    ''' <summary>
    ''' Active = 0, Locked = 1, Reversed = 2, Reinstated = 3. The numbers follow declaration order
    ''' only, and nothing in the type limits which status may follow which.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BillingInvoiceStatus
        Active
        Locked
        Reversed
        Reinstated
    End Enum
    
    ''' <summary>
    ''' PreArrival is 0 and NoShow is 4. A range test such as value &gt;= Cancelled picks Cancelled,
    ''' CheckedOut and NoShow (2 to 4), so inserting a member in the middle would silently change
    ''' what such ranges select.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BookingSearchBookingStatus
        PreArrival
        Resident
        Cancelled
        CheckedOut
        NoShow
    End Enum
    
    ''' <summary>
    ''' Function is bracketed only because it is a VB keyword, and on the wire it is the plain text
    ''' Function. Positions 0 to 3 match ReservationRoomBookingType, but the names differ (Bedroom
    ''' against BedRoom, Function against FunctionRoom, Nra against NRA). Converting between the two
    ''' with Enum.Parse therefore fails, while converting by number works.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BookingSearchBookingType
        Bedroom
        [Function]
        Nra
        Master
    End Enum
    
    ''' <summary>
    ''' All is 0, so an unset field holds All; None is 1 and CallsOnly is 2. None here is an
    ''' ordinary member name, not Nothing, and it serializes as the text None.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BookingSearchPostingAllowedMode
        All
        None
        CallsOnly
    End Enum
    
    ''' <summary>
    ''' All = 0 and CurrentDay = 1, so an unset field holds All.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BookingSearchShiftAllowances
        All
        CurrentDay
    End Enum
    
    ''' <summary>
    ''' Members 0 to 8 carry the same names in the same order as SystemType, so a numeric cast
    ''' between the two keeps the name for those values. CentralInvoicing (9) and SalesAndCatering
    ''' (10) have no SystemType name. A SystemType holding 9 or 10 after such a cast makes
    ''' XmlSerializer throw an InvalidOperationException when the value is written.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum BookingSearchSystemSource
        Unknown
        Rezlynx
        PublicPortal
        AgentPortal
        CorporatePortal
        Roomlynx
        CRS
        BWCRS
        WebService
        CentralInvoicing
        SalesAndCatering
    End Enum
    
    ''' <summary>
    ''' LinkedAddress = 0 and CustomAddress = 1, so an unset field reads as LinkedAddress.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum CIMAddressType
        LinkedAddress
        CustomAddress
    End Enum
    
    ''' <summary>
    ''' NotLinked is 0, so an unset field holds the unlinked member; Profile is 1 and Company is 2.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum CIMLinkedProfileType
        NotLinked
        Profile
        Company
    End Enum
    
    ''' <summary>
    ''' Success is 0 and both failure members are nonzero (EventNotFound 1,
    ''' CancellationReasonRequired 2). A test of result &lt;&gt; 0 therefore separates failure from
    ''' success, but that test holds only while Success stays first.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum CancellationResult
        Success
        EventNotFound
        CancellationReasonRequired
    End Enum
    
    ''' <summary>
    ''' None = 0, Parent = 1, Subsidiary = 2, so an unset field holds None.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum CompanyHierarchyType
        None
        Parent
        Subsidiary
    End Enum
    
    ''' <summary>
    ''' CompanyType starts at Agent = 0, one lower than the matching names in ProfileType, where
    ''' Private takes 0. For example, CompanyType.Corporate is 1, and casting 1 to ProfileType
    ''' yields Agents. Converting by name works only for Corporate, TourGroup and TourSeries,
    ''' because Agent and Agents differ.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum CompanyType
        Agent
        Corporate
        TourGroup
        TourSeries
    End Enum
    
    ''' <summary>
    ''' Success = 0, DelegateNotFound = 1, HasDeposits = 2, CancelFailed = 3. As with
    ''' CancellationResult, zero is the one success value, so a nonzero result means one of the
    ''' three failures.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum DelegateCancellationResult
        Success
        DelegateNotFound
        HasDeposits
        CancelFailed
    End Enum
    
    ''' <summary>
    ''' With one member, every valid value is Success, including an unset one, so the value carries
    ''' no outcome beyond Success. Response text other than Success fails deserialization instead of
    ''' producing a second value.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum DelegateSaveResult
        Success
    End Enum
    
    ''' <summary>
    ''' Profile = 0, Company = 1, FreeType = 2, so an unset source holds Profile.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum DocumentAddressSource
        Profile
        Company
        FreeType
    End Enum
    
    ''' <summary>
    ''' Unknown is 0, so an unset status reads Unknown; PendingIssue is 1. Debit states run 2 to 4
    ''' and credit states run 5 to 7, so a range check of 2 to 4 picks all debit states. Inside the
    ''' credit block the order is PartUsed 5, FullyUsed 6, Unused 7, which does not follow usage
    ''' from none to full.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum DocumentStatusTypes
        Unknown
        PendingIssue
        DebitUnPaid
        DebitPartPaid
        DebitFullyPaid
        CreditPartUsed
        CreditFullyUsed
        CreditUnused
    End Enum
    
    ''' <summary>
    ''' ProFormaInvoice = 0 through Payment = 3, so an unset field holds ProFormaInvoice.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum DocumentTypes
        ProFormaInvoice
        Invoice
        CreditNote
        Payment
    End Enum
    
    ''' <summary>
    ''' Underscores are ordinary characters in these names and appear unchanged in the XML text. For
    ''' example, FolioBill_CombinedFolios is 0 and FolioBill_IndividualFolio is 1, and the eight
    ''' members run 0 to 7.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum FinancialDocumentTypes
        FolioBill_CombinedFolios
        FolioBill_IndividualFolio
        DepositInvoice
        LedgerInvoice
        LedgerCreditNote
        LedgerCreditPayment
        PostCashNote
        CurrencyExchangeReceipt
    End Enum
    
    ''' <summary>
    ''' All is 0, so an unset filter holds All; InvoicesOnly, CreditNotesOnly and FolioBillsOnly are
    ''' 1 to 3.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum FinancialDocumentTypesFilter
        All
        InvoicesOnly
        CreditNotesOnly
        FolioBillsOnly
    End Enum
    
    ''' <summary>
    ''' Guest = 0, PMSLedger = 1, CIMLedger = 2. XmlSerializer matches enum text exactly, so the
    ''' capital-letter runs in these names must match the service's text character for character.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum FolioType
        Guest
        PMSLedger
        CIMLedger
    End Enum
    
    ''' <summary>
    ''' Success is 0 and the four failure members run 1 to 4, with HasDeposit 1 and AlreadyCancelled
    ''' 4. As with the other cancellation results, a nonzero value means failure.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum FunctionBookingCancellationResult
        Success
        HasDeposit
        NotValidForCancel
        BookingNotFound
        AlreadyCancelled
    End Enum
    
    ''' <summary>
    ''' FutureArrival = 0, CheckedIn = 1, CheckedOut = 2, Cancelled = 3, so an unset field holds
    ''' FutureArrival.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum GuestProfileEventGuestStatusTypes
        FutureArrival
        CheckedIn
        CheckedOut
        Cancelled
    End Enum
    
    ''' <summary>
    ''' The five Folio events run 0 to 4 and ProfileModified is 5. A check of value &lt;=
    ''' FolioCheckedOut covers exactly the folio events, and a folio member added after
    ''' ProfileModified would fall outside it.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum GuestProfileEventTypes
        FolioCreated
        FolioCancelled
        FolioModified
        FolioCheckedIn
        FolioCheckedOut
        ProfileModified
    End Enum
    
    ''' <summary>
    ''' Clean is 0, so an unset field reads Clean; NeedsFreshen, NeedsPartialClean and
    ''' NeedsFullClean run 1 to 3 in declaration order.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum HouseKeepingStatus
        Clean
        NeedsFreshen
        NeedsPartialClean
        NeedsFullClean
    End Enum
    
    ''' <summary>
    ''' This namespace declares its own completion delegates for LogIn and LogOut, with the same
    ''' sender-and-arguments shape as those in the first namespace. They are separate types from any
    ''' delegate there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub LogInCompletedEventHandler(ByVal sender As Object, ByVal e As LogInCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub LogOutCompletedEventHandler(ByVal sender As Object, ByVal e As LogOutCompletedEventArgs)
    
    ''' <summary>
    ''' Guest = 0, Company = 1, Reservation = 2, so an unset reference type holds Guest.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ParentRefType
        Guest
        Company
        Reservation
    End Enum
    
    ''' <summary>
    ''' There are twelve members, PerRoom = 0 through Unknown = 11. Unknown is last, not first, so
    ''' an unset field holds PerRoom rather than Unknown. Code testing for an unknown mode must
    ''' compare with Unknown, since 0 is a real mode.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProductChargeMode
        PerRoom
        PerPerson
        PerAdult
        PerChild
        PerInfant
        SingleCharge
        DailyPerRoom
        DailyPerDelegate
        HourlyPerRoom
        HourlyPerDelegate
        FunctionSingleCharge
        Unknown
    End Enum
    
    ''' <summary>
    ''' There are eight members, EveryBlock = 0 to Unknown = 7, and the three EveryBlockExclude
    ''' members are 4 to 6. As in ProductChargeMode, Unknown is last, so an unset field holds
    ''' EveryBlock.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProductPostingFrequency
        EveryBlock
        OnArrivalOnly
        OnDepartureOnly
        OnArrivalAndDeparture
        EveryBlockExcludeArrival
        EveryBlockExcludeDeparture
        EveryBlockExcludeArrivalAndDeparture
        Unknown
    End Enum
    
    ''' <summary>
    ''' None = 0, GeneralUpSell = 1, RateSpecificUpSell = 2, so an unset source holds None.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProductUpSellSource
        None
        GeneralUpSell
        RateSpecificUpSell
    End Enum
    
    ''' <summary>
    ''' None = 0, Bedroom = 1, EntryLevelCNB = 2, AdvCNB = 3, CRS = 4, so an unset link holds None.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileFeedBackLinkedTo
        None
        Bedroom
        EntryLevelCNB
        AdvCNB
        CRS
    End Enum
    
    ''' <summary>
    ''' None is 0, followed by VerySerious 1, Serious 2, Reasonable 3 and UnActionable 4, so a
    ''' larger number does not mean a more serious item. Sorting by value puts VerySerious before
    ''' Reasonable, and a check such as severity &gt; Serious picks Reasonable and UnActionable.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileFeedBackSeverity
        None
        VerySerious
        Serious
        Reasonable
        UnActionable
    End Enum
    
    ''' <summary>
    ''' Complaint = 0, Positive = 1, Suggestion = 2, so an unset type holds Complaint rather than a
    ''' neutral value.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileFeedBackType
        Complaint
        Positive
        Suggestion
    End Enum
    
    ''' <summary>
    ''' Male = 0 and Female = 1. No member stands for an unset value, so an unassigned field
    ''' serializes as Male.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileGenderType
        Male
        Female
    End Enum
    
    ''' <summary>
    ''' Contact = 0, Guest = 1, Both = 2. Both is a member of its own, not a combination: the enum
    ''' has no Flags attribute, and Contact Or Guest gives 1, which is Guest.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileSearchMode
        Contact
        Guest
        Both
    End Enum
    
    ''' <summary>
    ''' Private is bracketed because it is a VB keyword, and it serializes as the text Private. The
    ''' numbers run Private = 0 to TourSeries = 4, one higher than the CompanyType members of the
    ''' same name, so number casts between the two shift by one.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileType
        [Private]
        Agents
        Corporate
        TourGroup
        TourSeries
    End Enum
    
    ''' <summary>
    ''' Adult = 0, Child = 1, Infant = 2. These follow the same sequence as PerAdult, PerChild and
    ''' PerInfant in ProductChargeMode but not the same values, which are 2 to 4 there, so one
    ''' cannot be cast to the other by number.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ProfileTypeOfPerson
        Adult
        Child
        Infant
    End Enum
    
    ''' <summary>
    ''' BedRoom = 0 to Master = 3 matches BookingSearchBookingType by number, but BedRoom,
    ''' FunctionRoom and NRA are spelled differently there. Text written for one type therefore will
    ''' not deserialize as the other.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum ReservationRoomBookingType
        BedRoom
        FunctionRoom
        NRA
        Master
    End Enum
    
    ''' <summary>
    ''' Bedroom = 0, FunctionRoom = 1, Other = 2. FunctionRoom is spelled as in
    ''' ReservationRoomBookingType, where it is also 1, but Bedroom differs in case from BedRoom
    ''' there.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum RoomClass
        Bedroom
        FunctionRoom
        Other
    End Enum
    
    ''' <summary>
    ''' OutOfService is 0, so an unset field holds OutOfService; Occupied is 1 and Vacant is 2.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum RoomStatus
        OutOfService
        Occupied
        Vacant
    End Enum
    
    ''' <summary>
    ''' Full = 0 and Incremental = 1, so an unset sync type holds Full.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum SyncTypes
        Full
        Incremental
    End Enum
    
    ''' <summary>
    ''' There are nine members, Unknown = 0 to WebService = 8, with the same names and numbers as
    ''' the first nine members of BookingSearchSystemSource.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum SystemType
        Unknown
        Rezlynx
        PublicPortal
        AgentPortal
        CorporatePortal
        Roomlynx
        CRS
        BWCRS
        WebService
    End Enum
    
    ''' <summary>
    ''' FullMatch = 0 and PartialMatch = 1, so an unset entry type holds FullMatch.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum TransactionMatchTrackingEntryTypes
        FullMatch
        PartialMatch
    End Enum
    
End Namespace
