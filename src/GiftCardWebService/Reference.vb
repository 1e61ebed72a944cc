' Defines the data a SOAP client exchanges with a gift card web service: six result classes that
' XmlSerializer fills from response XML, and eight AsyncCompletedEventArgs subclasses that deliver
' one result to the handler of an asynchronous call. Each result class holds public read/write
' properties over private fields and contains no logic, so every value comes from the response.
' Any element the response leaves out keeps its type's default. Each event args class stores one
' call's results array and returns element 0 as Result, typed as one of the result classes or as
' Boolean. Reading Result first rethrows any error or cancellation recorded for the call, so
' handlers check Error and Cancelled before reading it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GiftCardWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cRequestTokenResult
        
        ''' <summary>
        ''' XmlSerializer reads and writes the public properties below, not these private fields,
        ''' and uses each property name as its XML element name, so renaming a property stops it
        ''' matching the service's XML. The namespace in the class attribute also takes part in
        ''' matching; on a mismatch the elements are skipped without an error and the properties
        ''' keep their defaults.
        ''' </summary>
        Private m_szTokenField As String
        
        ''' <summary>
        ''' Date is a value type, so a response without an issue time leaves Date.MinValue
        ''' (#1/1/0001#) here, not Nothing; test against that value instead of IsNothing.
        ''' </summary>
        Private m_dtIssueTimeField As Date
        
        ''' <summary>
        ''' Nothing in this class links this duration to m_dtIssueTime, and no unit is applied here,
        ''' so any combination of the two is left to the caller; it reads 0 when the element is
        ''' absent.
        ''' </summary>
        Private m_iDurationField As Integer
        
        ''' <summary>
        ''' String fields like this one are Nothing, not "", when the element is absent, so calling
        ''' .Length or .Trim on them without a check throws NullReferenceException.
        ''' </summary>
        Private m_szIPField As String
        
        ''' <summary>
        ''' This class has no Boolean error flag, unlike the partner results, so this text is its
        ''' only error signal; Nothing here and a filled m_szToken is the success case.
        ''' </summary>
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_szToken() As String
            Get
                ' Every property in the six result classes passes straight to its backing field
                ' with no checks, so a value, including Nothing, comes back exactly as it was
                ' stored.
                Return Me.m_szTokenField
            End Get
            Set
                Me.m_szTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtIssueTime() As Date
            Get
                Return Me.m_dtIssueTimeField
            End Get
            Set
                Me.m_dtIssueTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDuration() As Integer
            Get
                Return Me.m_iDurationField
            End Get
            Set
                ' No setter in these classes enforces a range, so a negative duration or a day of
                ' 40 is stored unchanged and must be checked by whoever uses it.
                Me.m_iDurationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szIP() As String
            Get
                Return Me.m_szIPField
            End Get
            Set
                Me.m_szIPField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cPartnerReverseTransactionResult
        
        ''' <summary>
        ''' Each partner result carries the same four error members: m_bError, m_szError,
        ''' m_lErrorCode and m_bInvalidToken. No class keeps them consistent with one another, so
        ''' each is read exactly as received.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Long is 64-bit; narrowing it with CInt throws OverflowException for values past
        ''' 2,147,483,647, e.g. 3000000000.
        ''' </summary>
        Private m_lErrorCodeField As Long
        
        ''' <summary>
        ''' Separate from m_bError; False is also what an absent element yields, since Boolean
        ''' defaults to False.
        ''' </summary>
        Private m_bInvalidTokenField As Boolean
        
        Private m_szDataField As String
        
        Private m_szTransRefField As String
        
        ''' <summary>
        ''' An absent balance reads as 0.0, which cannot be told apart from a real zero balance, so
        ''' m_bError should be checked before this value is used.
        ''' </summary>
        Private m_dNewCashBalField As Double
        
        ''' <summary>
        ''' Same name and type as in cPartnerTransactionResult, but the two classes share no base
        ''' type, so code that handles both must read each one separately.
        ''' </summary>
        Private m_szClientTransIDField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
        Public Property m_lErrorCode() As Long
            Get
                Return Me.m_lErrorCodeField
            End Get
            Set
                Me.m_lErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTransRef() As String
            Get
                Return Me.m_szTransRefField
            End Get
            Set
                Me.m_szTransRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dNewCashBal() As Double
            Get
                Return Me.m_dNewCashBalField
            End Get
            Set
                Me.m_dNewCashBalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szClientTransID() As String
            Get
                Return Me.m_szClientTransIDField
            End Get
            Set
                Me.m_szClientTransIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cPartnerTransactionResult
        
        ''' <summary>
        ''' With 21 fields this is the widest result class; its first seven fields match
        ''' cPartnerReverseTransactionResult in name and order, but without a shared base an
        ''' instance cannot be passed where that type is expected.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lErrorCodeField As Long
        
        Private m_bInvalidTokenField As Boolean
        
        Private m_szDataField As String
        
        Private m_szTransRefField As String
        
        ''' <summary>
        ''' One of two balances in this class, the other being m_dCardBalance; nothing here relates
        ''' them or computes one from the other.
        ''' </summary>
        Private m_dNewCashBalField As Double
        
        Private m_szCurrencyCodeField As String
        
        ''' <summary>
        ''' Boolean, so False means either that no PIN is needed or that the element was missing.
        ''' </summary>
        Private m_bPinRequiredField As Boolean
        
        Private m_szMessageField As String
        
        ''' <summary>
        ''' The expiry date arrives as three separate Integers instead of one Date. All three are 0
        ''' when absent, so New Date(m_iExpireYear, m_iExpireMonth, m_iExpireDay) with 0, 0, 0
        ''' throws ArgumentOutOfRangeException. Month 2 with day 30 throws as well, so a caller
        ''' building a Date must validate first.
        ''' </summary>
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        ''' <summary>
        ''' The issue date uses the same three-Integer layout and the same zero-when-absent rule as
        ''' the expiry fields above.
        ''' </summary>
        Private m_iIssueDayField As Integer
        
        Private m_iIssueMonthField As Integer
        
        Private m_iIssueYearField As Integer
        
        ''' <summary>
        ''' False when the element is missing, same as a card not redeemed.
        ''' </summary>
        Private m_bRedeemedField As Boolean
        
        ''' <summary>
        ''' A third identifier beside m_szTransRef and m_szClientTransID; the class keeps all three
        ''' independent, with none derived from another.
        ''' </summary>
        Private m_szTransactionIdentificationIdField As String
        
        Private m_szClientTransIDField As String
        
        ''' <summary>
        ''' Kept as String, so leading zeros survive; converting it to a number would turn "012345"
        ''' into 12345.
        ''' </summary>
        Private m_szUPCField As String
        
        ''' <summary>
        ''' Holds its own value, separate from m_dNewCashBal; the two can differ in the same
        ''' response.
        ''' </summary>
        Private m_dCardBalanceField As Double
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
        Public Property m_lErrorCode() As Long
            Get
                Return Me.m_lErrorCodeField
            End Get
            Set
                Me.m_lErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTransRef() As String
            Get
                Return Me.m_szTransRefField
            End Get
            Set
                Me.m_szTransRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dNewCashBal() As Double
            Get
                Return Me.m_dNewCashBalField
            End Get
            Set
                Me.m_dNewCashBalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCurrencyCode() As String
            Get
                Return Me.m_szCurrencyCodeField
            End Get
            Set
                Me.m_szCurrencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPinRequired() As Boolean
            Get
                Return Me.m_bPinRequiredField
            End Get
            Set
                Me.m_bPinRequiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueDay() As Integer
            Get
                Return Me.m_iIssueDayField
            End Get
            Set
                Me.m_iIssueDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueMonth() As Integer
            Get
                Return Me.m_iIssueMonthField
            End Get
            Set
                Me.m_iIssueMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueYear() As Integer
            Get
                Return Me.m_iIssueYearField
            End Get
            Set
                Me.m_iIssueYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRedeemed() As Boolean
            Get
                Return Me.m_bRedeemedField
            End Get
            Set
                Me.m_bRedeemedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTransactionIdentificationId() As String
            Get
                Return Me.m_szTransactionIdentificationIdField
            End Get
            Set
                Me.m_szTransactionIdentificationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szClientTransID() As String
            Get
                Return Me.m_szClientTransIDField
            End Get
            Set
                Me.m_szClientTransIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUPC() As String
            Get
                Return Me.m_szUPCField
            End Get
            Set
                Me.m_szUPCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCardBalance() As Double
            Get
                Return Me.m_dCardBalanceField
            End Get
            Set
                Me.m_dCardBalanceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cPartnerCheckBalanceResult
        
        ''' <summary>
        ''' Shares the error members, split issue and expiry dates, currency code, PIN flag and UPC
        ''' with cPartnerTransactionResult. The balance is named m_dCashBal here rather than
        ''' m_dNewCashBal, so code copying between the two types must map that field by hand.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lErrorCodeField As Long
        
        Private m_bInvalidTokenField As Boolean
        
        Private m_szDataField As String
        
        ''' <summary>
        ''' An absent balance reads 0.0, the same as an empty card; m_bError tells the two apart
        ''' only if the service sets it.
        ''' </summary>
        Private m_dCashBalField As Double
        
        ''' <summary>
        ''' Same three-Integer date layout as cPartnerTransactionResult; 0 in any part means the
        ''' element was absent or the service sent 0, and New Date with a 0 month or day throws.
        ''' </summary>
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        Private m_iIssueDayField As Integer
        
        Private m_iIssueMonthField As Integer
        
        Private m_iIssueYearField As Integer
        
        ''' <summary>
        ''' A plain String with no check on format or length.
        ''' </summary>
        Private m_szCurrencyCodeField As String
        
        Private m_bPinRequiredField As Boolean
        
        ''' <summary>
        ''' False both for an inactive card and for a response without this element, since Boolean
        ''' defaults to False.
        ''' </summary>
        Private m_bActiveField As Boolean
        
        Private m_szUPCField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
        Public Property m_lErrorCode() As Long
            Get
                Return Me.m_lErrorCodeField
            End Get
            Set
                Me.m_lErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashBal() As Double
            Get
                Return Me.m_dCashBalField
            End Get
            Set
                Me.m_dCashBalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueDay() As Integer
            Get
                Return Me.m_iIssueDayField
            End Get
            Set
                Me.m_iIssueDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueMonth() As Integer
            Get
                Return Me.m_iIssueMonthField
            End Get
            Set
                Me.m_iIssueMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueYear() As Integer
            Get
                Return Me.m_iIssueYearField
            End Get
            Set
                Me.m_iIssueYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCurrencyCode() As String
            Get
                Return Me.m_szCurrencyCodeField
            End Get
            Set
                Me.m_szCurrencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPinRequired() As Boolean
            Get
                Return Me.m_bPinRequiredField
            End Get
            Set
                Me.m_bPinRequiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bActive() As Boolean
            Get
                Return Me.m_bActiveField
            End Get
            Set
                Me.m_bActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUPC() As String
            Get
                Return Me.m_szUPCField
            End Get
            Set
                Me.m_szUPCField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cWebServiceResult
        
        ''' <summary>
        ''' Errors here use the eGiftCardErrorCodes enum instead of a Boolean plus Long.
        ''' XmlSerializer maps the element text to an enum member by name and throws
        ''' InvalidOperationException if the text names no member, so the whole response fails to
        ''' read, not just this field.
        ''' </summary>
        Private m_eErrorCodeField As eGiftCardErrorCodes
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The payload stays a raw String with no parsing here, so any structure inside it is the
        ''' caller's to decode.
        ''' </summary>
        Private m_szDataField As String
        
        '''<remarks/>
        Public Property m_eErrorCode() As eGiftCardErrorCodes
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
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Class cServiceTestResult
        
        ''' <summary>
        ''' Uses the same eGiftCardErrorCodes type as cWebServiceResult in m_eErrorCode, so one
        ''' handler for that enum can serve both; the company and location checks each use an
        ''' eNumErrorStatus.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' Each status enum is paired with a String of the same stem: m_eCompanyError with
        ''' m_szCompanyError and m_eLocationError with m_szLocationError. Neither is set from the
        ''' other, so they can disagree.
        ''' </summary>
        Private m_eCompanyErrorField As eNumErrorStatus
        
        Private m_szCompanyErrorField As String
        
        Private m_eLocationErrorField As eNumErrorStatus
        
        Private m_szLocationErrorField As String
        
        ''' <summary>
        ''' An absent element reads as False, the same as credentials reported invalid.
        ''' </summary>
        Private m_bWebServiceCredentialsValidField As Boolean
        
        ''' <summary>
        ''' As in cWebServiceResult, unknown enum text in the response makes deserialization throw
        ''' instead of leaving a default here.
        ''' </summary>
        Private m_eErrorCodeField As eGiftCardErrorCodes
        
        '''<remarks/>
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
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
        
        '''<remarks/>
        Public Property m_eErrorCode() As eGiftCardErrorCodes
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        ''' Keeps the array passed to the constructor; only element 0 is ever read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these objects. The exception, cancelled
        ''' and userState arguments go to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, or InvalidOperationException when it was cancelled, so a failed
                ' call never reaches the array read below.
                Me.RaiseExceptionIfNecessary
                ' CType from Object unboxes the Boolean; if element 0 is Nothing, VB yields False,
                ' so a missing value looks the same as a False reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RequestTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same pattern as KeepAliveCompletedEventArgs, but element 0 is read as
        ''' cRequestTokenResult.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRequestTokenResult
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to a class returns Nothing when element 0 is Nothing and throws
                ' InvalidCastException if it holds some other type, so test for Nothing before
                ' reading m_szToken.
                Return CType(Me.results(0),cRequestTokenResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckCompanyCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Boolean shape as KeepAliveCompletedEventArgs, but the two share only the
        ''' AsyncCompletedEventArgs base, so one handler signature cannot take both as the same
        ''' type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must exist: an empty array throws IndexOutOfRangeException and a
                ' Nothing array throws NullReferenceException, both after the error check has
                ' passed.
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
        
        ''' <summary>
        ''' Wraps the test reply; the result's m_eErrorCode and the event's Error are separate
        ''' channels, one from the response and one from the call itself.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A non-null Error has already thrown above, so reaching this line means the call
                ' finished and the reply sits in element 0.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GiftCardProcCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The result type is cWebServiceResult, whose name differs from this class's stem, so the
        ''' cast succeeds only if element 0 really is that type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cWebServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A returned object can still hold a service-side error in m_eErrorCode and
                ' m_szError, separate from the Error property checked above.
                Return CType(Me.results(0),cWebServiceResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PartnerCheckBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Delivers the balance-query reply, so handlers get the cPartnerCheckBalanceResult fields
        ''' through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cPartnerCheckBalanceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' After the cast, m_bError and m_bInvalidToken still need checking, since a
                ' completed call can carry a failure reported by the service.
                Return CType(Me.results(0),cPartnerCheckBalanceResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PartnerTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Delivers a cPartnerTransactionResult; the event's Error covers transport or call
        ''' failures, while m_bError inside the result covers failures the service reports.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cPartnerTransactionResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if element 0 is Nothing, so reading m_dNewCashBal on the result
                ' needs a Nothing check first.
                Return CType(Me.results(0),cPartnerTransactionResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PartnerReverseTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Delivers a cPartnerReverseTransactionResult in the same way as the other event args
        ''' classes, differing only in the cast.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cPartnerReverseTransactionResult
            Get
                Me.RaiseExceptionIfNecessary
                ' As with every Result here, each read repeats the error check and the cast, so
                ' store the value once when it is used many times.
                Return CType(Me.results(0),cPartnerReverseTransactionResult)
            End Get
        End Property
    End Class
    
End Namespace
