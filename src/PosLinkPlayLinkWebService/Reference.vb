' Defines the data shapes and asynchronous completion arguments for a SOAP booking service client.
' The record and result classes are plain property bags with no logic: XmlSerializer maps their
' public properties to XML elements under the namespace given in each XmlTypeAttribute. Each
' result type carries an eNumErrorStatus with a message, apart from cServiceTestResult, which
' reports company and location errors separately. Result types also hold a head record, an array
' of detail or check-in records, or both. Eight CompletedEventArgs classes wrap the outcome of an
' asynchronous call: each stores the raw results array, and its Result property rethrows any
' stored failure before casting element zero to the typed result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkPlayLinkWebService
    
    ''' <summary>
    ''' XmlTypeAttribute fixes the XML namespace for this type, so both sides of the call must use
    ''' the same string or the elements will not bind on deserialization. DebuggerStepThrough makes
    ''' the debugger step over these accessors, and Serializable also allows non-XML runtime
    ''' serialization. The same attribute set is repeated on every data class below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cServiceTestResult
        
        ''' <summary>
        ''' A private backing field; XmlSerializer ignores private fields and works through the
        ''' public property, so the XML element name is the property name m_szVersion. Renaming a
        ''' property therefore changes the wire format, while renaming its backing field does not.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' Enum fields start at the enum's zero value, so a reply that omits this element reads
        ''' back as whatever eNumErrorStatus defines as zero, not as an error-specific value.
        ''' </summary>
        Private m_eCompanyErrorField As eNumErrorStatus
        
        ''' <summary>
        ''' Left as Nothing unless set or received; a Nothing string is omitted from the XML on
        ''' write, and a missing element leaves it Nothing on read, so callers should not assume an
        ''' empty string.
        ''' </summary>
        Private m_szCompanyErrorField As String
        
        ''' <summary>
        ''' The location status is kept independent of the company status; nothing here derives one
        ''' from the other, so a caller needs to inspect both.
        ''' </summary>
        Private m_eLocationErrorField As eNumErrorStatus
        
        Private m_szLocationErrorField As String
        
        ''' <summary>
        ''' Defaults to False, so an absent element and an explicit false look the same to the
        ''' caller.
        ''' </summary>
        Private m_bWebServiceCredentialsValidField As Boolean
        
        '''<remarks/>
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                ' Setters store the incoming value as is, with no range or null check, and the
                ' same holds for every property in these data classes; any validation has to
                ' happen in the code that fills or reads them.
                Me.m_szVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eCompanyError() As eNumErrorStatus
            Get
                Return Me.m_eCompanyErrorField
            End Get
            Set
                Me.m_eCompanyErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCompanyError() As String
            Get
                Return Me.m_szCompanyErrorField
            End Get
            Set
                Me.m_szCompanyErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eLocationError() As eNumErrorStatus
            Get
                Return Me.m_eLocationErrorField
            End Get
            Set
                Me.m_eLocationErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocationError() As String
            Get
                Return Me.m_szLocationErrorField
            End Get
            Set
                Me.m_szLocationErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWebServiceCredentialsValid() As Boolean
            Get
                Return Me.m_bWebServiceCredentialsValidField
            End Get
            Set
                Me.m_bWebServiceCredentialsValidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cUpdatePlayLinkBookingResult
        
        ''' <summary>
        ''' Status of the update call; read it together with m_szError, since the message string is
        ''' a separate field and is not filled from the code here.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Reports which database operation the service performed, typed by eDatabaseOperation;
        ''' when the element is missing it defaults to that enum's zero member.
        ''' </summary>
        Private m_eOperationDoneField As eDatabaseOperation
        
        ''' <summary>
        ''' Holds a whole head record nested as a child element; it stays Nothing when the reply
        ''' omits it, so dereference it only after checking.
        ''' </summary>
        Private m_objBookingField As cPlayLinkBookingHeadRec
        
        ''' <summary>
        ''' A 64-bit value carried as its own element; nothing in this class ties it to
        ''' m_objBooking.m_lID, so the two can differ if the service sends different numbers.
        ''' </summary>
        Private m_lHeaderIDField As Long
        
        ''' <summary>
        ''' Declared as Long despite its prefix, so it travels as a 64-bit integer; code that copies
        ''' it into an Integer must allow for values above 2147483647.
        ''' </summary>
        Private m_iFailedDetsField As Long
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eOperationDone() As eDatabaseOperation
            Get
                Return Me.m_eOperationDoneField
            End Get
            Set
                Me.m_eOperationDoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_objBooking() As cPlayLinkBookingHeadRec
            Get
                Return Me.m_objBookingField
            End Get
            Set
                Me.m_objBookingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lHeaderID() As Long
            Get
                Return Me.m_lHeaderIDField
            End Get
            Set
                Me.m_lHeaderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iFailedDets() As Long
            Get
                Return Me.m_iFailedDetsField
            End Get
            Set
                Me.m_iFailedDetsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cPlayLinkBookingHeadRec
        
        ''' <summary>
        ''' The head record is the central booking shape, shared by the single-booking,
        ''' bookings-list and update results. Its Long fields hold 64-bit integers, so a value such
        ''' as 3000000000 fits here but not in the Integer fields below.
        ''' </summary>
        Private m_lIDField As Long
        
        Private m_lBookingRefField As Long
        
        Private m_lCustomerIDField As Long
        
        ''' <summary>
        ''' All name, contact, address and telephone strings behave alike: Nothing when not
        ''' supplied, with no length or format rule applied in this class.
        ''' </summary>
        Private m_szTitleField As String
        
        Private m_szFirstNameField As String
        
        Private m_szLastNameField As String
        
        Private m_szContactField As String
        
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        ''' <summary>
        ''' The postcode is held as free text; no format or casing is applied here, so matching on
        ''' it must tolerate whatever the service stores.
        ''' </summary>
        Private m_szPostcodeField As String
        
        Private m_szTelephoneField As String
        
        ''' <summary>
        ''' Date fields default to Date.MinValue (1/1/0001 00:00:00), so a reply missing this
        ''' element yields that value instead of Nothing; test for it before doing date arithmetic.
        ''' </summary>
        Private m_dtArriveTimeField As Date
        
        ''' <summary>
        ''' A plain Integer with no unit conversion or bound applied here; any interpretation
        ''' belongs to the code that fills or reads it.
        ''' </summary>
        Private m_iPlayDurationMinField As Integer
        
        Private m_iStartTimeBandField As Integer
        
        ''' <summary>
        ''' Like the other Date fields, this is serialized as an XML dateTime, so any time-of-day
        ''' part travels with it even when only the calendar day matters to a caller.
        ''' </summary>
        Private m_dtBusDateField As Date
        
        ''' <summary>
        ''' The booking status enum is serialized by member name, so both ends must share the same
        ''' eBookingStatus member names for values to round-trip.
        ''' </summary>
        Private m_eStatusField As eBookingStatus
        
        Private m_iBookingAreaField As Integer
        
        Private m_lClerkIDField As Long
        
        ''' <summary>
        ''' The total is stored as sent; nothing here recomputes it from the detail records, so it
        ''' can disagree with a sum over m_iUnits in a detail array.
        ''' </summary>
        Private m_iTotalUnitsField As Integer
        
        Private m_dtBookingMadeOnField As Date
        
        ''' <summary>
        ''' The three money values are Double and independent: this class does not compute a
        ''' balance, so for example due 20.0 and paid 5.0 leave any outstanding 15.0 to be worked
        ''' out by the caller.
        ''' </summary>
        Private m_dDepositDueField As Double
        
        Private m_dDepositPaidField As Double
        
        Private m_dTotalCostField As Double
        
        '''<remarks/>
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lBookingRef() As Long
            Get
                Return Me.m_lBookingRefField
            End Get
            Set
                Me.m_lBookingRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCustomerID() As Long
            Get
                Return Me.m_lCustomerIDField
            End Get
            Set
                Me.m_lCustomerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szFirstName() As String
            Get
                Return Me.m_szFirstNameField
            End Get
            Set
                Me.m_szFirstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLastName() As String
            Get
                Return Me.m_szLastNameField
            End Get
            Set
                Me.m_szLastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szContact() As String
            Get
                Return Me.m_szContactField
            End Get
            Set
                Me.m_szContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress1() As String
            Get
                Return Me.m_szAddress1Field
            End Get
            Set
                Me.m_szAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress2() As String
            Get
                Return Me.m_szAddress2Field
            End Get
            Set
                Me.m_szAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress3() As String
            Get
                Return Me.m_szAddress3Field
            End Get
            Set
                Me.m_szAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress4() As String
            Get
                Return Me.m_szAddress4Field
            End Get
            Set
                Me.m_szAddress4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPostcode() As String
            Get
                Return Me.m_szPostcodeField
            End Get
            Set
                Me.m_szPostcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTelephone() As String
            Get
                Return Me.m_szTelephoneField
            End Get
            Set
                Me.m_szTelephoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtArriveTime() As Date
            Get
                Return Me.m_dtArriveTimeField
            End Get
            Set
                Me.m_dtArriveTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPlayDurationMin() As Integer
            Get
                Return Me.m_iPlayDurationMinField
            End Get
            Set
                Me.m_iPlayDurationMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStartTimeBand() As Integer
            Get
                Return Me.m_iStartTimeBandField
            End Get
            Set
                Me.m_iStartTimeBandField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtBusDate() As Date
            Get
                Return Me.m_dtBusDateField
            End Get
            Set
                Me.m_dtBusDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eStatus() As eBookingStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBookingArea() As Integer
            Get
                Return Me.m_iBookingAreaField
            End Get
            Set
                Me.m_iBookingAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTotalUnits() As Integer
            Get
                Return Me.m_iTotalUnitsField
            End Get
            Set
                Me.m_iTotalUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtBookingMadeOn() As Date
            Get
                Return Me.m_dtBookingMadeOnField
            End Get
            Set
                Me.m_dtBookingMadeOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDepositDue() As Double
            Get
                Return Me.m_dDepositDueField
            End Get
            Set
                Me.m_dDepositDueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDepositPaid() As Double
            Get
                Return Me.m_dDepositPaidField
            End Get
            Set
                Me.m_dDepositPaidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalCost() As Double
            Get
                Return Me.m_dTotalCostField
            End Get
            Set
                Me.m_dTotalCostField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cHandlePlayLinkCheckInCheckOutResult
        
        ''' <summary>
        ''' The check-in/check-out result carries only status and message; success or failure must
        ''' be read from m_eErrorCode, since no payload accompanies it.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cCheckInDataRec
        
        ''' <summary>
        ''' A check-in record is the element type of cGetCheckInDataResult.m_arrRecs; each instance
        ''' is one entry in that array.
        ''' </summary>
        Private m_lBookingRefField As Long
        
        Private m_lCustomerNoField As Long
        
        Private m_szCustomerNameField As String
        
        ''' <summary>
        ''' The in and out times are Integers, not Dates, so any mapping to a clock time is done
        ''' outside this class; zero is both the default and a possible real value.
        ''' </summary>
        Private m_iTimeInField As Integer
        
        Private m_iTimeOutField As Integer
        
        '''<remarks/>
        Public Property m_lBookingRef() As Long
            Get
                Return Me.m_lBookingRefField
            End Get
            Set
                Me.m_lBookingRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCustomerName() As String
            Get
                Return Me.m_szCustomerNameField
            End Get
            Set
                Me.m_szCustomerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTimeIn() As Integer
            Get
                Return Me.m_iTimeInField
            End Get
            Set
                Me.m_iTimeInField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTimeOut() As Integer
            Get
                Return Me.m_iTimeOutField
            End Get
            Set
                Me.m_iTimeOutField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cGetCheckInDataResult
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Arrays serialize as a wrapper element named m_arrRecs with one child per item. An absent
        ''' wrapper leaves this Nothing, while an empty wrapper gives a zero-length array, so check
        ''' for Nothing before looping.
        ''' </summary>
        Private m_arrRecsField() As cCheckInDataRec
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cCheckInDataRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cGetPlayLinkBookingsDetailResult
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds detail lines without a head record, unlike cGetPlayLinkBookingResult, which
        ''' returns both together.
        ''' </summary>
        Private m_arrBookingDetailField() As cPlayLinkBookingDetRec
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBookingDetail() As cPlayLinkBookingDetRec()
            Get
                Return Me.m_arrBookingDetailField
            End Get
            Set
                Me.m_arrBookingDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cPlayLinkBookingDetRec
        
        ''' <summary>
        ''' A detail record is the element type of the detail arrays in both
        ''' cGetPlayLinkBookingsDetailResult and cGetPlayLinkBookingResult, so a change here alters
        ''' both replies.
        ''' </summary>
        Private m_lIDField As Long
        
        Private m_iItemTypeField As Integer
        
        Private m_lOffsetField As Long
        
        Private m_iQtyField As Integer
        
        ''' <summary>
        ''' The line value is a Double set independently of m_iQty; nothing here multiplies them, so
        ''' a quantity of 2 with a value of 7.5 leaves the meaning of 7.5 to the service.
        ''' </summary>
        Private m_dValueField As Double
        
        ''' <summary>
        ''' The property name is used exactly as spelled for the XML element, so correcting the
        ''' spelling on one side only would make the flag silently read as False.
        ''' </summary>
        Private m_bCommitedField As Boolean
        
        Private m_lClerkIDField As Long
        
        Private m_dtBusDateField As Date
        
        Private m_iUnitsField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Another 64-bit key kept apart from m_lID; this class enforces no relationship or
        ''' uniqueness between them.
        ''' </summary>
        Private m_lLineKeyField As Long
        
        '''<remarks/>
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iItemType() As Integer
            Get
                Return Me.m_iItemTypeField
            End Get
            Set
                Me.m_iItemTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dValue() As Double
            Get
                Return Me.m_dValueField
            End Get
            Set
                Me.m_dValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bCommited() As Boolean
            Get
                Return Me.m_bCommitedField
            End Get
            Set
                Me.m_bCommitedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtBusDate() As Date
            Get
                Return Me.m_dtBusDateField
            End Get
            Set
                Me.m_dtBusDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iUnits() As Integer
            Get
                Return Me.m_iUnitsField
            End Get
            Set
                Me.m_iUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLineKey() As Long
            Get
                Return Me.m_lLineKeyField
            End Get
            Set
                Me.m_lLineKeyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cGetPlayLinkBookingResult
        
        ''' <summary>
        ''' This flag is a separate element from m_objBooking; nothing here keeps them consistent,
        ''' so a caller should test the flag and also guard against a Nothing booking.
        ''' </summary>
        Private m_bBookingFoundField As Boolean
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The head record and detail array arrive together in one reply, but their linkage lives
        ''' only in the data, not in any reference held by this class.
        ''' </summary>
        Private m_objBookingField As cPlayLinkBookingHeadRec
        
        ''' <summary>
        ''' Nothing if the reply has no detail wrapper, or a zero-length array if the wrapper is
        ''' present but empty.
        ''' </summary>
        Private m_arrBookingDetailField() As cPlayLinkBookingDetRec
        
        '''<remarks/>
        Public Property m_bBookingFound() As Boolean
            Get
                Return Me.m_bBookingFoundField
            End Get
            Set
                Me.m_bBookingFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_objBooking() As cPlayLinkBookingHeadRec
            Get
                Return Me.m_objBookingField
            End Get
            Set
                Me.m_objBookingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBookingDetail() As cPlayLinkBookingDetRec()
            Get
                Return Me.m_arrBookingDetailField
            End Get
            Set
                Me.m_arrBookingDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkplaylinkservice.example/")>  _
    Public Class cGetPlayLinkBookingsResult
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Each entry is a full head record with no details attached; fetching the lines for one
        ''' booking needs a separate call returning a detail result.
        ''' </summary>
        Private m_arrBookingsField() As cPlayLinkBookingHeadRec
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBookings() As cPlayLinkBookingHeadRec()
            Get
                Return Me.m_arrBookingsField
            End Get
            Set
                Me.m_arrBookingsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values of the asynchronous call; only element zero is read, and
        ''' only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these arguments, typically the
        ''' client's completion callback when an asynchronous call ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancellation flag and the caller's user state,
            ' which is what RaiseExceptionIfNecessary later inspects.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException with the original failure as its inner exception if an
                ' error was stored; placing it first means a failed call surfaces its own
                ' exception, not an index or cast error.
                Me.RaiseExceptionIfNecessary
                ' Converting Nothing to Boolean yields False, so a results array whose first
                ' element is Nothing reads as False rather than throwing; for example, results
                ' {True} returns True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other completion arguments: the array is stored by reference
        ''' and is not inspected until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                ' Reading Result after a failed or cancelled ServiceTest call throws here, so
                ' handlers should check e.Error and e.Cancelled first if they want to avoid
                ' exceptions.
                Me.RaiseExceptionIfNecessary
                ' A reference-type cast, so a Nothing element returns Nothing, and an element of
                ' another type throws InvalidCastException.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPlayLinkBookingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetPlayLinkBookingsResult
            Get
                ' Every Result getter repeats this guard, so the first access after a failure
                ' always throws; caching the value is only possible after a successful read.
                Me.RaiseExceptionIfNecessary
                ' Returns the list result exactly as stored; its m_arrBookings may still be
                ' Nothing and needs its own check.
                Return CType(Me.results(0),cGetPlayLinkBookingsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPlayLinkBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetPlayLinkBookingResult
            Get
                ' Same guard: a cancelled GetPlayLinkBooking call raises InvalidOperationException
                ' here.
                Me.RaiseExceptionIfNecessary
                ' Even after a successful transport, the returned object can report a failure
                ' through m_eErrorCode or m_bBookingFound = False, which this getter does not
                ' inspect.
                Return CType(Me.results(0),cGetPlayLinkBookingResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPlayLinkBookingsDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetPlayLinkBookingsDetailResult
            Get
                ' Rethrows a stored transport or server failure before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' The cast targets the detail-only result; element zero is assumed to hold exactly
                ' that type.
                Return CType(Me.results(0),cGetPlayLinkBookingsDetailResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCheckInDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetCheckInDataResult
            Get
                ' Rethrows first, so a failed check-in data request never reaches the array access
                ' below.
                Me.RaiseExceptionIfNecessary
                ' The typed result's m_arrRecs may be Nothing or empty; both mean no records, and
                ' they need different checks.
                Return CType(Me.results(0),cGetCheckInDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandlePlayLinkCheckInCheckOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cHandlePlayLinkCheckInCheckOutResult
            Get
                ' Rethrows any stored failure of the check-in/check-out call before returning its
                ' status object.
                Me.RaiseExceptionIfNecessary
                ' The returned object has only status and message, so success must be read from
                ' its m_eErrorCode.
                Return CType(Me.results(0),cHandlePlayLinkCheckInCheckOutResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePlayLinkBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cUpdatePlayLinkBookingResult
            Get
                ' Same guard as the other completion arguments; a cancelled update call throws
                ' InvalidOperationException here, not a null result.
                Me.RaiseExceptionIfNecessary
                ' The update result bundles status, operation performed, header number, failure
                ' count and the booking record; each must be read separately, since none is
                ' derived from another here.
                Return CType(Me.results(0),cUpdatePlayLinkBookingResult)
            End Get
        End Property
    End Class
End Namespace
