' Declares plain data classes that carry the results of calls to a point-of-sale link service as
' XML. Each class is a set of private backing fields exposed through read-write properties with no
' logic, so the XmlSerializer can build instances from incoming XML and write them back out. Most
' result classes open with the same flag-and-message pair (m_bError, m_szError) and then add
' call-specific data, often a JSON string the caller must parse itself. Several classes nest:
' cSendReplyResult wraps a cGetClientPacketResult, cPosClient holds a cSendReplyResult,
' cConnectedPOSClientsResult holds an array of cPosClient, and cConnectedClientsResult holds an
' array of those, while the kiosk-order and transaction list results hold arrays of item classes.
' No field is Shared and no call order is required: each object is filled by deserialization or by
' setting its properties in any order.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkConnectService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cStatusResult
        
        ''' <summary>
        ''' Backing field for m_bError. The XmlSerializer writes only the public property, so this
        ''' private field's name can change without touching the XML, while renaming the property
        ''' changes the element name. Left unset, it is False, the Boolean default.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Stays Nothing unless set. The XmlSerializer leaves a Nothing string out of the XML, and
        ''' a missing element deserializes back to Nothing, so readers must treat a missing message
        ''' and an empty one as separate cases.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Third and last member of cStatusResult. With m_bError and m_szError it forms the whole
        ''' status reply, so extra status data needs a new property here or in another Partial part
        ''' of this class.
        ''' </summary>
        Private m_bConnectedField As Boolean
        
        ''' <summary>
        ''' Public properties are the serialized surface. With no XmlElement attributes, each
        ''' element is named exactly after its property, so property names must match the XML names
        ''' character for character, case included.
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
                ' Returns the stored reference as is, so an unset message comes back as Nothing,
                ' not as an empty string.
                Return Me.m_szErrorField
            End Get
            Set
                ' The setter does no validation: any value, Nothing included, is stored as given,
                ' so any checks belong to the caller.
                Me.m_szErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same element name, m_bConnected, is used again in cGetClientPacketResult, with the
        ''' same Boolean type.
        ''' </summary>
        Public Property m_bConnected() As Boolean
            Get
                Return Me.m_bConnectedField
            End Get
            Set
                Me.m_bConnectedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cCloseClientResult
        
        ''' <summary>
        ''' Same flag-and-message pair as cStatusResult, but the classes share no base type or
        ''' interface. Code that handles errors across several results must read each class's own
        ''' properties.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Signed 32-bit count that defaults to 0 when the element is absent, so a reply without it
        ''' reads the same as one reporting zero.
        ''' </summary>
        Private m_iClientsClosedField As Integer
        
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
        
        Public Property m_iClientsClosed() As Integer
            Get
                Return Me.m_iClientsClosedField
            End Get
            Set
                ' Negative values are stored too; nothing in this class limits the range.
                Me.m_iClientsClosedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cPingTerminalResult
        
        ''' <summary>
        ''' The widest of the status-style results. Beyond the error pair it carries server,
        ''' version, site and terminal details plus three Date stamps, and most of these recur under
        ''' the same names in cPosClient.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The element name m_bServerRunning also appears in cConnectedPOSClientsResult.
        ''' </summary>
        Private m_bServerRunningField As Boolean
        
        ''' <summary>
        ''' Named m_szPosVersion here but m_szPosLinkVersion in cPosClient. Because element names
        ''' follow property names, these are different XML elements, so copying between the two
        ''' classes needs an explicit mapping.
        ''' </summary>
        Private m_szPosVersionField As String
        
        Private m_szCompanyCodeField As String
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' An absent element leaves 0, which cannot be told apart from a terminal numbered 0
        ''' without other data.
        ''' </summary>
        Private m_iTerminalNoField As Integer
        
        Private m_szTerminalDescField As String
        
        ''' <summary>
        ''' Date fields hold Date.MinValue when unset or absent, so callers should check for that
        ''' value before computing ages or durations. The XmlSerializer writes a Date as xs:dateTime
        ''' text.
        ''' </summary>
        Private m_dtSessionStartTimeField As Date
        
        ''' <summary>
        ''' m_bMaster recurs in cPosClient with the same name and type.
        ''' </summary>
        Private m_bMasterField As Boolean
        
        ''' <summary>
        ''' Two independent stamps, last comms and last status request, that also appear in
        ''' cPosClient. Nothing in this class requires one to come before the other.
        ''' </summary>
        Private m_dtLastCommsTimeField As Date
        
        Private m_dtLastStatusRequestField As Date
        
        ''' <summary>
        ''' An Integer distinct from the string m_szLocation above. The two are stored and
        ''' serialized separately, and nothing ties them together.
        ''' </summary>
        Private m_iPosLocationField As Integer
        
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
        ''' Serialized as xs:boolean text, written as true or false.
        ''' </summary>
        Public Property m_bServerRunning() As Boolean
            Get
                Return Me.m_bServerRunningField
            End Get
            Set
                Me.m_bServerRunningField = value
            End Set
        End Property
        
        Public Property m_szPosVersion() As String
            Get
                Return Me.m_szPosVersionField
            End Get
            Set
                Me.m_szPosVersionField = value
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
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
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
        
        Public Property m_dtSessionStartTime() As Date
            Get
                Return Me.m_dtSessionStartTimeField
            End Get
            Set
                ' Stores the Date as given, including its Kind. The XmlSerializer's text form
                ' depends on that Kind, so the same clock time set as local and as UTC can
                ' serialize differently.
                Me.m_dtSessionStartTimeField = value
            End Set
        End Property
        
        Public Property m_bMaster() As Boolean
            Get
                Return Me.m_bMasterField
            End Get
            Set
                Me.m_bMasterField = value
            End Set
        End Property
        
        Public Property m_dtLastCommsTime() As Date
            Get
                Return Me.m_dtLastCommsTimeField
            End Get
            Set
                Me.m_dtLastCommsTimeField = value
            End Set
        End Property
        
        Public Property m_dtLastStatusRequest() As Date
            Get
                Return Me.m_dtLastStatusRequestField
            End Get
            Set
                Me.m_dtLastStatusRequestField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetClientPacketResult
        
        ''' <summary>
        ''' The error pair and connection flag come first, then the packet contents. This class is
        ''' returned on its own and is also nested inside cSendReplyResult as m_objReply, so a
        ''' change here alters both replies.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_bConnectedField As Boolean
        
        ''' <summary>
        ''' Unlike the m_-prefixed members, the packet members use ordinary Pascal names
        ''' (DataString, PosData, RequestID, JobCode), and those exact names become the XML element
        ''' names.
        ''' </summary>
        Private dataStringField As String
        
        ''' <summary>
        ''' Free-form text; nothing here constrains its format or length, so any parsing is up to
        ''' the caller.
        ''' </summary>
        Private posDataField As String
        
        ''' <summary>
        ''' Held as a String rather than a number or Guid, so any text is accepted and comparisons
        ''' are plain string comparisons.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Enum-typed field. The XmlSerializer writes enum values by member name, so a name unknown
        ''' to the reading side makes deserialization throw. When the element is absent, the field
        ''' keeps the enum's zero value.
        ''' </summary>
        Private jobCodeField As eJobCode
        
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
        
        Public Property m_bConnected() As Boolean
            Get
                Return Me.m_bConnectedField
            End Get
            Set
                Me.m_bConnectedField = value
            End Set
        End Property
        
        Public Property DataString() As String
            Get
                Return Me.dataStringField
            End Get
            Set
                Me.dataStringField = value
            End Set
        End Property
        
        Public Property PosData() As String
            Get
                Return Me.posDataField
            End Get
            Set
                Me.posDataField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property JobCode() As eJobCode
            Get
                Return Me.jobCodeField
            End Get
            Set
                Me.jobCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cSendReplyResult
        
        ''' <summary>
        ''' Wraps an error pair around a nested cGetClientPacketResult. The caller gets this call's
        ''' own outcome plus a packet shaped exactly like the one cGetClientPacketResult returns on
        ''' its own.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Reference to a nested object, Nothing until set. When it is Nothing the XmlSerializer
        ''' writes no element and a reader gets Nothing back, so callers must test it before reading
        ''' its members.
        ''' </summary>
        Private m_objReplyField As cGetClientPacketResult
        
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
        ''' The property type is the concrete class cGetClientPacketResult, so the XmlSerializer
        ''' expects exactly that shape under this element.
        ''' </summary>
        Public Property m_objReply() As cGetClientPacketResult
            Get
                Return Me.m_objReplyField
            End Get
            Set
                ' Stores the reference itself, not a copy. The assigned object stays shared with
                ' any other holder, so later changes to it show through here.
                Me.m_objReplyField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cPosClient
        
        ''' <summary>
        ''' Describes one client entry: site and terminal identity, version, session and comms
        ''' times, a result flag and message, and a nested cSendReplyResult. It is the element type
        ''' of cConnectedPOSClientsResult.m_arrClients.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        Private m_szLocationField As String
        
        Private m_iTerminalNoField As Integer
        
        Private m_szTerminalDescField As String
        
        ''' <summary>
        ''' Named m_szPosLinkVersion here against m_szPosVersion in cPingTerminalResult: different
        ''' property names, so different XML elements.
        ''' </summary>
        Private m_szPosLinkVersionField As String
        
        Private m_dtSessionStartTimeField As Date
        
        Private m_bMasterField As Boolean
        
        ''' <summary>
        ''' Here the flag beside m_szError is named m_bResult, not m_bError. Code that looks for
        ''' m_bError by name will not find it on this class.
        ''' </summary>
        Private m_bResultField As Boolean
        
        Private m_szErrorField As String
        
        Private m_dtLastCommsTimeField As Date
        
        Private m_dtLastStatusRequestField As Date
        
        Private m_iPosLocationField As Integer
        
        ''' <summary>
        ''' Nests a whole cSendReplyResult, which in turn nests a cGetClientPacketResult, giving
        ''' three levels under each client. Either nested reference can be Nothing, so each level
        ''' needs its own check.
        ''' </summary>
        Private m_objSendResultField As cSendReplyResult
        
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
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
        
        Public Property m_szPosLinkVersion() As String
            Get
                Return Me.m_szPosLinkVersionField
            End Get
            Set
                Me.m_szPosLinkVersionField = value
            End Set
        End Property
        
        Public Property m_dtSessionStartTime() As Date
            Get
                Return Me.m_dtSessionStartTimeField
            End Get
            Set
                Me.m_dtSessionStartTimeField = value
            End Set
        End Property
        
        Public Property m_bMaster() As Boolean
            Get
                Return Me.m_bMasterField
            End Get
            Set
                Me.m_bMasterField = value
            End Set
        End Property
        
        Public Property m_bResult() As Boolean
            Get
                Return Me.m_bResultField
            End Get
            Set
                Me.m_bResultField = value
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
        
        Public Property m_dtLastCommsTime() As Date
            Get
                Return Me.m_dtLastCommsTimeField
            End Get
            Set
                Me.m_dtLastCommsTimeField = value
            End Set
        End Property
        
        Public Property m_dtLastStatusRequest() As Date
            Get
                Return Me.m_dtLastStatusRequestField
            End Get
            Set
                Me.m_dtLastStatusRequestField = value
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
        
        Public Property m_objSendResult() As cSendReplyResult
            Get
                Return Me.m_objSendResultField
            End Get
            Set
                ' Assigning here links the given result object rather than copying it, as with
                ' m_objReply one level down.
                Me.m_objSendResultField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cConnectedPOSClientsResult
        
        ''' <summary>
        ''' Combines server-level data (company code, running flag, port number, start and
        ''' last-comms times) with the error pair and an array of cPosClient. It is itself the
        ''' element type of cConnectedClientsResult.m_arrClients, which makes a two-level list.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        Private m_bServerRunningField As Boolean
        
        ''' <summary>
        ''' An Integer that is 0 when the element is absent; any Integer value is accepted.
        ''' </summary>
        Private m_iPortNoField As Integer
        
        Private m_dtStartTimeField As Date
        
        ''' <summary>
        ''' Spelled m_dtlastComms with a lower-case l, unlike m_dtLastCommsTime in the other
        ''' classes. XML names are case-sensitive, so the element must be written exactly this way.
        ''' </summary>
        Private m_dtlastCommsField As Date
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' After deserialization this array is Nothing when its element is missing and has Length 0
        ''' when the element is present with no items, so loops must guard against Nothing first.
        ''' </summary>
        Private m_arrClientsField() As cPosClient
        
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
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
        
        Public Property m_iPortNo() As Integer
            Get
                Return Me.m_iPortNoField
            End Get
            Set
                Me.m_iPortNoField = value
            End Set
        End Property
        
        Public Property m_dtStartTime() As Date
            Get
                Return Me.m_dtStartTimeField
            End Get
            Set
                Me.m_dtStartTimeField = value
            End Set
        End Property
        
        Public Property m_dtlastComms() As Date
            Get
                Return Me.m_dtlastCommsField
            End Get
            Set
                Me.m_dtlastCommsField = value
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
        ''' Returns the stored array reference, not a copy, so changing an element through this
        ''' property changes this object.
        ''' </summary>
        Public Property m_arrClients() As cPosClient()
            Get
                Return Me.m_arrClientsField
            End Get
            Set
                Me.m_arrClientsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cConnectedClientsResult
        
        ''' <summary>
        ''' Outermost of the client-listing results: an error pair plus an array of
        ''' cConnectedPOSClientsResult. Each item carries its own error pair too, so an error can be
        ''' reported at either level and both must be checked.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Example: two servers with three and one clients give m_arrClients.Length = 2, and
        ''' summing each item's m_arrClients.Length gives 4, provided no inner array is Nothing.
        ''' </summary>
        Private m_arrClientsField() As cConnectedPOSClientsResult
        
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
        ''' Arrays have a fixed length once created, so adding an entry means building a new array
        ''' (ReDim Preserve does this) and assigning it back through this setter.
        ''' </summary>
        Public Property m_arrClients() As cConnectedPOSClientsResult()
            Get
                Return Me.m_arrClientsField
            End Get
            Set
                Me.m_arrClientsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cValidateClerkResult
        
        ''' <summary>
        ''' Error pair plus one JSON string. The layout matches cResult, cGetPrinterGroupsResult,
        ''' cValidateLoyaltyResult and cGetPrintersResult, but those name the property m_szJson
        ''' while this class uses m_szJSON, and the two are different XML element names.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' JSON travels as plain text inside the XML. Nothing here parses or checks it, so the
        ''' caller deserializes it and must handle both Nothing and malformed text.
        ''' </summary>
        Private m_szJSONField As String
        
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
        
        Public Property m_szJSON() As String
            Get
                Return Me.m_szJSONField
            End Get
            Set
                Me.m_szJSONField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cResult
        
        ''' <summary>
        ''' The plainest result: the error pair and a JSON string, with no call-specific fields.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' When writing, the XmlSerializer escapes characters such as &lt; and &amp; inside this
        ''' string, so JSON text round-trips unchanged through the XML.
        ''' </summary>
        Private m_szJsonField As String
        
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
        
        Public Property m_szJson() As String
            Get
                Return Me.m_szJsonField
            End Get
            Set
                Me.m_szJsonField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetPrinterGroupsResult
        
        ''' <summary>
        ''' Same three members as cResult and cGetPrintersResult, but each is a separate class bound
        ''' to its own XML type name, so one cannot be passed where another is expected without
        ''' copying the members.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szJsonField As String
        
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
        
        Public Property m_szJson() As String
            Get
                Return Me.m_szJsonField
            End Get
            Set
                Me.m_szJsonField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cValidateLoyaltyResult
        
        ''' <summary>
        ''' Members identical to cResult; only the class name, and with it the XML type name,
        ''' differs.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szJsonField As String
        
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
        
        Public Property m_szJson() As String
            Get
                Return Me.m_szJsonField
            End Get
            Set
                Me.m_szJsonField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetPrintersResult
        
        ''' <summary>
        ''' Same layout again; it differs from cGetPrinterGroupsResult only in its type name.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szJsonField As String
        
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
        
        Public Property m_szJson() As String
            Get
                Return Me.m_szJsonField
            End Get
            Set
                Me.m_szJsonField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cAddVoucherResult
        
        ''' <summary>
        ''' Returns order JSON together with the transaction identity fields (offset, type, GUID,
        ''' POS number, refund status, sale mode). cPayOrderResult repeats these and adds
        ''' m_bComplete, and cGetOrderResult repeats them with the same names, types and order.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szOrderJSONField As String
        
        ''' <summary>
        ''' A Long, so offsets beyond the 32-bit Integer range fit. cTransactionItem,
        ''' cPayOrderResult and cGetOrderResult use the same Long type for m_lOffset.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' First of three enum-typed fields in this class. Each is written as a member name, so
        ''' writer and reader must agree on the enum member names.
        ''' </summary>
        Private m_eTypeField As eTransType
        
        ''' <summary>
        ''' The GUID is held as a String rather than System.Guid, so its format is not checked.
        ''' Comparisons are plain string comparisons, which are case-sensitive under default String
        ''' equality.
        ''' </summary>
        Private m_szTransGUIDField As String
        
        ''' <summary>
        ''' An Integer that reads as 0 when the element is absent, as with the other Integer
        ''' members.
        ''' </summary>
        Private m_iTransPOSField As Integer
        
        Private m_eRefundStatusField As eRefundType
        
        Private m_eSalesModeField As eTransactionSaleMode
        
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
        ''' The property name m_szOrderJSON, with upper-case JSON, is shared by every order-related
        ''' result here, so their order text travels under one element name.
        ''' </summary>
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cPayOrderResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szOrderJSONField As String
        
        Private m_lOffsetField As Long
        
        Private m_eTypeField As eTransType
        
        Private m_szTransGUIDField As String
        
        Private m_iTransPOSField As Integer
        
        Private m_eRefundStatusField As eRefundType
        
        Private m_eSalesModeField As eTransactionSaleMode
        
        ''' <summary>
        ''' The only member that sets cPayOrderResult apart from cAddVoucherResult. It is False by
        ''' default, so a reply that omits it reads as False.
        ''' </summary>
        Private m_bCompleteField As Boolean
        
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
        
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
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
        
        Public Property m_bComplete() As Boolean
            Get
                Return Me.m_bCompleteField
            End Get
            Set
                Me.m_bCompleteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetKioskOrderResult
        
        ''' <summary>
        ''' Error pair and order JSON only, without the transaction identity fields that
        ''' cGetOrderResult carries.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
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
        
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cKioskOrderItem
        
        ''' <summary>
        ''' One entry in cGetKioskOrdersListResult.m_arrTransactions. Unlike most classes here it
        ''' has no error pair of its own, so errors can only be reported on the list result.
        ''' </summary>
        Private m_szKioskOrderRefField As String
        
        Private m_szKioskIDField As String
        
        Private m_eKioskLocationField As eKioskLocation
        
        ''' <summary>
        ''' A String, so it is neither parsed nor checked here. The m_dCookingTimeMins field beside
        ''' it is a Double.
        ''' </summary>
        Private m_szKPRemainTimeField As String
        
        ''' <summary>
        ''' A Double, so fractional values such as 7.5 survive serialization.
        ''' </summary>
        Private m_dCookingTimeMinsField As Double
        
        Private m_eKPStatusField As eKPSendStatus
        
        Private m_eOrderTypeField As eNumWebOrderType
        
        ''' <summary>
        ''' Typed Integer, unlike the enum-typed fields around it that share the e prefix. The
        ''' XmlSerializer writes it as a number, and any Integer value is accepted without an
        ''' enum-name check.
        ''' </summary>
        Private m_eTrackTypeField As Integer
        
        Private m_iTerminalNoField As Integer
        
        Private m_szTrackGUIDField As String
        
        ''' <summary>
        ''' First of five Date stamps (order, print, business date, collection, collected). Each
        ''' holds Date.MinValue when unset, so an unset stamp can only be spotted by comparing
        ''' against that default.
        ''' </summary>
        Private m_dtOrderTimeField As Date
        
        Private m_dtKPPrintTimeField As Date
        
        Private m_dtBusinessDateField As Date
        
        Private m_dtCollectionTimeField As Date
        
        Private m_dtCollectedTimeField As Date
        
        ''' <summary>
        ''' A Long, matching the type of m_lOffset in the transaction classes.
        ''' </summary>
        Private m_lTrackOffsetField As Long
        
        Public Property m_szKioskOrderRef() As String
            Get
                Return Me.m_szKioskOrderRefField
            End Get
            Set
                Me.m_szKioskOrderRefField = value
            End Set
        End Property
        
        Public Property m_szKioskID() As String
            Get
                Return Me.m_szKioskIDField
            End Get
            Set
                Me.m_szKioskIDField = value
            End Set
        End Property
        
        Public Property m_eKioskLocation() As eKioskLocation
            Get
                Return Me.m_eKioskLocationField
            End Get
            Set
                Me.m_eKioskLocationField = value
            End Set
        End Property
        
        Public Property m_szKPRemainTime() As String
            Get
                Return Me.m_szKPRemainTimeField
            End Get
            Set
                Me.m_szKPRemainTimeField = value
            End Set
        End Property
        
        Public Property m_dCookingTimeMins() As Double
            Get
                Return Me.m_dCookingTimeMinsField
            End Get
            Set
                Me.m_dCookingTimeMinsField = value
            End Set
        End Property
        
        Public Property m_eKPStatus() As eKPSendStatus
            Get
                Return Me.m_eKPStatusField
            End Get
            Set
                Me.m_eKPStatusField = value
            End Set
        End Property
        
        Public Property m_eOrderType() As eNumWebOrderType
            Get
                Return Me.m_eOrderTypeField
            End Get
            Set
                Me.m_eOrderTypeField = value
            End Set
        End Property
        
        Public Property m_eTrackType() As Integer
            Get
                Return Me.m_eTrackTypeField
            End Get
            Set
                Me.m_eTrackTypeField = value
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
        
        Public Property m_szTrackGUID() As String
            Get
                Return Me.m_szTrackGUIDField
            End Get
            Set
                Me.m_szTrackGUIDField = value
            End Set
        End Property
        
        Public Property m_dtOrderTime() As Date
            Get
                Return Me.m_dtOrderTimeField
            End Get
            Set
                Me.m_dtOrderTimeField = value
            End Set
        End Property
        
        Public Property m_dtKPPrintTime() As Date
            Get
                Return Me.m_dtKPPrintTimeField
            End Get
            Set
                Me.m_dtKPPrintTimeField = value
            End Set
        End Property
        
        Public Property m_dtBusinessDate() As Date
            Get
                Return Me.m_dtBusinessDateField
            End Get
            Set
                Me.m_dtBusinessDateField = value
            End Set
        End Property
        
        Public Property m_dtCollectionTime() As Date
            Get
                Return Me.m_dtCollectionTimeField
            End Get
            Set
                Me.m_dtCollectionTimeField = value
            End Set
        End Property
        
        Public Property m_dtCollectedTime() As Date
            Get
                Return Me.m_dtCollectedTimeField
            End Get
            Set
                Me.m_dtCollectedTimeField = value
            End Set
        End Property
        
        Public Property m_lTrackOffset() As Long
            Get
                Return Me.m_lTrackOffsetField
            End Get
            Set
                Me.m_lTrackOffsetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetKioskOrdersListResult
        
        ''' <summary>
        ''' Error pair plus an array of cKioskOrderItem. As with the other array properties, an
        ''' absent array reads back as Nothing while an empty one reads back with Length 0.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrTransactionsField() As cKioskOrderItem
        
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
        
        Public Property m_arrTransactions() As cKioskOrderItem()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cTransactionItem
        
        ''' <summary>
        ''' One row of cGetTransactionListResult: the same identity fields as cGetOrderResult plus
        ''' two Decimal totals and two flags, but with no order JSON and no error pair.
        ''' </summary>
        Private m_lOffsetField As Long
        
        Private m_eTypeField As eTransType
        
        Private m_szTransGUIDField As String
        
        Private m_iTransPOSField As Integer
        
        Private m_eRefundStatusField As eRefundType
        
        Private m_eSalesModeField As eTransactionSaleMode
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values: 10.10 plus 0.20 gives exactly 10.30, whereas Double
        ''' addition can land a tiny fraction off.
        ''' </summary>
        Private m_dTotalToPayField As Decimal
        
        ''' <summary>
        ''' Stored independently of m_dTotalToPay; nothing in this class keeps one total at, above
        ''' or below the other.
        ''' </summary>
        Private m_dSaleTotalField As Decimal
        
        ''' <summary>
        ''' False by default, so an item whose XML omits this element reads as False.
        ''' </summary>
        Private m_bLockedField As Boolean
        
        ''' <summary>
        ''' The same default rule applies: a missing element means False.
        ''' </summary>
        Private m_bIsTrainingField As Boolean
        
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
        ''' Decimal serializes as xs:decimal text, so the value is carried without binary rounding.
        ''' </summary>
        Public Property m_dTotalToPay() As Decimal
            Get
                Return Me.m_dTotalToPayField
            End Get
            Set
                Me.m_dTotalToPayField = value
            End Set
        End Property
        
        Public Property m_dSaleTotal() As Decimal
            Get
                Return Me.m_dSaleTotalField
            End Get
            Set
                Me.m_dSaleTotalField = value
            End Set
        End Property
        
        Public Property m_bLocked() As Boolean
            Get
                Return Me.m_bLockedField
            End Get
            Set
                Me.m_bLockedField = value
            End Set
        End Property
        
        Public Property m_bIsTraining() As Boolean
            Get
                Return Me.m_bIsTrainingField
            End Get
            Set
                Me.m_bIsTrainingField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetTransactionListResult
        
        ''' <summary>
        ''' Error pair plus an array of cTransactionItem. Example: to total m_dTotalToPay, first
        ''' check that m_arrTransactions is not Nothing, then sum the items; two items of 12.50 and
        ''' 7.25 give 19.75.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrTransactionsField() As cTransactionItem
        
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
        
        Public Property m_arrTransactions() As cTransactionItem()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-vendor.example/PosLinkService/")>  _
    Partial Public Class cGetOrderResult
        
        ''' <summary>
        ''' Has the same nine members as cAddVoucherResult, with matching names, types and order, so
        ''' code can fill one from the other member by member.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szOrderJSONField As String
        
        Private m_lOffsetField As Long
        
        Private m_eTypeField As eTransType
        
        Private m_szTransGUIDField As String
        
        Private m_iTransPOSField As Integer
        
        Private m_eRefundStatusField As eRefundType
        
        Private m_eSalesModeField As eTransactionSaleMode
        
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
        ''' Order text as JSON, under the same element name used by the other order results.
        ''' </summary>
        Public Property m_szOrderJSON() As String
            Get
                Return Me.m_szOrderJSONField
            End Get
            Set
                Me.m_szOrderJSONField = value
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
    End Class
    
End Namespace
