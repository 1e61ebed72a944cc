' Defines the XML-serializable message types for a table and booking web service, plus the
' event-argument classes that carry the outcome of its asynchronous calls. Each data class is a
' plain property bag: every public read/write property wraps one private backing field with no
' checks, and XmlSerializer maps each property to an XML element of the same name under the
' namespace given in XmlTypeAttribute, so property names, casing and types form the wire contract.
' Five of the classes pair an m_bError flag with an m_szError message ahead of their payload, so
' callers test the flag before reading the rest. Each of the eight CompletedEventArgs classes
' keeps a results array and exposes its first element, typed, through Result, but only after
' RaiseExceptionIfNecessary confirms the call neither failed nor was cancelled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkTableResWebService
    
    ''' <summary>
    ''' Serializable allows runtime serialization alongside XmlSerializer. DebuggerStepThrough makes
    ''' the debugger step over these accessors. DesignerCategory code makes Visual Studio open the
    ''' file in the code editor rather than a designer. XmlType puts the type in the service's XML
    ''' namespace, which must match the incoming XML for its elements to be read back into these
    ''' properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cGetCashedOffTablesResult
        
        ''' <summary>
        ''' Boolean defaults to False, so a reply that lacks this element reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Has no initializer, so it stays Nothing when the element is absent; test it with
        ''' String.IsNullOrEmpty before using it as text.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the reply omits the element, so check for Nothing before looping. There is
        ''' no separate count field here, so Length is the only count.
        ''' </summary>
        Private m_arrTablesField() As cCashedOffTableRec
        
        ''' <summary>
        ''' XmlSerializer reads and writes this public property, not the private field. Its name is
        ''' the element name, so renaming it changes what the serializer expects on the wire.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array reference, not a copy, so changes a caller makes to
        ''' its elements are seen by every holder of this result.
        ''' </summary>
        Public Property m_arrTables() As cCashedOffTableRec()
            Get
                Return Me.m_arrTablesField
            End Get
            Set
                Me.m_arrTablesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One table entry as held in cGetCashedOffTablesResult.m_arrTables. The setters accept any
    ''' value, so nothing here keeps the times, totals and counts consistent with one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cCashedOffTableRec
        
        ''' <summary>
        ''' Long is 64-bit and maps to xs:long. Assigning it to a 32-bit Integer is an implicit
        ''' narrowing under Option Strict Off, which throws OverflowException above 2,147,483,647.
        ''' </summary>
        Private m_lIDField As Long
        
        ''' <summary>
        ''' Kept as a String, so the value passes through as received, with no parsing or format
        ''' check.
        ''' </summary>
        Private m_szTransGUIDField As String
        
        Private m_lTableNoField As Long
        
        ''' <summary>
        ''' Date defaults to Date.MinValue (1 January 0001) when the element is absent, so that
        ''' value, not Nothing, marks a missing time.
        ''' </summary>
        Private m_dtTimeOnField As Date
        
        ''' <summary>
        ''' Subtracting m_dtTimeOn from this gives a TimeSpan; for example, 19:00 on and 20:30 off
        ''' give TotalMinutes of 90. If either value is Date.MinValue, the difference spans
        ''' centuries and is not a usable duration.
        ''' </summary>
        Private m_dtTimeOffField As Date
        
        Private m_dTotalSaleField As Double
        
        ''' <summary>
        ''' Double, so fractional minutes such as 90.5 are carried as-is rather than rounded.
        ''' </summary>
        Private m_dTotalMinutesField As Double
        
        Private m_iCoversField As Integer
        
        ''' <summary>
        ''' Declared Integer (32-bit), while m_lID, m_lTableNo and m_lBillNo are Long. Values read
        ''' from it widen to Long without loss, but Long values stored into it are narrowed and can
        ''' overflow.
        ''' </summary>
        Private m_lFinalClerkIDField As Integer
        
        Private m_lBillNoField As Long
        
        Private m_iItemCountField As Integer
        
        Private m_szTrackDescField As String
        
        ''' <summary>
        ''' Also Integer, matching m_lFinalClerkID rather than the Long identifiers in this class.
        ''' </summary>
        Private m_lOpenedClerkIDField As Integer
        
        ''' <summary>
        ''' Short is 16-bit, with a range of -32,768 to 32,767. An incoming value outside that range
        ''' cannot be converted, and deserialization fails instead of truncating it.
        ''' </summary>
        Private m_iResTypeField As Short
        
        Private m_szBookingRefField As String
        
        Private m_iStoredCountField As Integer
        
        ''' <summary>
        ''' Every property in this class returns or stores its backing field directly, so
        ''' out-of-range or inconsistent values pass through unchanged.
        ''' </summary>
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        Public Property m_szTransGUID() As String
            Get
                Return Me.m_szTransGUIDField
            End Get
            Set
                Me.m_szTransGUIDField = value
            End Set
        End Property
        
        Public Property m_lTableNo() As Long
            Get
                Return Me.m_lTableNoField
            End Get
            Set
                Me.m_lTableNoField = value
            End Set
        End Property
        
        Public Property m_dtTimeOn() As Date
            Get
                Return Me.m_dtTimeOnField
            End Get
            Set
                Me.m_dtTimeOnField = value
            End Set
        End Property
        
        Public Property m_dtTimeOff() As Date
            Get
                Return Me.m_dtTimeOffField
            End Get
            Set
                Me.m_dtTimeOffField = value
            End Set
        End Property
        
        Public Property m_dTotalSale() As Double
            Get
                Return Me.m_dTotalSaleField
            End Get
            Set
                Me.m_dTotalSaleField = value
            End Set
        End Property
        
        Public Property m_dTotalMinutes() As Double
            Get
                Return Me.m_dTotalMinutesField
            End Get
            Set
                Me.m_dTotalMinutesField = value
            End Set
        End Property
        
        Public Property m_iCovers() As Integer
            Get
                Return Me.m_iCoversField
            End Get
            Set
                Me.m_iCoversField = value
            End Set
        End Property
        
        Public Property m_lFinalClerkID() As Integer
            Get
                Return Me.m_lFinalClerkIDField
            End Get
            Set
                Me.m_lFinalClerkIDField = value
            End Set
        End Property
        
        Public Property m_lBillNo() As Long
            Get
                Return Me.m_lBillNoField
            End Get
            Set
                Me.m_lBillNoField = value
            End Set
        End Property
        
        Public Property m_iItemCount() As Integer
            Get
                Return Me.m_iItemCountField
            End Get
            Set
                Me.m_iItemCountField = value
            End Set
        End Property
        
        Public Property m_szTrackDesc() As String
            Get
                Return Me.m_szTrackDescField
            End Get
            Set
                Me.m_szTrackDescField = value
            End Set
        End Property
        
        Public Property m_lOpenedClerkID() As Integer
            Get
                Return Me.m_lOpenedClerkIDField
            End Get
            Set
                Me.m_lOpenedClerkIDField = value
            End Set
        End Property
        
        Public Property m_iResType() As Short
            Get
                Return Me.m_iResTypeField
            End Get
            Set
                Me.m_iResTypeField = value
            End Set
        End Property
        
        Public Property m_szBookingRef() As String
            Get
                Return Me.m_szBookingRefField
            End Get
            Set
                Me.m_szBookingRefField = value
            End Set
        End Property
        
        Public Property m_iStoredCount() As Integer
            Get
                Return Me.m_iStoredCountField
            End Get
            Set
                Me.m_iStoredCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a service test. It has no single m_bError flag; instead it reports company and
    ''' location errors separately, each with its own message, so a caller must check both flags and
    ''' m_bWebServiceCredentialsValid to judge the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cServiceTestResult
        
        ''' <summary>
        ''' Carried as text with no format imposed by this class.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' Defaults to False when the element is absent, so a missing element reads as no company
        ''' error.
        ''' </summary>
        Private m_bCompanyErrorField As Boolean
        
        Private m_szCompanyErrorField As String
        
        ''' <summary>
        ''' Independent of m_bCompanyError; both can be True in one reply, each with its own
        ''' message.
        ''' </summary>
        Private m_bLocationErrorField As Boolean
        
        Private m_szLocationErrorField As String
        
        ''' <summary>
        ''' Also defaults to False, but here a missing element reads as invalid credentials, the
        ''' opposite of the two error flags, where a missing element reads as no error.
        ''' </summary>
        Private m_bWebServiceCredentialsValidField As Boolean
        
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                Me.m_szVersionField = value
            End Set
        End Property
        
        Public Property m_bCompanyError() As Boolean
            Get
                Return Me.m_bCompanyErrorField
            End Get
            Set
                Me.m_bCompanyErrorField = value
            End Set
        End Property
        
        Public Property m_szCompanyError() As String
            Get
                Return Me.m_szCompanyErrorField
            End Get
            Set
                Me.m_szCompanyErrorField = value
            End Set
        End Property
        
        Public Property m_bLocationError() As Boolean
            Get
                Return Me.m_bLocationErrorField
            End Get
            Set
                Me.m_bLocationErrorField = value
            End Set
        End Property
        
        Public Property m_szLocationError() As String
            Get
                Return Me.m_szLocationErrorField
            End Get
            Set
                Me.m_szLocationErrorField = value
            End Set
        End Property
        
        Public Property m_bWebServiceCredentialsValid() As Boolean
            Get
                Return Me.m_bWebServiceCredentialsValidField
            End Get
            Set
                Me.m_bWebServiceCredentialsValidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One booking record, the element type of cGetBookingsResult.m_arrBookings. It mixes enums,
    ''' dates, Double amounts and identifiers of different types (String for m_szCustomerID and
    ''' m_szUniqueID, Long for m_lPeopleId), and all of them are set independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cLiveResBooking
        
        ''' <summary>
        ''' XmlSerializer writes an enum as its member name, not its number. Renaming a member of
        ''' eLiveResBookingStatus therefore changes the wire value, and an unrecognized name in
        ''' incoming XML makes deserialization throw.
        ''' </summary>
        Private m_eBookingStatusField As eLiveResBookingStatus
        
        ''' <summary>
        ''' Like every Date field in this class, it reads as Date.MinValue when the sender omits it,
        ''' so test for that value before formatting or comparing dates.
        ''' </summary>
        Private m_dtAmendmentDateField As Date
        
        Private m_szCustomerIDField As String
        
        ''' <summary>
        ''' Matches the name of cCashedOffTableRec.m_szBookingRef, but nothing in these classes
        ''' links the two values.
        ''' </summary>
        Private m_szBookingRefField As String
        
        Private m_szSurNameField As String
        
        Private m_szUniqueIDField As String
        
        Private m_szTitleField As String
        
        Private m_szForeNameField As String
        
        Private m_szTelephoneField As String
        
        Private m_szEmailAddressField As String
        
        Private m_dtBookingDateField As Date
        
        Private m_dtDateTimeBookedField As Date
        
        Private m_dtCancellationDateField As Date
        
        ''' <summary>
        ''' A numeric code kept apart from the free-text m_szCancellationText, so either one can be
        ''' present without the other.
        ''' </summary>
        Private m_lCancellationReasonField As Long
        
        Private m_szCancellationTextField As String
        
        ''' <summary>
        ''' m_iAdultCovers and m_iChildCovers are Integer while m_lCovers is Long, and the class
        ''' does not keep m_lCovers in step with the other two; any relation between them is up to
        ''' the sender.
        ''' </summary>
        Private m_iAdultCoversField As Integer
        
        Private m_iChildCoversField As Integer
        
        Private m_lTableField As Long
        
        Private m_lPeopleIdField As Long
        
        Private m_lCoversField As Long
        
        Private m_szAmendmentUrlField As String
        
        ''' <summary>
        ''' The adult menu code comes in two forms, this String and the Long m_lAdultMenuCodeInt,
        ''' which are set independently; nothing here converts one into the other.
        ''' </summary>
        Private m_szAdultMenuCodeExtField As String
        
        Private m_lAdultMenuCodeIntField As Long
        
        Private m_szAdultMenuDescField As String
        
        Private m_szBookingPageUrlField As String
        
        Private m_szCancellationUrlField As String
        
        ''' <summary>
        ''' Stored as Double, and m_dDepositTaken is a separate Double, so any comparison or
        ''' difference between them is computed by the caller.
        ''' </summary>
        Private m_dDepositField As Double
        
        Private m_lBrandField As Long
        
        Private m_dDepositTakenField As Double
        
        Private m_szChildMenuCodeExtField As String
        
        ''' <summary>
        ''' The property name ends in lower-case int, unlike m_lAdultMenuCodeInt. XML element names
        ''' are case-sensitive, so the element must be spelled exactly as this property is named to
        ''' bind.
        ''' </summary>
        Private m_lChildMenuCodeintField As Long
        
        Private m_szChildMenuDescField As String
        
        Private m_dtConfirmedDateField As Date
        
        Private m_dtDepositChaseDateField As Date
        
        Private m_dtDepositDueDateField As Date
        
        Private m_dtEnqEndDateField As Date
        
        Private m_szManualBookerNameField As String
        
        ''' <summary>
        ''' Boolean fields in this class default to False when absent, so a missing element and an
        ''' explicit false cannot be told apart after deserialization.
        ''' </summary>
        Private m_bMarketingField As Boolean
        
        Private m_lAnalysisCodeField As Long
        
        Private m_szMobileNumberField As String
        
        ''' <summary>
        ''' m_bEmailSuccess and m_bSMSSuccess are independent flags; either can be True on its own.
        ''' </summary>
        Private m_bEmailSuccessField As Boolean
        
        Private m_lOfferCodeField As Long
        
        Private m_szReferrerURLField As String
        
        Private m_bRepeatCustomerField As Boolean
        
        Private m_szRequestsField As String
        
        Private m_szRestaurantField As String
        
        Private m_lSessionField As Long
        
        Private m_dtTableEndTimeField As Date
        
        Private m_bSMSSuccessField As Boolean
        
        ''' <summary>
        ''' m_dPaymentAmount and m_dPaymentTaken are separate Doubles, like the deposit pair, with
        ''' their own chase and due dates.
        ''' </summary>
        Private m_dPaymentAmountField As Double
        
        Private m_dtPaymentChaseDateField As Date
        
        Private m_dtPaymentDueDateField As Date
        
        Private m_dPaymentTakenField As Double
        
        ''' <summary>
        ''' Separate from m_eBookingStatus and m_dtCancellationDate, and the class does not tie them
        ''' together, so code that tests for cancellation must choose which field to rely on.
        ''' </summary>
        Private m_bCancelledField As Boolean
        
        ''' <summary>
        ''' Has no XmlIgnore attribute, so it is serialized like every other public property here.
        ''' </summary>
        Private m_bFromDatabaseField As Boolean
        
        Private m_szLocationCodeField As String
        
        ''' <summary>
        ''' Follows the same enum rule as m_eBookingStatus: the member name goes on the wire, so
        ''' renaming or removing a member of eCheckInStatus breaks reading of XML that uses the old
        ''' name.
        ''' </summary>
        Private m_eCheckInStatusField As eCheckInStatus
        
        ''' <summary>
        ''' Reads as Date.MinValue when the sender omits it, whatever m_eCheckInStatus says.
        ''' </summary>
        Private m_dtCheckInTimeField As Date
        
        Public Property m_eBookingStatus() As eLiveResBookingStatus
            Get
                Return Me.m_eBookingStatusField
            End Get
            Set
                Me.m_eBookingStatusField = value
            End Set
        End Property
        
        Public Property m_dtAmendmentDate() As Date
            Get
                Return Me.m_dtAmendmentDateField
            End Get
            Set
                Me.m_dtAmendmentDateField = value
            End Set
        End Property
        
        Public Property m_szCustomerID() As String
            Get
                Return Me.m_szCustomerIDField
            End Get
            Set
                Me.m_szCustomerIDField = value
            End Set
        End Property
        
        Public Property m_szBookingRef() As String
            Get
                Return Me.m_szBookingRefField
            End Get
            Set
                Me.m_szBookingRefField = value
            End Set
        End Property
        
        Public Property m_szSurName() As String
            Get
                Return Me.m_szSurNameField
            End Get
            Set
                Me.m_szSurNameField = value
            End Set
        End Property
        
        Public Property m_szUniqueID() As String
            Get
                Return Me.m_szUniqueIDField
            End Get
            Set
                Me.m_szUniqueIDField = value
            End Set
        End Property
        
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        Public Property m_szForeName() As String
            Get
                Return Me.m_szForeNameField
            End Get
            Set
                Me.m_szForeNameField = value
            End Set
        End Property
        
        Public Property m_szTelephone() As String
            Get
                Return Me.m_szTelephoneField
            End Get
            Set
                Me.m_szTelephoneField = value
            End Set
        End Property
        
        Public Property m_szEmailAddress() As String
            Get
                Return Me.m_szEmailAddressField
            End Get
            Set
                Me.m_szEmailAddressField = value
            End Set
        End Property
        
        Public Property m_dtBookingDate() As Date
            Get
                Return Me.m_dtBookingDateField
            End Get
            Set
                Me.m_dtBookingDateField = value
            End Set
        End Property
        
        Public Property m_dtDateTimeBooked() As Date
            Get
                Return Me.m_dtDateTimeBookedField
            End Get
            Set
                Me.m_dtDateTimeBookedField = value
            End Set
        End Property
        
        Public Property m_dtCancellationDate() As Date
            Get
                Return Me.m_dtCancellationDateField
            End Get
            Set
                Me.m_dtCancellationDateField = value
            End Set
        End Property
        
        Public Property m_lCancellationReason() As Long
            Get
                Return Me.m_lCancellationReasonField
            End Get
            Set
                Me.m_lCancellationReasonField = value
            End Set
        End Property
        
        Public Property m_szCancellationText() As String
            Get
                Return Me.m_szCancellationTextField
            End Get
            Set
                Me.m_szCancellationTextField = value
            End Set
        End Property
        
        Public Property m_iAdultCovers() As Integer
            Get
                Return Me.m_iAdultCoversField
            End Get
            Set
                Me.m_iAdultCoversField = value
            End Set
        End Property
        
        Public Property m_iChildCovers() As Integer
            Get
                Return Me.m_iChildCoversField
            End Get
            Set
                Me.m_iChildCoversField = value
            End Set
        End Property
        
        Public Property m_lTable() As Long
            Get
                Return Me.m_lTableField
            End Get
            Set
                Me.m_lTableField = value
            End Set
        End Property
        
        Public Property m_lPeopleId() As Long
            Get
                Return Me.m_lPeopleIdField
            End Get
            Set
                Me.m_lPeopleIdField = value
            End Set
        End Property
        
        Public Property m_lCovers() As Long
            Get
                Return Me.m_lCoversField
            End Get
            Set
                Me.m_lCoversField = value
            End Set
        End Property
        
        Public Property m_szAmendmentUrl() As String
            Get
                Return Me.m_szAmendmentUrlField
            End Get
            Set
                Me.m_szAmendmentUrlField = value
            End Set
        End Property
        
        Public Property m_szAdultMenuCodeExt() As String
            Get
                Return Me.m_szAdultMenuCodeExtField
            End Get
            Set
                Me.m_szAdultMenuCodeExtField = value
            End Set
        End Property
        
        Public Property m_lAdultMenuCodeInt() As Long
            Get
                Return Me.m_lAdultMenuCodeIntField
            End Get
            Set
                Me.m_lAdultMenuCodeIntField = value
            End Set
        End Property
        
        Public Property m_szAdultMenuDesc() As String
            Get
                Return Me.m_szAdultMenuDescField
            End Get
            Set
                Me.m_szAdultMenuDescField = value
            End Set
        End Property
        
        Public Property m_szBookingPageUrl() As String
            Get
                Return Me.m_szBookingPageUrlField
            End Get
            Set
                Me.m_szBookingPageUrlField = value
            End Set
        End Property
        
        Public Property m_szCancellationUrl() As String
            Get
                Return Me.m_szCancellationUrlField
            End Get
            Set
                Me.m_szCancellationUrlField = value
            End Set
        End Property
        
        Public Property m_dDeposit() As Double
            Get
                Return Me.m_dDepositField
            End Get
            Set
                Me.m_dDepositField = value
            End Set
        End Property
        
        Public Property m_lBrand() As Long
            Get
                Return Me.m_lBrandField
            End Get
            Set
                Me.m_lBrandField = value
            End Set
        End Property
        
        Public Property m_dDepositTaken() As Double
            Get
                Return Me.m_dDepositTakenField
            End Get
            Set
                Me.m_dDepositTakenField = value
            End Set
        End Property
        
        Public Property m_szChildMenuCodeExt() As String
            Get
                Return Me.m_szChildMenuCodeExtField
            End Get
            Set
                Me.m_szChildMenuCodeExtField = value
            End Set
        End Property
        
        Public Property m_lChildMenuCodeint() As Long
            Get
                Return Me.m_lChildMenuCodeintField
            End Get
            Set
                Me.m_lChildMenuCodeintField = value
            End Set
        End Property
        
        Public Property m_szChildMenuDesc() As String
            Get
                Return Me.m_szChildMenuDescField
            End Get
            Set
                Me.m_szChildMenuDescField = value
            End Set
        End Property
        
        Public Property m_dtConfirmedDate() As Date
            Get
                Return Me.m_dtConfirmedDateField
            End Get
            Set
                Me.m_dtConfirmedDateField = value
            End Set
        End Property
        
        Public Property m_dtDepositChaseDate() As Date
            Get
                Return Me.m_dtDepositChaseDateField
            End Get
            Set
                Me.m_dtDepositChaseDateField = value
            End Set
        End Property
        
        Public Property m_dtDepositDueDate() As Date
            Get
                Return Me.m_dtDepositDueDateField
            End Get
            Set
                Me.m_dtDepositDueDateField = value
            End Set
        End Property
        
        Public Property m_dtEnqEndDate() As Date
            Get
                Return Me.m_dtEnqEndDateField
            End Get
            Set
                Me.m_dtEnqEndDateField = value
            End Set
        End Property
        
        Public Property m_szManualBookerName() As String
            Get
                Return Me.m_szManualBookerNameField
            End Get
            Set
                Me.m_szManualBookerNameField = value
            End Set
        End Property
        
        Public Property m_bMarketing() As Boolean
            Get
                Return Me.m_bMarketingField
            End Get
            Set
                Me.m_bMarketingField = value
            End Set
        End Property
        
        Public Property m_lAnalysisCode() As Long
            Get
                Return Me.m_lAnalysisCodeField
            End Get
            Set
                Me.m_lAnalysisCodeField = value
            End Set
        End Property
        
        Public Property m_szMobileNumber() As String
            Get
                Return Me.m_szMobileNumberField
            End Get
            Set
                Me.m_szMobileNumberField = value
            End Set
        End Property
        
        Public Property m_bEmailSuccess() As Boolean
            Get
                Return Me.m_bEmailSuccessField
            End Get
            Set
                Me.m_bEmailSuccessField = value
            End Set
        End Property
        
        Public Property m_lOfferCode() As Long
            Get
                Return Me.m_lOfferCodeField
            End Get
            Set
                Me.m_lOfferCodeField = value
            End Set
        End Property
        
        Public Property m_szReferrerURL() As String
            Get
                Return Me.m_szReferrerURLField
            End Get
            Set
                Me.m_szReferrerURLField = value
            End Set
        End Property
        
        Public Property m_bRepeatCustomer() As Boolean
            Get
                Return Me.m_bRepeatCustomerField
            End Get
            Set
                Me.m_bRepeatCustomerField = value
            End Set
        End Property
        
        Public Property m_szRequests() As String
            Get
                Return Me.m_szRequestsField
            End Get
            Set
                Me.m_szRequestsField = value
            End Set
        End Property
        
        Public Property m_szRestaurant() As String
            Get
                Return Me.m_szRestaurantField
            End Get
            Set
                Me.m_szRestaurantField = value
            End Set
        End Property
        
        Public Property m_lSession() As Long
            Get
                Return Me.m_lSessionField
            End Get
            Set
                Me.m_lSessionField = value
            End Set
        End Property
        
        Public Property m_dtTableEndTime() As Date
            Get
                Return Me.m_dtTableEndTimeField
            End Get
            Set
                Me.m_dtTableEndTimeField = value
            End Set
        End Property
        
        Public Property m_bSMSSuccess() As Boolean
            Get
                Return Me.m_bSMSSuccessField
            End Get
            Set
                Me.m_bSMSSuccessField = value
            End Set
        End Property
        
        Public Property m_dPaymentAmount() As Double
            Get
                Return Me.m_dPaymentAmountField
            End Get
            Set
                Me.m_dPaymentAmountField = value
            End Set
        End Property
        
        Public Property m_dtPaymentChaseDate() As Date
            Get
                Return Me.m_dtPaymentChaseDateField
            End Get
            Set
                Me.m_dtPaymentChaseDateField = value
            End Set
        End Property
        
        Public Property m_dtPaymentDueDate() As Date
            Get
                Return Me.m_dtPaymentDueDateField
            End Get
            Set
                Me.m_dtPaymentDueDateField = value
            End Set
        End Property
        
        Public Property m_dPaymentTaken() As Double
            Get
                Return Me.m_dPaymentTakenField
            End Get
            Set
                Me.m_dPaymentTakenField = value
            End Set
        End Property
        
        Public Property m_bCancelled() As Boolean
            Get
                Return Me.m_bCancelledField
            End Get
            Set
                Me.m_bCancelledField = value
            End Set
        End Property
        
        Public Property m_bFromDatabase() As Boolean
            Get
                Return Me.m_bFromDatabaseField
            End Get
            Set
                Me.m_bFromDatabaseField = value
            End Set
        End Property
        
        Public Property m_szLocationCode() As String
            Get
                Return Me.m_szLocationCodeField
            End Get
            Set
                Me.m_szLocationCodeField = value
            End Set
        End Property
        
        Public Property m_eCheckInStatus() As eCheckInStatus
            Get
                Return Me.m_eCheckInStatusField
            End Get
            Set
                Me.m_eCheckInStatusField = value
            End Set
        End Property
        
        Public Property m_dtCheckInTime() As Date
            Get
                Return Me.m_dtCheckInTimeField
            End Get
            Set
                Me.m_dtCheckInTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a bookings request: an error pair, customer ID and API key strings, the booking
    ''' array, and a separate count field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cGetBookingsResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szCustomerIDField As String
        
        ''' <summary>
        ''' Has no XmlIgnore or NonSerialized attribute, so this string goes into every XML or
        ''' runtime serialization of the object.
        ''' </summary>
        Private m_szAPIKeyField As String
        
        ''' <summary>
        ''' Nothing when the element is absent. The getter and setter pass the array reference
        ''' through without copying.
        ''' </summary>
        Private m_arrBookingsField() As cLiveResBooking
        
        ''' <summary>
        ''' Not tied to m_arrBookings.Length; a reply could carry m_iBookings = 3 with the array
        ''' Nothing, so bound loops by the array's Length and check it for Nothing first.
        ''' </summary>
        Private m_iBookingsField As Integer
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_szCustomerID() As String
            Get
                Return Me.m_szCustomerIDField
            End Get
            Set
                Me.m_szCustomerIDField = value
            End Set
        End Property
        
        Public Property m_szAPIKey() As String
            Get
                Return Me.m_szAPIKeyField
            End Get
            Set
                Me.m_szAPIKeyField = value
            End Set
        End Property
        
        Public Property m_arrBookings() As cLiveResBooking()
            Get
                Return Me.m_arrBookingsField
            End Get
            Set
                Me.m_arrBookingsField = value
            End Set
        End Property
        
        Public Property m_iBookings() As Integer
            Get
                Return Me.m_iBookingsField
            End Get
            Set
                Me.m_iBookingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customer and booking details returned from a single lookup, with an error pair and an
    ''' m_bCustomerFound flag that are set independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cGetBookingInfoResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szTitleField As String
        
        Private m_szFirstNameField As String
        
        Private m_szLastnameField As String
        
        ''' <summary>
        ''' Long (64-bit), while m_lScore below is Integer (32-bit), despite the matching prefix.
        ''' </summary>
        Private m_lLoyaltyPointsField As Long
        
        Private m_lScoreField As Integer
        
        ''' <summary>
        ''' Reads as Date.MinValue when absent, as does m_dtNextBirthDay, so test for that value
        ''' before showing either date.
        ''' </summary>
        Private m_dtVisitDateField As Date
        
        Private m_dtNextBirthDayField As Date
        
        ''' <summary>
        ''' Defaults to False. A reply can have m_bError False and m_bCustomerFound False at once,
        ''' so check both before using the name and contact fields.
        ''' </summary>
        Private m_bCustomerFoundField As Boolean
        
        ''' <summary>
        ''' m_lResCustomerID and m_lStockNetCustomerID are two separate Long identifiers, and
        ''' nothing here maps one to the other.
        ''' </summary>
        Private m_lResCustomerIDField As Long
        
        Private m_lStockNetCustomerIDField As Long
        
        Private m_szTelephoneField As String
        
        Private m_szEmailField As String
        
        Private m_szMobileField As String
        
        ''' <summary>
        ''' Stays Nothing when the element is absent, like the other String fields in this class.
        ''' </summary>
        Private m_szRequestsField As String
        
        Private m_lCoversField As Long
        
        Private m_lOfferCodeField As Long
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        Public Property m_szFirstName() As String
            Get
                Return Me.m_szFirstNameField
            End Get
            Set
                Me.m_szFirstNameField = value
            End Set
        End Property
        
        Public Property m_szLastname() As String
            Get
                Return Me.m_szLastnameField
            End Get
            Set
                Me.m_szLastnameField = value
            End Set
        End Property
        
        Public Property m_lLoyaltyPoints() As Long
            Get
                Return Me.m_lLoyaltyPointsField
            End Get
            Set
                Me.m_lLoyaltyPointsField = value
            End Set
        End Property
        
        Public Property m_lScore() As Integer
            Get
                Return Me.m_lScoreField
            End Get
            Set
                Me.m_lScoreField = value
            End Set
        End Property
        
        Public Property m_dtVisitDate() As Date
            Get
                Return Me.m_dtVisitDateField
            End Get
            Set
                Me.m_dtVisitDateField = value
            End Set
        End Property
        
        Public Property m_dtNextBirthDay() As Date
            Get
                Return Me.m_dtNextBirthDayField
            End Get
            Set
                Me.m_dtNextBirthDayField = value
            End Set
        End Property
        
        Public Property m_bCustomerFound() As Boolean
            Get
                Return Me.m_bCustomerFoundField
            End Get
            Set
                Me.m_bCustomerFoundField = value
            End Set
        End Property
        
        Public Property m_lResCustomerID() As Long
            Get
                Return Me.m_lResCustomerIDField
            End Get
            Set
                Me.m_lResCustomerIDField = value
            End Set
        End Property
        
        Public Property m_lStockNetCustomerID() As Long
            Get
                Return Me.m_lStockNetCustomerIDField
            End Get
            Set
                Me.m_lStockNetCustomerIDField = value
            End Set
        End Property
        
        Public Property m_szTelephone() As String
            Get
                Return Me.m_szTelephoneField
            End Get
            Set
                Me.m_szTelephoneField = value
            End Set
        End Property
        
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
            End Set
        End Property
        
        Public Property m_szMobile() As String
            Get
                Return Me.m_szMobileField
            End Get
            Set
                Me.m_szMobileField = value
            End Set
        End Property
        
        Public Property m_szRequests() As String
            Get
                Return Me.m_szRequestsField
            End Get
            Set
                Me.m_szRequestsField = value
            End Set
        End Property
        
        Public Property m_lCovers() As Long
            Get
                Return Me.m_lCoversField
            End Get
            Set
                Me.m_lCoversField = value
            End Set
        End Property
        
        Public Property m_lOfferCode() As Long
            Get
                Return Me.m_lOfferCodeField
            End Get
            Set
                Me.m_lOfferCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in cPopulateLiveResBookingsResult.m_arrBookings. Each entry carries its own error
    ''' pair next to a date and a bookings count, so one entry can fail while others succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cPopulateBookingRes
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Reads as Date.MinValue if the element is absent, so an entry with no date is not marked
        ''' by Nothing.
        ''' </summary>
        Private m_dtDateField As Date
        
        ''' <summary>
        ''' Integer count that defaults to 0, so a missing element and an actual zero look the same.
        ''' </summary>
        Private m_iBookingsField As Integer
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
        
        Public Property m_iBookings() As Integer
            Get
                Return Me.m_iBookingsField
            End Get
            Set
                Me.m_iBookingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Only wraps the array of per-entry results. It has no overall error flag, so failure shows
    ''' only in each entry's m_bError, and a Nothing array gives no error indication at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cPopulateLiveResBookingsResult
        
        ''' <summary>
        ''' Nothing when the element is absent; check for that before iterating.
        ''' </summary>
        Private m_arrBookingsField() As cPopulateBookingRes
        
        Public Property m_arrBookings() As cPopulateBookingRes()
            Get
                Return Me.m_arrBookingsField
            End Get
            Set
                Me.m_arrBookingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only the error pair. With m_bError False, the caller has no further data to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinktableresservice.example/")>  _
    Public Class cSetCheckInStatusResult
        
        ''' <summary>
        ''' Defaults to False, so an empty reply element reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous KeyGen call. All state is set once in the constructor
    ''' and only read afterwards.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeyGenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The object array handed to the constructor, stored by reference. Result reads only
        ''' element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to code in the same assembly. The base constructor records
        ''' the exception, cancellation flag and user state that RaiseExceptionIfNecessary checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error if the
                ' call failed, or InvalidOperationException if it was cancelled. Result therefore
                ' throws in both cases, so handlers should check Error and Cancelled before
                ' reading it.
                Me.RaiseExceptionIfNecessary
                ' CType to String: Nothing stays Nothing, and under Option Strict Off a non-string
                ' element is converted where a conversion exists instead of being rejected at
                ' compile time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous GetCashedOffTables call, with the same array layout and
    ''' checks as KeyGenCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCashedOffTablesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The reference to results is stored without copying, so changes to the caller's array
        ''' after construction show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetCashedOffTablesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to a class type: Nothing passes through as Nothing, an element of another
                ' type throws InvalidCastException, and an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),cGetCashedOffTablesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous SetCheckInStatus call. A successful Result may still
    ''' have m_bError True, so both Error and the flag need checking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCheckInStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cSetCheckInStatusResult
            Get
                ' Runs before any access to results, so a failed call never reaches the cast
                ' below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSetCheckInStatusResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous PopulateLiveResBookings call. Result is a wrapper whose
    ''' entries each carry their own error pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PopulateLiveResBookingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateLiveResBookingsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the wrapper object itself; its m_arrBookings may still be Nothing even
                ' when no exception was raised.
                Return CType(Me.results(0),cPopulateLiveResBookingsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous GetBookingInfo call. After Result returns, m_bError and
    ''' m_bCustomerFound still decide whether the detail fields are usable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBookingInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetBookingInfoResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same cast rule as the other class-typed Result properties: Nothing passes
                ' through, and a mismatched type throws InvalidCastException.
                Return CType(Me.results(0),cGetBookingInfoResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous GetLiveResBookings call, whose Result is a
    ''' cGetBookingsResult rather than a type named after the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLiveResBookingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetBookingsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned object's m_iBookings and m_arrBookings are independent, so bound
                ' loops by the array, not the count.
                Return CType(Me.results(0),cGetBookingsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous KeepAlive call, whose payload is a single Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean turns Nothing into False, so a Nothing first element reads as
                ' False rather than throwing; a failed or cancelled call still throws in the line
                ' above.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous ServiceTest call. The returned object has no m_bError,
    ''' so its company, location and credentials flags must each be checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the cServiceTestResult reference as stored; Nothing passes through, and
                ' any other type throws InvalidCastException.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
End Namespace
