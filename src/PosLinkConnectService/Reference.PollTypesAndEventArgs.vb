' Defines the XML message types of a web service and the event-argument wrappers that deliver its
' results from asynchronous calls. The data classes are property bags that XmlSerializer fills
' from, or writes to, elements in the service's XML namespace, so their public property names and
' types fix the wire format. When an asynchronous call finishes, its raw results array, any
' exception, the cancel flag and the caller's state object go into one of the CompletedEventArgs
' classes. Reading that wrapper's Result first rethrows a recorded failure or cancellation, then
' casts the first array element to the matching result type. Several operations share one result
' type, so the wrapper class, not the result type, shows which call completed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkConnectService
    
    ''' <summary>
    ''' Serializable lets the private backing fields travel through .NET runtime serialization,
    ''' DebuggerStepThrough makes the debugger step over these accessors, and XmlType puts the type
    ''' in the service's namespace; elements arriving in any other namespace are skipped on read,
    ''' leaving the matching properties at their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cUpdateOrderResult
        
        ''' <summary>
        ''' Starts False, so a reply that omits this element reads as success; callers cannot tell
        ''' "no error" from "flag not sent".
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Stays Nothing when the reply has no such element, so check for Nothing before calling
        ''' string members such as Length or Trim.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Long is 64-bit in Visual Basic; with Option Strict Off an implicit assignment into an
        ''' Integer compiles, but a value such as 3000000000 then throws OverflowException at run
        ''' time.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' XmlSerializer writes an enum as its member name, and reading a name the enum lacks
        ''' throws InvalidOperationException for the whole reply, so eTransType must hold every
        ''' value the service can send.
        ''' </summary>
        Private m_eTypeField As eTransType
        
        ''' <summary>
        ''' Kept as text rather than a Guid, so no format check happens during deserialization;
        ''' parse it wherever a Guid value is needed and expect the parse to fail on bad text.
        ''' </summary>
        Private m_szTransGUIDField As String
        
        ''' <summary>
        ''' Integer is 32-bit; a missing element leaves zero, which reads the same as a real zero.
        ''' </summary>
        Private m_iTransPOSField As Integer
        
        ''' <summary>
        ''' Same enum rule as m_eType: an unknown member name in the reply makes deserialization
        ''' throw.
        ''' </summary>
        Private m_eRefundStatusField As eRefundType
        
        ''' <summary>
        ''' Enum-typed like the two above, with the same rule for names the enum does not define.
        ''' </summary>
        Private m_eSalesModeField As eTransactionSaleMode
        
        ''' <summary>
        ''' The order travels as a JSON string inside an XML element; XmlSerializer escapes
        ''' characters such as &lt; and &amp; on write and restores them on read, treating the text
        ''' as opaque, so parsing the JSON is left to the caller.
        ''' </summary>
        Private m_szOrderJSONField As String
        
        ''' <summary>
        ''' Each public read/write property becomes a child element named exactly as the property,
        ''' so renaming one changes the expected element name and the value then silently stays at
        ''' its default when a reply is read.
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
        ''' Exposes the 64-bit offset unchanged; the getter and setter add no range check.
        ''' </summary>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_eType() As eTransType
            Get
                Return Me.m_eTypeField
            End Get
            Set
                Me.m_eTypeField = value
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
        
        Public Property m_iTransPOS() As Integer
            Get
                Return Me.m_iTransPOSField
            End Get
            Set
                Me.m_iTransPOSField = value
            End Set
        End Property
        
        Public Property m_eRefundStatus() As eRefundType
            Get
                Return Me.m_eRefundStatusField
            End Get
            Set
                Me.m_eRefundStatusField = value
            End Set
        End Property
        
        Public Property m_eSalesMode() As eTransactionSaleMode
            Get
                Return Me.m_eSalesModeField
            End Get
            Set
                Me.m_eSalesModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property replaces the whole JSON text; nothing here merges or validates it.
        ''' </summary>
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same members, types and order as cUpdateOrderResult, but a distinct type: an instance of one
    ''' cannot be cast to the other, so code that handles both must copy the fields across or be
    ''' written once per type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cAddOrderResult
        
        ''' <summary>
        ''' Defaults to False, like its counterpart in cUpdateOrderResult, so an omitted element
        ''' reads as success.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' 64-bit field; see the overflow note on the cUpdateOrderResult offset, which applies here
        ''' too.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' An unknown eTransType name in the reply throws during deserialization, so the enum must
        ''' match the service's values.
        ''' </summary>
        Private m_eTypeField As eTransType
        
        Private m_szTransGUIDField As String
        
        Private m_iTransPOSField As Integer
        
        Private m_eRefundStatusField As eRefundType
        
        Private m_eSalesModeField As eTransactionSaleMode
        
        ''' <summary>
        ''' Opaque JSON text, escaped for XML on write and restored on read.
        ''' </summary>
        Private m_szOrderJSONField As String
        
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
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_eType() As eTransType
            Get
                Return Me.m_eTypeField
            End Get
            Set
                Me.m_eTypeField = value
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
        
        Public Property m_iTransPOS() As Integer
            Get
                Return Me.m_iTransPOSField
            End Get
            Set
                Me.m_iTransPOSField = value
            End Set
        End Property
        
        Public Property m_eRefundStatus() As eRefundType
            Get
                Return Me.m_eRefundStatusField
            End Get
            Set
                Me.m_eRefundStatusField = value
            End Set
        End Property
        
        Public Property m_eSalesMode() As eTransactionSaleMode
            Get
                Return Me.m_eSalesModeField
            End Get
            Set
                Me.m_eSalesModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns whatever string was last stored, including Nothing when the reply held no such
        ''' element.
        ''' </summary>
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An error summary with a separate invalid-token flag; both Booleans default to False and are
    ''' independent fields, so a reply may set either one without the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cErrorResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Kept apart from m_bError so callers can branch on a token problem without parsing
        ''' m_szError.
        ''' </summary>
        Private m_bInvalidTokenField As Boolean
        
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
        
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cLogonResult
        
        ''' <summary>
        ''' Errors arrive nested in a cErrorResult rather than as flat flags; when the reply omits
        ''' that element this is Nothing, so check it for Nothing before reading m_bError or
        ''' m_bInvalidToken.
        ''' </summary>
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' Token text as sent; a missing element leaves Nothing rather than an empty string.
        ''' </summary>
        Private m_szTokenField As String
        
        ''' <summary>
        ''' 64-bit hour count; nothing in this class derives m_dtTokenExpire from it, so the two
        ''' values can disagree.
        ''' </summary>
        Private m_lTokenHoursField As Long
        
        ''' <summary>
        ''' Date maps to an XML dateTime; an absent element leaves the default, midnight on 1
        ''' January of year 1, which any comparison against Now treats as long past.
        ''' </summary>
        Private m_dtTokenExpireField As Date
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Held as plain text; nothing here checks that it is a well-formed URL.
        ''' </summary>
        Private m_szNotificationURLField As String
        
        ''' <summary>
        ''' Serialized as a wrapper element named after the property with one enumAPIFunction child
        ''' per entry; a missing wrapper leaves Nothing, while an empty wrapper yields a zero-length
        ''' array, so loops must handle both.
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
        ''' Returns the stored array reference itself, so a caller that changes an element changes
        ''' what this object holds.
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
    
    ''' <summary>
    ''' Result of initialisation: an error pair plus a port number and a running flag, all
    ''' defaulting to False, Nothing or zero when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cInitResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A port of zero is what a missing element leaves, so zero cannot be told apart from an
        ''' absent value; no range check limits it to valid port numbers.
        ''' </summary>
        Private m_iPortField As Integer
        
        ''' <summary>
        ''' Independent of m_bError, so a reply may report an error while this flag is True, or no
        ''' error while it is False.
        ''' </summary>
        Private m_bServerRunningField As Boolean
        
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
        
        Public Property m_iPort() As Integer
            Get
                Return Me.m_iPortField
            End Get
            Set
                Me.m_iPortField = value
            End Set
        End Property
        
        Public Property m_bServerRunning() As Boolean
            Get
                Return Me.m_bServerRunningField
            End Get
            Set
                Me.m_bServerRunningField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one polled job: identifying codes for the job, request, company, location and
    ''' terminal, plus a timeout and a text payload, all passed through without validation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cPollInfo
        
        ''' <summary>
        ''' Integer code carried as sent; zero is also what a missing element leaves.
        ''' </summary>
        Private m_iJobCodeField As Integer
        
        ''' <summary>
        ''' Request identifier kept as text; cData has a field of the same name, which lets a caller
        ''' pair a reply with this request by comparing the two strings.
        ''' </summary>
        Private m_szRequestIDField As String
        
        Private m_szCompanyCodeField As String
        
        Private m_szLocationCodeField As String
        
        Private m_iTerminalNoField As Integer
        
        Private m_szTerminalDescField As String
        
        ''' <summary>
        ''' Defaults to False, so a reply that omits this element reads as a non-master terminal.
        ''' </summary>
        Private m_bMasterTerminalField As Boolean
        
        Private m_iPosLocationField As Integer
        
        ''' <summary>
        ''' Whole seconds as an Integer; no range is enforced, so zero or a negative number passes
        ''' through exactly as sent and the consumer decides what it means.
        ''' </summary>
        Private m_iTimeOutSecondsField As Integer
        
        ''' <summary>
        ''' Free-form payload text; XmlSerializer escapes markup characters on write and restores
        ''' them on read, and any inner format is left to the consumer.
        ''' </summary>
        Private m_szDataField As String
        
        Public Property m_iJobCode() As Integer
            Get
                Return Me.m_iJobCodeField
            End Get
            Set
                Me.m_iJobCodeField = value
            End Set
        End Property
        
        Public Property m_szRequestID() As String
            Get
                Return Me.m_szRequestIDField
            End Get
            Set
                Me.m_szRequestIDField = value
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
        
        Public Property m_szLocationCode() As String
            Get
                Return Me.m_szLocationCodeField
            End Get
            Set
                Me.m_szLocationCodeField = value
            End Set
        End Property
        
        Public Property m_iTerminalNo() As Integer
            Get
                Return Me.m_iTerminalNoField
            End Get
            Set
                Me.m_iTerminalNoField = value
            End Set
        End Property
        
        Public Property m_szTerminalDesc() As String
            Get
                Return Me.m_szTerminalDescField
            End Get
            Set
                Me.m_szTerminalDescField = value
            End Set
        End Property
        
        Public Property m_bMasterTerminal() As Boolean
            Get
                Return Me.m_bMasterTerminalField
            End Get
            Set
                Me.m_bMasterTerminalField = value
            End Set
        End Property
        
        Public Property m_iPosLocation() As Integer
            Get
                Return Me.m_iPosLocationField
            End Get
            Set
                Me.m_iPosLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the stored seconds unchanged, with no conversion to a TimeSpan.
        ''' </summary>
        Public Property m_iTimeOutSeconds() As Integer
            Get
                Return Me.m_iTimeOutSecondsField
            End Get
            Set
                Me.m_iTimeOutSecondsField = value
            End Set
        End Property
        
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One polled exchange: a job code and request ID, three timestamps, an error pair and two text
    ''' payloads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cData
        
        ''' <summary>
        ''' Job code as sent; zero is also what a missing element leaves.
        ''' </summary>
        Private m_iJobCodeField As Integer
        
        Private m_szRequestIDField As String
        
        ''' <summary>
        ''' The three Date fields are set independently and nothing here orders them; a missing one
        ''' keeps the year-1 default, so m_dtResponseTime minus m_dtRequestStart with only one
        ''' present gives a span of about two thousand years.
        ''' </summary>
        Private m_dtSentField As Date
        
        Private m_dtRequestStartField As Date
        
        Private m_dtResponseTimeField As Date
        
        ''' <summary>
        ''' False by default; read together with m_szError, which may hold text even when this flag
        ''' is False because nothing ties the two.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The fields start lower-case while the properties are DataToEPOS and DataToAPI; XML
        ''' element names follow the property names, so changing a field's spelling has no effect on
        ''' the wire.
        ''' </summary>
        Private dataToEPOSField As String
        
        Private dataToAPIField As String
        
        Public Property m_iJobCode() As Integer
            Get
                Return Me.m_iJobCodeField
            End Get
            Set
                Me.m_iJobCodeField = value
            End Set
        End Property
        
        Public Property m_szRequestID() As String
            Get
                Return Me.m_szRequestIDField
            End Get
            Set
                Me.m_szRequestIDField = value
            End Set
        End Property
        
        Public Property m_dtSent() As Date
            Get
                Return Me.m_dtSentField
            End Get
            Set
                Me.m_dtSentField = value
            End Set
        End Property
        
        Public Property m_dtRequestStart() As Date
            Get
                Return Me.m_dtRequestStartField
            End Get
            Set
                Me.m_dtRequestStartField = value
            End Set
        End Property
        
        Public Property m_dtResponseTime() As Date
            Get
                Return Me.m_dtResponseTimeField
            End Get
            Set
                Me.m_dtResponseTimeField = value
            End Set
        End Property
        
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
        ''' Renaming this property changes the element name it binds to, and data from the old name
        ''' would then be skipped on read.
        ''' </summary>
        Public Property DataToEPOS() As String
            Get
                Return Me.dataToEPOSField
            End Get
            Set
                Me.dataToEPOSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same binding rule as DataToEPOS: the element name is the property name.
        ''' </summary>
        Public Property DataToAPI() As String
            Get
                Return Me.dataToAPIField
            End Get
            Set
                Me.dataToAPIField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an outer error flag with a nested cData that has its own m_bError and m_szError; the
    ''' two flags are separate fields, and m_objData is Nothing when its element is absent, so check
    ''' the object for Nothing before reading any inner field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslink.example/PosLinkService/")>  _
    Public Class cLongPollRequestResult
        
        Private m_bErrorField As Boolean
        
        Private m_objDataField As cData
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored cData reference, so changes made through it are seen by every holder
        ''' of this result.
        ''' </summary>
        Public Property m_objData() As cData
            Get
                Return Me.m_objDataField
            End Get
            Set
                Me.m_objDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the Status call; the completion code passes the call's raw return
    ''' values, exception, cancel flag and user state into the constructor, and handlers read the
    ''' typed value through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw return values of the completed call; the array reference is stored as passed,
        ''' not copied, and only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one; the base constructor records the
        ''' exception, cancel flag and userState, which surface as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read rechecks the call's outcome and recasts element 0; nothing is cached, so
        ''' repeated reads return the same object from the array.
        ''' </summary>
        Public ReadOnly Property Result() As cStatusResult
            Get
                ' If an exception was recorded this throws a TargetInvocationException wrapping
                ' it; otherwise, if the call was cancelled, it throws InvalidOperationException;
                ' results is indexed only after both checks pass.
                Me.RaiseExceptionIfNecessary
                ' CType on a reference type passes Nothing through and throws InvalidCastException
                ' if element 0 is some other type; a zero-length array would throw
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),cStatusResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Yields the same cStatusResult type as StatusCompletedEventArgs, so a handler shared by both
    ''' calls cannot tell them apart from Result alone; use the event or the userState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Status2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Checks for failure or cancellation before casting, exactly as in
        ''' StatusCompletedEventArgs.
        ''' </summary>
        Public ReadOnly Property Result() As cStatusResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cStatusResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for LongPollRequest; its result type, cLongPollRequestResult, is shared
    ''' with LongPollResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LongPollRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the outer result, whose m_objData may still be Nothing even after a successful
        ''' call.
        ''' </summary>
        Public ReadOnly Property Result() As cLongPollRequestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element 0 comes back as Nothing rather than an empty
                ' cLongPollRequestResult.
                Return CType(Me.results(0),cLongPollRequestResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' LongPollResponse returns the same cLongPollRequestResult type as LongPollRequest, so this
    ''' wrapper's class is what tells the two completions apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LongPollResponseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rethrows a recorded failure or cancellation before the cast, as every wrapper here does.
        ''' </summary>
        Public ReadOnly Property Result() As cLongPollRequestResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cLongPollRequestResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Init, carrying a cInitResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A successful transport call can still hold a cInitResult whose m_bError is True, so
        ''' check that flag as well as handling any thrown exception.
        ''' </summary>
        Public ReadOnly Property Result() As cInitResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cInitResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Logon, carrying a cLogonResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Service-level errors are not thrown here; they sit in the returned object's nested
        ''' m_objError, which may itself be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As cLogonResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cLogonResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for AddOrder, carrying a cAddOrderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns cAddOrderResult, which cannot be cast to the identically shaped
        ''' cUpdateOrderResult.
        ''' </summary>
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for UpdateOrder, carrying a cUpdateOrderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The returned object's m_bError reports service-level failure; only transport failure or
        ''' cancellation throws from this getter.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' ValidateOrder completes with the same cUpdateOrderResult type as UpdateOrder, so code
    ''' reading either result can share one handler for the payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts element 0 to cUpdateOrderResult; a reply of any other type throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetTransaction completes with cGetOrderResult, the same type that GetOrder and
    ''' GetTransactionFromOrderType return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Failure or cancellation throws before element 0 is read.
        ''' </summary>
        Public ReadOnly Property Result() As cGetOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for GetTransactionList, carrying a cGetTransactionListResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rechecks the outcome on every read, like the other wrappers.
        ''' </summary>
        Public ReadOnly Property Result() As cGetTransactionListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetTransactionListResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for GetKioskOrdersList, carrying a cGetKioskOrdersListResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetKioskOrdersListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Element 0 is cast without copying, so the caller gets the same object the array holds.
        ''' </summary>
        Public ReadOnly Property Result() As cGetKioskOrdersListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetKioskOrdersListResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for GetKioskOrder, carrying a cGetKioskOrderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetKioskOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws for a recorded exception first, then for cancellation, before casting.
        ''' </summary>
        Public ReadOnly Property Result() As cGetKioskOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetKioskOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' PayTransaction completes with a cPayOrderResult; note the result type name differs from the
    ''' call name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PayTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Nothing element 0 is returned as Nothing, so check before reading members.
        ''' </summary>
        Public ReadOnly Property Result() As cPayOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPayOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for AddVoucher, carrying a cAddVoucherResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same guard-then-cast sequence as the other wrappers.
        ''' </summary>
        Public ReadOnly Property Result() As cAddVoucherResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddVoucherResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for GetPrinters, carrying a cGetPrintersResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrintersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rethrows any recorded failure before touching results.
        ''' </summary>
        Public ReadOnly Property Result() As cGetPrintersResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetPrintersResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' ValidateLoyaltyCustomer completes with a cValidateLoyaltyResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateLoyaltyCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts element 0; any other type there throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As cValidateLoyaltyResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cValidateLoyaltyResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for GetPrinterGroups, carrying a cGetPrinterGroupsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrinterGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the outcome check and cast.
        ''' </summary>
        Public ReadOnly Property Result() As cGetPrinterGroupsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetPrinterGroupsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetMedias completes with the general cResult type, which PrintReceipt also uses, so the
    ''' wrapper class identifies the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMediasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns cResult only after the failure and cancellation checks pass.
        ''' </summary>
        Public ReadOnly Property Result() As cResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' PrintReceipt shares the cResult type with GetMedias.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PrintReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A transport failure throws here; a service-side problem has to be read from the returned
        ''' cResult itself.
        ''' </summary>
        Public ReadOnly Property Result() As cResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ValidateClerk, carrying a cValidateClerkResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateClerkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Guard first, then cast of element 0, as in every wrapper here.
        ''' </summary>
        Public ReadOnly Property Result() As cValidateClerkResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cValidateClerkResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetOrder completes with cGetOrderResult, also returned by GetTransaction and
    ''' GetTransactionFromOrderType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws for a recorded exception or cancellation instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As cGetOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' GetTransactionFromOrderType is the third call that completes with cGetOrderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionFromOrderTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as GetOrderCompletedEventArgs, so a shared handler can process all three
        ''' cGetOrderResult calls.
        ''' </summary>
        Public ReadOnly Property Result() As cGetOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ConnectedClients, carrying a cConnectedClientsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConnectedClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Rechecks and recasts on every read; store the value if it is needed repeatedly.
        ''' </summary>
        Public ReadOnly Property Result() As cConnectedClientsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cConnectedClientsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for PingTerminal, carrying a cPingTerminalResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PingTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A cancelled ping throws InvalidOperationException here rather than yielding a result.
        ''' </summary>
        Public ReadOnly Property Result() As cPingTerminalResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPingTerminalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CloseClient, carrying a cCloseClientResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Like every wrapper here, this throws on failure or cancellation and otherwise casts
        ''' element 0, passing Nothing through unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As cCloseClientResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCloseClientResult)
            End Get
        End Property
    End Class
    
End Namespace
