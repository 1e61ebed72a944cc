Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cLocationSalesResult

        ''' <summary>
        ''' XmlSerializer maps each public read/write property to an element of the same name and
        ''' writes them in declaration order. Renaming or reordering these properties changes the
        ''' XML and stops it matching the service. Additions belong in a separate partial class
        ''' file, because updating the web reference rewrites this one.
        ''' </summary>
        Private m_szLocationField As String

        ''' <summary>
        ''' Integer maps to xs:int. A wire value outside the Int32 range fails deserialization of
        ''' the whole response instead of being truncated.
        ''' </summary>
        Private m_iTillNoField As Integer

        ''' <summary>
        ''' An absent element leaves a value-type field at its default, so 0 here cannot be told
        ''' apart from a missing value.
        ''' </summary>
        Private m_dPLUValueField As Double

        ''' <summary>
        ''' Double maps to xs:double, so the serializer accepts INF, -INF and NaN here as well as
        ''' ordinary decimal text. As with m_dPLUValueField, an absent element leaves 0, which reads
        ''' the same as a 0 that was sent.
        ''' </summary>
        Private m_dTimeZoneValField As Double

        ''' <summary>
        ''' The serializer skips unrecognised elements without error, including ones in a namespace
        ''' other than the XmlType namespace above. The property then keeps its default, so a
        ''' namespace mismatch shows up as empty data, not as an exception.
        ''' </summary>
        Public Property m_szLocation() As String
            Get
                ' Returns the stored string itself. A missing element gives Nothing, while an
                ' element that is present but empty gives an empty string, so the two cases can be
                ' told apart.
                Return Me.m_szLocationField
            End Get
            Set
                ' XmlSerializer assigns through this setter while it reads each response. A check
                ' added here runs once for every received element, and any exception it throws
                ' stops deserialization of the whole reply. Setting Nothing makes the serializer
                ' leave the element out when it writes.
                Me.m_szLocationField = value
            End Set
        End Property

        ''' <summary>
        ''' The accessors are marked DebuggerStepThrough, so stepping into them from calling code
        ''' steps over them.
        ''' </summary>
        Public Property m_iTillNo() As Integer
            Get
                ' Any Int32 is stored as received, including negatives and 0. Nothing here limits
                ' the range or checks the value against a known set.
                Return Me.m_iTillNoField
            End Get
            Set
                Me.m_iTillNoField = value
            End Set
        End Property

        ''' <summary>
        ''' Double is binary floating point, so a decimal amount is held only approximately. For
        ''' example, adding 0.1 and 0.2 gives 0.30000000000000004, so totals built from these values
        ''' can miss the expected decimal in exact comparisons.
        ''' </summary>
        Public Property m_dPLUValue() As Double
            Get
                Return Me.m_dPLUValueField
            End Get
            Set
                Me.m_dPLUValueField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes a Double with round-trip formatting, so the text it sends parses
        ''' back to exactly the same Double.
        ''' </summary>
        Public Property m_dTimeZoneVal() As Double
            Get
                Return Me.m_dTimeZoneValField
            End Get
            Set
                Me.m_dTimeZoneValField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cGetSalesTotalsResult

        ''' <summary>
        ''' This type reports failure through a flag and a text rather than a cErrorResult. Code
        ''' that handles m_objError on the other results does not cover it.
        ''' </summary>
        Private m_bErrorField As Boolean

        ''' <summary>
        ''' Read from its own element, separately from m_bErrorField. Nothing here requires text
        ''' when the flag is True or forbids text when it is False.
        ''' </summary>
        Private m_szErrorField As String

        ''' <summary>
        ''' Nothing when the response has no element for it, so check before iterating.
        ''' </summary>
        Private m_arrResultsField() As cLocationSalesResult

        ''' <summary>
        ''' Reads False both when the service reports no error and when the flag element is missing.
        ''' False alone therefore does not show that the service answered normally.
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
        ''' An absent wrapper element leaves Nothing, while a wrapper with no items gives a
        ''' zero-length array, so callers can meet both cases. Items keep their XML order, and the
        ''' setter stores the given array by reference without copying it.
        ''' </summary>
        Public Property m_arrResults() As cLocationSalesResult()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cUpdateTotalsResult

        ''' <summary>
        ''' Returned by the order status, receipt printed, stock level, multi stock level and
        ''' keyboard allocation calls. A field added, renamed or retyped here reaches all five
        ''' completions.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        Private m_bAPITriggeredField As Boolean

        ''' <summary>
        ''' Enums travel as member names. Text that names no member of eNumAcceptStatus fails
        ''' deserialization of the response. An absent element leaves the value at 0, which may
        ''' match no member.
        ''' </summary>
        Private m_eNumAcceptStatusField As eNumAcceptStatus

        ''' <summary>
        ''' Nothing unless the response carries an error element. Test for Nothing before reading
        ''' its members.
        ''' </summary>
        Public Property m_objError() As cErrorResult
            Get
                ' Returns the same cErrorResult instance on every read, so changes made through
                ' one reference are seen by all code holding this result.
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean elements accept true, false, 1 or 0. Any other text fails deserialization; an
        ''' absent element reads as False.
        ''' </summary>
        Public Property m_bAPITriggered() As Boolean
            Get
                Return Me.m_bAPITriggeredField
            End Get
            Set
                Me.m_bAPITriggeredField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any integer cast to eNumAcceptStatus. Serializing a value that
        ''' matches no member throws, because the serializer has no name to write for it.
        ''' </summary>
        Public Property m_eNumAcceptStatus() As eNumAcceptStatus
            Get
                Return Me.m_eNumAcceptStatusField
            End Get
            Set
                Me.m_eNumAcceptStatusField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cUpdateRefundURLResult

        ''' <summary>
        ''' SerializableAttribute lets binary formatters save this type by its private fields.
        ''' Renaming those fields breaks data already saved that way, even though the XML is
        ''' unaffected.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Each string here stays Nothing when its element is absent. Test for Nothing before use.
        ''' </summary>
        Private m_szRefundURLField As String

        ''' <summary>
        ''' When absent on the wire, this stays at the enum's zero value: whichever eAuthType member
        ''' equals 0, or an unnamed 0 if none does.
        ''' </summary>
        Private m_eAuthTypeField As eAuthType

        ''' <summary>
        ''' m_szAuthVal1 and m_szAuthVal2 are independent strings. Which of them eAuthType calls for
        ''' is not decided anywhere in this type.
        ''' </summary>
        Private m_szAuthVal1Field As String

        Private m_szAuthVal2Field As String

        Private m_szCompanyCodeField As String

        ''' <summary>
        ''' Held as a String rather than a Guid, so text in any format is accepted on read, and no
        ''' parsing or format check happens here.
        ''' </summary>
        Private m_szAppGuidField As String

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, not Uri, so a malformed or relative address passes through unchanged.
        ''' Any checking happens only where the value is used.
        ''' </summary>
        Public Property m_szRefundURL() As String
            Get
                Return Me.m_szRefundURLField
            End Get
            Set
                Me.m_szRefundURLField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same enum rules as m_eNumAcceptStatus: names on the wire, an unknown name
        ''' fails the reply, and an undefined value fails serialization.
        ''' </summary>
        Public Property m_eAuthType() As eAuthType
            Get
                Return Me.m_eAuthTypeField
            End Get
            Set
                Me.m_eAuthTypeField = value
            End Set
        End Property

        Public Property m_szAuthVal1() As String
            Get
                Return Me.m_szAuthVal1Field
            End Get
            Set
                Me.m_szAuthVal1Field = value
            End Set
        End Property

        Public Property m_szAuthVal2() As String
            Get
                Return Me.m_szAuthVal2Field
            End Get
            Set
                Me.m_szAuthVal2Field = value
            End Set
        End Property

        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
            End Set
        End Property

        Public Property m_szAppGuid() As String
            Get
                Return Me.m_szAppGuidField
            End Get
            Set
                Me.m_szAppGuidField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cUpdateNotificationSettingsResult

        ''' <summary>
        ''' Carries the same URL and auth header fields as cNotifyMsg and cGetSubscriptionResult.
        ''' The three are separate types, so a field added to one is not added to the others.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Follows the same string rules as the refund address: there is no format check, and the
        ''' value is Nothing when the element is absent.
        ''' </summary>
        Private m_szURLField As String

        ''' <summary>
        ''' The header name and its value are separate elements. Either can arrive without the
        ''' other, so each is tested on its own.
        ''' </summary>
        Private m_szAuthHeaderField As String

        Private m_szAuthValueField As String

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored reference. Nothing here trims or normalises the text, so trailing
        ''' spaces sent by the service are kept.
        ''' </summary>
        Public Property m_szURL() As String
            Get
                Return Me.m_szURLField
            End Get
            Set
                Me.m_szURLField = value
            End Set
        End Property

        Public Property m_szAuthHeader() As String
            Get
                Return Me.m_szAuthHeaderField
            End Get
            Set
                Me.m_szAuthHeaderField = value
            End Set
        End Property

        Public Property m_szAuthValue() As String
            Get
                Return Me.m_szAuthValueField
            End Get
            Set
                Me.m_szAuthValueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cNotifyMsg

        ''' <summary>
        ''' Arrives as the items of cGetSubscriptionResult.m_arrMsg. Each item is deserialized
        ''' independently, so fields absent from one message keep their defaults there only.
        ''' </summary>
        Private m_iTrysField As Integer

        Private m_szURLField As String

        Private m_szAuthHeaderField As String

        Private m_szAuthValueField As String

        ''' <summary>
        ''' Date is written as xs:dateTime. Utc values end in Z, Local values carry an offset and
        ''' Unspecified values carry neither. Set the Kind before sending if the receiver compares
        ''' times. An absent element reads back as Date.MinValue.
        ''' </summary>
        Private m_dtStartTimeField As Date

        ''' <summary>
        ''' Kept apart from m_iTrysField and m_szLastErrorField. A message may carry Completed as
        ''' True together with a nonzero try count or leftover error text, and nothing here
        ''' reconciles them.
        ''' </summary>
        Private m_bCompletedField As Boolean

        ''' <summary>
        ''' Stored as one opaque string. The serializer escapes &amp;, &lt; and &gt; on write and
        ''' restores them on read, so the text round-trips unchanged, but any structure inside it is
        ''' neither parsed nor checked here.
        ''' </summary>
        Private m_szParamsField As String

        ''' <summary>
        ''' No range check applies: a negative position, or one past the end of any data, is stored
        ''' exactly as sent.
        ''' </summary>
        Private m_iFromPosField As Integer

        ''' <summary>
        ''' Typed as the enumAPIFunction enum, so it follows the same name-based rules as
        ''' m_arrAPIAccessLevels in cLogonResult.
        ''' </summary>
        Private m_eAPIAccessLevelField As enumAPIFunction

        Private m_szLocationField As String

        ''' <summary>
        ''' Typed as the enum eAppID despite the i prefix, so it is written as a member name.
        ''' Numeric text on the wire is not a member name and fails deserialization.
        ''' </summary>
        Private m_iLogIDField As eAppID

        Private m_szLastErrorField As String

        ''' <summary>
        ''' A plain Integer with no mapping to a fixed set of codes. Any Int32 is kept, and 0 also
        ''' stands for an absent element.
        ''' </summary>
        Private m_iLastStatusField As Integer

        ''' <summary>
        ''' Integer defaults to 0 when absent, so a message that never carried this element reads
        ''' the same as one with a zero count.
        ''' </summary>
        Public Property m_iTrys() As Integer
            Get
                Return Me.m_iTrysField
            End Get
            Set
                Me.m_iTrysField = value
            End Set
        End Property

        Public Property m_szURL() As String
            Get
                Return Me.m_szURLField
            End Get
            Set
                Me.m_szURLField = value
            End Set
        End Property

        Public Property m_szAuthHeader() As String
            Get
                Return Me.m_szAuthHeaderField
            End Get
            Set
                Me.m_szAuthHeaderField = value
            End Set
        End Property

        Public Property m_szAuthValue() As String
            Get
                Return Me.m_szAuthValueField
            End Get
            Set
                Me.m_szAuthValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a Date keeps its Kind, and the Kind sets what is written. For example, 09:00
        ''' as Local in a +01:00 zone is written with +01:00, meaning 08:00 UTC, while 09:00 as Utc
        ''' is written with Z, an instant one hour later.
        ''' </summary>
        Public Property m_dtStartTime() As Date
            Get
                Return Me.m_dtStartTimeField
            End Get
            Set
                Me.m_dtStartTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this type sets this flag from m_iTrys or m_szLastError. It holds only what
        ''' the message carried.
        ''' </summary>
        Public Property m_bCompleted() As Boolean
            Get
                Return Me.m_bCompletedField
            End Get
            Set
                Me.m_bCompletedField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the text exactly as received: Nothing when the element is absent, and empty when
        ''' it was sent empty.
        ''' </summary>
        Public Property m_szParams() As String
            Get
                Return Me.m_szParamsField
            End Get
            Set
                Me.m_szParamsField = value
            End Set
        End Property

        Public Property m_iFromPos() As Integer
            Get
                Return Me.m_iFromPosField
            End Get
            Set
                Me.m_iFromPosField = value
            End Set
        End Property

        Public Property m_eAPIAccessLevel() As enumAPIFunction
            Get
                Return Me.m_eAPIAccessLevelField
            End Get
            Set
                Me.m_eAPIAccessLevelField = value
            End Set
        End Property

        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property

        Public Property m_iLogID() As eAppID
            Get
                Return Me.m_iLogIDField
            End Get
            Set
                Me.m_iLogIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the error text only as it was sent. Nothing in this type clears it when
        ''' m_bCompleted is True.
        ''' </summary>
        Public Property m_szLastError() As String
            Get
                Return Me.m_szLastErrorField
            End Get
            Set
                Me.m_szLastErrorField = value
            End Set
        End Property

        Public Property m_iLastStatus() As Integer
            Get
                Return Me.m_iLastStatusField
            End Get
            Set
                Me.m_iLastStatusField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cGetSubscriptionResult

        ''' <summary>
        ''' Two separate error channels: m_objError, and m_bRequestError with m_szRequestError.
        ''' Checking one does not cover the other.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        Private m_szURLField As String

        Private m_szAuthHeaderField As String

        Private m_szAuthValueField As String

        Private m_bRequestErrorField As Boolean

        ''' <summary>
        ''' The text that goes with the request-error flag. It is read separately from the flag, so
        ''' either one can be present alone.
        ''' </summary>
        Private m_szRequestErrorField As String

        ''' <summary>
        ''' A separate field from m_szCompanyCode in cUpdateRefundURLResult. The two are not linked,
        ''' so each response brings its own copy.
        ''' </summary>
        Private m_szCompanyCodeField As String

        ''' <summary>
        ''' Long maps to xs:long. Nothing in this type ties it to the length of m_arrMsg, so do not
        ''' use either one to size or index the other.
        ''' </summary>
        Private m_lPendingNotificationsField As Long

        ''' <summary>
        ''' Nothing when no message element arrives. Check before iterating, even when
        ''' m_lPendingNotifications is above 0.
        ''' </summary>
        Private m_arrMsgField() As cNotifyMsg

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_szURL() As String
            Get
                Return Me.m_szURLField
            End Get
            Set
                Me.m_szURLField = value
            End Set
        End Property

        Public Property m_szAuthHeader() As String
            Get
                Return Me.m_szAuthHeaderField
            End Get
            Set
                Me.m_szAuthHeaderField = value
            End Set
        End Property

        Public Property m_szAuthValue() As String
            Get
                Return Me.m_szAuthValueField
            End Get
            Set
                Me.m_szAuthValueField = value
            End Set
        End Property

        Public Property m_bRequestError() As Boolean
            Get
                Return Me.m_bRequestErrorField
            End Get
            Set
                Me.m_bRequestErrorField = value
            End Set
        End Property

        Public Property m_szRequestError() As String
            Get
                Return Me.m_szRequestErrorField
            End Get
            Set
                Me.m_szRequestErrorField = value
            End Set
        End Property

        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' xs:long covers the full Int64 range, and text beyond it fails the whole response rather
        ''' than being clamped. A negative count is stored as sent.
        ''' </summary>
        Public Property m_lPendingNotifications() As Long
            Get
                Return Me.m_lPendingNotificationsField
            End Get
            Set
                Me.m_lPendingNotificationsField = value
            End Set
        End Property

        ''' <summary>
        ''' One cNotifyMsg is built for each item element in document order, so index 0 is the first
        ''' message in the reply. The setter keeps the array reference it is given.
        ''' </summary>
        Public Property m_arrMsg() As cNotifyMsg()
            Get
                Return Me.m_arrMsgField
            End Get
            Set
                Me.m_arrMsgField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cActivateLoyaltyCardResult

        ''' <summary>
        ''' Absent elements leave m_lOldCustomerNo, m_lOldPoints and m_dOldCashValue at 0. A zero
        ''' can therefore mean missing rather than a real zero balance.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Long maps to xs:long, so customer numbers up to Int64.MaxValue fit. A wider value fails
        ''' the reply.
        ''' </summary>
        Private m_lOldCustomerNoField As Long

        ''' <summary>
        ''' Nothing when absent, and an empty string when the element was present but empty.
        ''' </summary>
        Private m_szActivationCodeField As String

        Private m_lOldPointsField As Long

        ''' <summary>
        ''' Double, so cash amounts round the same way m_dPLUValue does, and exact decimal cents are
        ''' not guaranteed.
        ''' </summary>
        Private m_dOldCashValueField As Double

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_lOldCustomerNo() As Long
            Get
                Return Me.m_lOldCustomerNoField
            End Get
            Set
                Me.m_lOldCustomerNoField = value
            End Set
        End Property

        Public Property m_szActivationCode() As String
            Get
                Return Me.m_szActivationCodeField
            End Get
            Set
                Me.m_szActivationCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Points and cash value are read independently. Nothing here derives one from the other.
        ''' </summary>
        Public Property m_lOldPoints() As Long
            Get
                Return Me.m_lOldPointsField
            End Get
            Set
                Me.m_lOldPointsField = value
            End Set
        End Property

        Public Property m_dOldCashValue() As Double
            Get
                Return Me.m_dOldCashValueField
            End Get
            Set
                Me.m_dOldCashValueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cLogonResult

        ''' <summary>
        ''' Nothing here ties m_dtTokenExpire to m_lTokenHours; both are taken exactly as sent. The
        ''' Date Kind notes for cNotifyMsg.m_dtStartTime apply to the expiry too.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' The token text is kept as received. Nothing in this type checks its format, trims it or
        ''' compares it with m_dtTokenExpire.
        ''' </summary>
        Private m_szTokenField As String

        ''' <summary>
        ''' A plain count with no unit conversion: 24 reads back as 24, not as a TimeSpan, and
        ''' nothing adds it to a start time.
        ''' </summary>
        Private m_lTokenHoursField As Long

        ''' <summary>
        ''' An absent element leaves Date.MinValue, which is earlier than any real time. A test such
        ''' as Now greater than the expiry therefore treats a missing expiry as already expired.
        ''' </summary>
        Private m_dtTokenExpireField As Date

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Like the other address fields, held as a plain String with no Uri parsing.
        ''' </summary>
        Private m_szNotificationURLField As String

        ''' <summary>
        ''' Nothing when the response sends no access levels element. Guard before searching it for
        ''' a function.
        ''' </summary>
        Private m_arrAPIAccessLevelsField() As enumAPIFunction

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_szToken() As String
            Get
                Return Me.m_szTokenField
            End Get
            Set
                Me.m_szTokenField = value
            End Set
        End Property

        Public Property m_lTokenHours() As Long
            Get
                Return Me.m_lTokenHoursField
            End Get
            Set
                Me.m_lTokenHoursField = value
            End Set
        End Property

        Public Property m_dtTokenExpire() As Date
            Get
                Return Me.m_dtTokenExpireField
            End Get
            Set
                Me.m_dtTokenExpireField = value
            End Set
        End Property

        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property

        Public Property m_szNotificationURL() As String
            Get
                Return Me.m_szNotificationURLField
            End Get
            Set
                Me.m_szNotificationURLField = value
            End Set
        End Property

        ''' <summary>
        ''' Each item must name a member of enumAPIFunction, and one unknown name fails the whole
        ''' reply, not just that item. Items keep their XML order, and a zero-length array is
        ''' distinct from Nothing.
        ''' </summary>
        Public Property m_arrAPIAccessLevels() As enumAPIFunction()
            Get
                Return Me.m_arrAPIAccessLevelsField
            End Get
            Set
                Me.m_arrAPIAccessLevelsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/WebOrdersAPI/")>  _
    Partial Public Class cServiceTestResult

        ''' <summary>
        ''' Declared version first and error second, so XmlSerializer writes and expects them in
        ''' that order.
        ''' </summary>
        Private m_szVersionField As String

        ''' <summary>
        ''' Nothing when the reply has no error element, even when m_szVersion is present.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Returns the version text unparsed. Comparing versions as strings orders them character
        ''' by character, so "1.10" sorts before "1.9".
        ''' </summary>
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                Me.m_szVersionField = value
            End Set
        End Property

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PopulateJournalForWebOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the output values of the completed call. Result reads only slot 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. The array is kept by
        ''' reference, not copied, so later writes to it by its creator show up through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the exception, cancelled flag and user state that
            ' RaiseExceptionIfNecessary and UserState read later.
            MyBase.New(exception, cancelled, userState)
            ' Stored with no Nothing or length check. A Nothing array or an empty one shows up
            ' only when Result is read after a successful call, as a NullReferenceException or an
            ' IndexOutOfRangeException.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As PopulateJournalForWebOrdersResult
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled. Result
                ' may therefore be read only after Error and Cancelled have been checked. The
                ' check runs before the index, so a failed call surfaces its own exception rather
                ' than an index or cast error.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the web method's return value. CType gives Nothing when the slot is
                ' Nothing and throws InvalidCastException when the slot holds any other type.
                Return CType(Me.results(0),PopulateJournalForWebOrdersResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same layout as in PopulateJournalForWebOrdersCompletedEventArgs; slot 0 is expected to
        ''' hold a cServiceTestResult.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so code in another assembly can read these arguments but cannot create them, for
        ''' example in a test, without InternalsVisibleTo.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cServiceTestResult
            Get
                ' When both an error and a cancellation are recorded, the error check runs first,
                ' so the caller sees the TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A reply whose m_objError is set still completes without an exception. This line
                ' then returns normally, and the failure shows only in the returned object.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LogonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' VB requires MyBase.New as the first statement of a constructor, so the base state is set
        ''' before the results array is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Nothing is cached. Each read repeats the check and the cast but returns the same object
        ''' from the array, so edits made through one read show in the next.
        ''' </summary>
        Public ReadOnly Property Result() As cLogonResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed logon reported through m_objError is returned here just like a success.
                ' m_szToken then holds whatever the reply carried, possibly Nothing.
                Return CType(Me.results(0),cLogonResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ActivateLoyaltyCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the same cActivateLoyaltyCardResult on each read. Its old balances reading 0 may
        ''' mean the elements were absent, as noted on that type.
        ''' </summary>
        Public ReadOnly Property Result() As cActivateLoyaltyCardResult
            Get
                Me.RaiseExceptionIfNecessary
                ' When slot 0 is Nothing, CType returns Nothing without error, so Result itself
                ' can be Nothing even after RaiseExceptionIfNecessary passes.
                Return CType(Me.results(0),cActivateLoyaltyCardResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSubscriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned cGetSubscriptionResult can carry both a request error and messages. This
        ''' property returns it whole without looking at either.
        ''' </summary>
        Public ReadOnly Property Result() As cGetSubscriptionResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast fails only when slot 0 holds an object of an unrelated type. A type
                ' derived from cGetSubscriptionResult would pass.
                Return CType(Me.results(0),cGetSubscriptionResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateWebOrdersNotificationSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' cUpdateNotificationSettingsResult shares field names with cGetSubscriptionResult but is
        ''' a distinct type, so neither can be cast to the other.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateNotificationSettingsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateNotificationSettingsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateRefundURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned object carries the auth values together with the refund address. This
        ''' property hands them out without copying, so all callers share one instance.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateRefundURLResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateRefundURLResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateWebOrdersStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' cUpdateTotalsResult is shared by five completion types, so a change to it changes what
        ''' each of them returns.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' m_eNumAcceptStatus on the returned object stays at its zero value when the reply
                ' omits it, so an absent status reads the same as status 0.
                Return CType(Me.results(0),cUpdateTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSalesTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned cGetSalesTotalsResult reports service failures through m_bError rather than
        ''' m_objError, so code written for the other results reads the wrong member here.
        ''' </summary>
        Public ReadOnly Property Result() As cGetSalesTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' m_arrResults inside the returned object can be Nothing or empty even when
                ' m_bError is False.
                Return CType(Me.results(0),cGetSalesTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FixWebOrderDoubleJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Same result type as FixWebOrderSalesCompletedEventArgs. A change to
        ''' cFixWebOrderSalesResult affects both calls.
        ''' </summary>
        Public ReadOnly Property Result() As cFixWebOrderSalesResult
            Get
                ' The result is returned as it is after the check. No field of it is inspected, so
                ' any failure reported inside it has to be read from the object.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cFixWebOrderSalesResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompareWebOrderSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' CType checks the runtime type here. If the slot holds a different result type,
        ''' InvalidCastException is thrown on this read, not when the arguments were built.
        ''' </summary>
        Public ReadOnly Property Result() As cCompareWebOrderSalesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCompareWebOrderSalesResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FixWebOrderSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Shares cFixWebOrderSalesResult with FixWebOrderDoubleJournalCompletedEventArgs.
        ''' </summary>
        Public ReadOnly Property Result() As cFixWebOrderSalesResult
            Get
                ' Uses the same check-then-cast sequence as
                ' FixWebOrderDoubleJournalCompletedEventArgs. Because both return
                ' cFixWebOrderSalesResult, a handler written for one compiles against the other's
                ' Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cFixWebOrderSalesResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateAtStoreStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Unlike the five status and stock update calls, this one returns its own type,
        ''' cUpdateAtStoreStatusResult, so a change to cUpdateTotalsResult does not reach it.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateAtStoreStatusResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateAtStoreStatusResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateReceiptPrintedStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Same result type and contract as UpdateWebOrdersStatusCompletedEventArgs.Result.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The object comes straight from slot 0, not a copy, as with every other Result
                ' here.
                Return CType(Me.results(0),cUpdateTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdatePluStockLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Stock level updates also return cUpdateTotalsResult, so m_bAPITriggered and
        ''' m_eNumAcceptStatus come back on stock replies with the same defaults when absent.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdatePluKeyboardAllocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Keyboard allocation shares the same return type. Its Result carries m_objError, which is
        ''' Nothing when the reply has no error element.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateMultiPluStockLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Multi stock level shares its result type with the single stock level call, so a handler
        ''' reads Result from either one in the same way.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateTotalsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateTotalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns cGetLocationsResult after the error and cancel checks. The cast throws
        ''' InvalidCastException if slot 0 holds anything else.
        ''' </summary>
        Public ReadOnly Property Result() As cGetLocationsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLocationsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAdjustmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The constructor keeps the array by reference, so replacing slot 0 after construction
        ''' changes what this returns.
        ''' </summary>
        Public ReadOnly Property Result() As cGetAdjustmentsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetAdjustmentsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMediasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each read of Result repeats RaiseExceptionIfNecessary. Reading it twice for a failed
        ''' call throws twice, with a new TargetInvocationException each time.
        ''' </summary>
        Public ReadOnly Property Result() As cGetMediasResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetMediasResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPriceLevelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the cGetPriceLevelsResult held in slot 0, or Nothing when that slot is empty.
        ''' </summary>
        Public ReadOnly Property Result() As cGetPriceLevelsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetPriceLevelsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Like the other completion types, its only state is the results array and what the base
        ''' class stores.
        ''' </summary>
        Public ReadOnly Property Result() As cGetCompanyDetailsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' No conversion takes place for this reference type, so the returned object is the
                ' same instance that was placed in the array.
                Return CType(Me.results(0),cGetCompanyDetailsResult)
            End Get
        End Property
    End Class

End Namespace
