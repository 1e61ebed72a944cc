' Defines the data shapes exchanged with an XML file-import web service, and the argument objects
' that deliver the results of its asynchronous calls. The four result classes at the top are plain
' property bags. When XmlSerializer reads a reply, it binds each public property to the element of
' the same name in the service's XML namespace and stores the value in a private backing field; a
' field whose element is absent keeps its type default. Each completed-event-args class holds the
' object array from one asynchronous call, together with its error, cancellation flag and caller
' state. Reading Result lets the base class throw first and then casts element 0 to that
' operation's return type, so handlers should check Error or Cancelled before touching Result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    ''' <summary>
    ''' Reply to a credentials request: an error flag and message, a data string and a second flag
    ''' m_bEnq. The XmlType namespace has to match the one the service writes. Elements in another
    ''' namespace are not bound, and every property would stay at its default. Serializable lets
    ''' runtime serialization copy the private fields by their field names, so renaming a field
    ''' affects that path even though the XML contract follows property names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example/FileImportService")>  _
    Public Class cGetCredentialsResult
        
        ''' <summary>
        ''' False when the reply has no such element, so a missing flag reads the same as "no
        ''' error".
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Stays Nothing unless the reply sets it; code that displays or concatenates it has to
        ''' allow for a null string.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Returned as an opaque string; nothing in this class parses or validates it.
        ''' </summary>
        Private m_szDataField As String
        
        ''' <summary>
        ''' Like the other Boolean here, it reads False when the element is missing, so absence and
        ''' an explicit False cannot be told apart.
        ''' </summary>
        Private m_bEnqField As Boolean
        
        ''' <summary>
        ''' The public property name, not the field name, becomes the XML element name, so renaming
        ''' a property breaks the binding to the service contract.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                ' Plain assignment with no checks; the serializer calls this setter while reading
                ' a reply, so any validation added here would run during deserialization and could
                ' make the whole read fail.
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
        
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
        
        Public Property m_bEnq() As Boolean
            Get
                Return Me.m_bEnqField
            End Get
            Set
                Me.m_bEnqField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a licence check. Besides status and message, it carries a binary payload with a
    ''' separate length value, mail settings, a web service address, two flags and a day/month/year
    ''' split into three integers. The class keeps no relation between these members; for example,
    ''' m_lFileLength is its own element and is not derived from the length of m_arrData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example/FileImportService")>  _
    Public Class cCheckLicenceResult
        
        ''' <summary>
        ''' Holds the enum's underlying value 0 when the element is absent. If the XML contains a
        ''' name the enum does not define, XmlSerializer throws while reading rather than storing an
        ''' unknown value.
        ''' </summary>
        Private m_eStatusField As enumCheckLicenceStatus
        
        Private m_szMessageField As String
        
        ''' <summary>
        ''' Nothing when the element is absent, so callers must test it before reading Length or
        ''' writing it to a file.
        ''' </summary>
        Private m_arrDataField() As Byte
        
        ''' <summary>
        ''' Declared Long, so a length above Integer.MaxValue (2,147,483,647) still fits without
        ''' overflow.
        ''' </summary>
        Private m_lFileLengthField As Long
        
        ''' <summary>
        ''' Read as False when missing, so an old reply without this element behaves as "not
        ''' disabled".
        ''' </summary>
        Private m_bDisabledField As Boolean
        
        Private m_bAutoDiscoverField As Boolean
        
        ''' <summary>
        ''' An address string passed through untouched; it is not checked to be a well-formed URI
        ''' here.
        ''' </summary>
        Private m_szWebServiceURLField As String
        
        ''' <summary>
        ''' The mail settings arrive as separate strings plus the port and SSL flag below; each
        ''' string is Nothing when its element is absent.
        ''' </summary>
        Private m_szMailUserNameField As String
        
        Private m_szMailPasswordField As String
        
        Private m_szMailHostField As String
        
        Private m_szMailToField As String
        
        Private m_szMailFromField As String
        
        ''' <summary>
        ''' Reads 0 when the element is missing, and 0 is not a usable TCP port, so a consumer has
        ''' to treat it as "not supplied".
        ''' </summary>
        Private m_iMailPortField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a reply that omits it leaves SSL off.
        ''' </summary>
        Private m_bEnableSSLField As Boolean
        
        ''' <summary>
        ''' Day, month and year are stored separately with no range checks. A day of 31 with a month
        ''' of 2 is kept as is, and only a consumer that builds a DateTime from the three values
        ''' would see an ArgumentOutOfRangeException.
        ''' </summary>
        Private m_iSendByTransDayField As Integer
        
        Private m_iSendByTransMonthField As Integer
        
        Private m_iSendByTransYearField As Integer
        
        Public Property m_eStatus() As enumCheckLicenceStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer carry the bytes as base64 text, which takes 4
        ''' characters for every 3 bytes; a 300-byte payload travels as 400 characters and is
        ''' decoded back to 300 bytes on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrData() As Byte()
            Get
                Return Me.m_arrDataField
            End Get
            Set
                Me.m_arrDataField = value
            End Set
        End Property
        
        Public Property m_lFileLength() As Long
            Get
                Return Me.m_lFileLengthField
            End Get
            Set
                Me.m_lFileLengthField = value
            End Set
        End Property
        
        Public Property m_bDisabled() As Boolean
            Get
                Return Me.m_bDisabledField
            End Get
            Set
                Me.m_bDisabledField = value
            End Set
        End Property
        
        Public Property m_bAutoDiscover() As Boolean
            Get
                Return Me.m_bAutoDiscoverField
            End Get
            Set
                Me.m_bAutoDiscoverField = value
            End Set
        End Property
        
        Public Property m_szWebServiceURL() As String
            Get
                Return Me.m_szWebServiceURLField
            End Get
            Set
                Me.m_szWebServiceURLField = value
            End Set
        End Property
        
        Public Property m_szMailUserName() As String
            Get
                Return Me.m_szMailUserNameField
            End Get
            Set
                Me.m_szMailUserNameField = value
            End Set
        End Property
        
        Public Property m_szMailPassword() As String
            Get
                Return Me.m_szMailPasswordField
            End Get
            Set
                Me.m_szMailPasswordField = value
            End Set
        End Property
        
        Public Property m_szMailHost() As String
            Get
                Return Me.m_szMailHostField
            End Get
            Set
                Me.m_szMailHostField = value
            End Set
        End Property
        
        Public Property m_szMailTo() As String
            Get
                Return Me.m_szMailToField
            End Get
            Set
                Me.m_szMailToField = value
            End Set
        End Property
        
        Public Property m_szMailFrom() As String
            Get
                Return Me.m_szMailFromField
            End Get
            Set
                Me.m_szMailFromField = value
            End Set
        End Property
        
        Public Property m_iMailPort() As Integer
            Get
                Return Me.m_iMailPortField
            End Get
            Set
                Me.m_iMailPortField = value
            End Set
        End Property
        
        Public Property m_bEnableSSL() As Boolean
            Get
                Return Me.m_bEnableSSLField
            End Get
            Set
                Me.m_bEnableSSLField = value
            End Set
        End Property
        
        Public Property m_iSendByTransDay() As Integer
            Get
                Return Me.m_iSendByTransDayField
            End Get
            Set
                Me.m_iSendByTransDayField = value
            End Set
        End Property
        
        Public Property m_iSendByTransMonth() As Integer
            Get
                Return Me.m_iSendByTransMonthField
            End Get
            Set
                Me.m_iSendByTransMonthField = value
            End Set
        End Property
        
        Public Property m_iSendByTransYear() As Integer
            Get
                Return Me.m_iSendByTransYearField
            End Get
            Set
                Me.m_iSendByTransYearField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a payment-code request. The flag, the message and the code are separate elements,
    ''' so a reply can set any of them without the others; nothing here keeps them consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example/FileImportService")>  _
    Public Class cPaymentCodeResult
        
        ''' <summary>
        ''' False when missing, which makes an empty reply look successful; m_szPayCode should also
        ''' be checked for Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Kept as a string, so a code that looks numeric keeps its leading zeros through the round
        ''' trip.
        ''' </summary>
        Private m_szPayCodeField As String
        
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
        
        Public Property m_szPayCode() As String
            Get
                Return Me.m_szPayCodeField
            End Get
            Set
                Me.m_szPayCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One release entry: a release string, a timestamp split into six integers, and an error
    ''' message and flag. The GetKVReleases completion args below return these as an array, one
    ''' element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor.example/FileImportService")>  _
    Public Class cPosLinkReleaseResult
        
        ''' <summary>
        ''' An opaque text value; the shown code does not compare or parse it.
        ''' </summary>
        Private m_szReleaseField As String
        
        ''' <summary>
        ''' Each date part is 0 when its element is absent. DateTime rejects a day or month of 0, so
        ''' the parts should be tested before they are combined.
        ''' </summary>
        Private m_iDayField As Integer
        
        Private m_iMonthField As Integer
        
        Private m_iYearField As Integer
        
        ''' <summary>
        ''' Hour, minute and second have no range checks; out-of-range values such as 24 or 60 are
        ''' stored unchanged.
        ''' </summary>
        Private m_iHourField As Integer
        
        Private m_iMinField As Integer
        
        Private m_iSecField As Integer
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' In this class the flag comes after the message, the reverse of the other result types.
        ''' That ordering decides the element order when an instance is written out.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Public Property m_szRelease() As String
            Get
                Return Me.m_szReleaseField
            End Get
            Set
                Me.m_szReleaseField = value
            End Set
        End Property
        
        Public Property m_iDay() As Integer
            Get
                Return Me.m_iDayField
            End Get
            Set
                Me.m_iDayField = value
            End Set
        End Property
        
        Public Property m_iMonth() As Integer
            Get
                Return Me.m_iMonthField
            End Get
            Set
                Me.m_iMonthField = value
            End Set
        End Property
        
        Public Property m_iYear() As Integer
            Get
                Return Me.m_iYearField
            End Get
            Set
                Me.m_iYearField = value
            End Set
        End Property
        
        Public Property m_iHour() As Integer
            Get
                Return Me.m_iHourField
            End Get
            Set
                Me.m_iHourField = value
            End Set
        End Property
        
        Public Property m_iMin() As Integer
            Get
                Return Me.m_iMinField
            End Get
            Set
                Me.m_iMinField = value
            End Set
        End Property
        
        Public Property m_iSec() As Integer
            Get
                Return Me.m_iSecField
            End Get
            Set
                Me.m_iSecField = value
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
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for the GetTemplates completion handler. The base class keeps the exception,
    ''' the cancelled flag and the caller's state; this class adds only the raw results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTemplatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array from the asynchronous invoke, with the operation's return value in element 0.
        ''' Only the reference is stored; the array itself is not copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can construct it; handlers receive
        ''' instances and do not build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor records the error, the cancellation and userState. userState is
            ' the token that lets a handler tell apart several calls in flight at once.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetTemplatesResult
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. The results array is read only
                ' after that, so a failed call never returns a partial value.
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if element 0 holds another type; a Nothing
                ' element comes back as Nothing.
                Return CType(Me.results(0),cGetTemplatesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetKVReleases; its Result is an array of release entries rather than a
    ''' single object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetKVReleasesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as in the other args classes: one element per return value, so element 0
        ''' here holds the whole release array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPosLinkReleaseResult()
            Get
                ' A cancelled or failed call throws here, so a handler that loops over the
                ' releases must check Error or Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' The cast returns the same array instance the invoke produced. If element 0 is
                ' Nothing the result is Nothing, so test it before looping.
                Return CType(Me.results(0),cPosLinkReleaseResult())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetPaymentCode. A call that completes without an exception can still
    ''' carry m_bError True, so there are two failure paths: Error for transport or service faults,
    ''' and the result's own flag for application errors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPaymentCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array and the three base values are all captured at construction; none of
        ''' them change afterwards.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPaymentCodeResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns a cPaymentCodeResult; the payment code itself is inside it, in
                ' m_szPayCode.
                Return CType(Me.results(0),cPaymentCodeResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetLicenceNumber. Its Result has the same type as CheckPosLinkLicence's,
    ''' so one handler routine can process both replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLicenceNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in every args class here, the caller's userState goes to the base class unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cCheckLicenceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The licence reply returned here still carries its own status enum, which has to
                ' be read even after a successful call.
                Return CType(Me.results(0),cCheckLicenceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetCredentials; the result bundles an error flag with the data string,
    ''' so both need checking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCredentialsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetCredentialsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to cGetCredentialsResult; any other type there raises
                ' InvalidCastException.
                Return CType(Me.results(0),cGetCredentialsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for CheckPosLinkLicence, returning the same licence-check shape as
    ''' GetLicenceNumber.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckPosLinkLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cCheckLicenceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed or cancelled call throws before this cast runs; a successful one yields
                ' the licence reply with its status, payload and settings.
                Return CType(Me.results(0),cCheckLicenceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetLicenceFilev2. It shares its Result type with GetLicenceFile, so code
    ''' that reads the result does not depend on which of the two was called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLicenceFilev2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cLicenceFileResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts the first slot to cLicenceFileResult; a Nothing slot returns Nothing
                ' instead of throwing.
                Return CType(Me.results(0),cLicenceFileResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetLicenceFile; its Result type is the same as in the v2 variant above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLicenceFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cLicenceFileResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cLicenceFileResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for RemoveUpdateFileV2, which shares cRemoveUpdateFileResult with
    ''' RemoveUpdateFile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoveUpdateFileV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cRemoveUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cRemoveUpdateFileResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for RemoveUpdateFile; handlers for the V2 call can reuse its result
    ''' handling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoveUpdateFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cRemoveUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cRemoveUpdateFileResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for CheckForUpdates, with a cCheckForUpdatesResult in its only results slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckForUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cCheckForUpdatesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCheckForUpdatesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for ImportPosLinkImageFile. Import_Result is also the Result type of
    ''' ImportPosLinkFilev2 and UpdatePlus, so a shared handler has to track which operation
    ''' produced it, for example through userState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportPosLinkImageFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Import_Result
            Get
                Me.RaiseExceptionIfNecessary
                ' Import_Result is cast like any other reference type, so an empty slot returns
                ' Nothing.
                Return CType(Me.results(0),Import_Result)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for ImportPosLinkFilev2, returning the same Import_Result as the image
    ''' import and UpdatePlus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportPosLinkFilev2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Import_Result
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Import_Result)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetProgram; the reply is a single cGetProgramResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetProgramResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetProgramResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetPluInfo, whose Result is an array of cPluFile entries rather than one
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPluInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPluFile()
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to the array type; a Nothing slot gives Nothing, so check it before
                ' iterating.
                Return CType(Me.results(0),cPluFile())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for UpdatePlus, the third operation here whose Result is Import_Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePlusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Import_Result
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Import_Result)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for PollPrintJobs, carrying a cPollPrintJobsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PollPrintJobsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPollPrintJobsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result on a cancelled poll raises InvalidOperationException, so a
                ' polling loop should check Cancelled first.
                Return CType(Me.results(0),cPollPrintJobsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetServerInfo, carrying a cGetServerInfoResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetServerInfoResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetServerInfoResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for SetSystemPassword; the result type is cSetSystemPasswordResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSystemPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cSetSystemPasswordResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSetSystemPasswordResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetCompanyDetails, carrying a cGetCompanyDetailsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetCompanyDetailsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetCompanyDetailsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for AddNewCompany, carrying a cAddNewCompanyResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddNewCompanyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddNewCompanyResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddNewCompanyResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for PullWeather, carrying a cPullWeatherResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PullWeatherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPullWeatherResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPullWeatherResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for SetCompanyAutoDiscovery. Its Result is a cPullCompanyResult, a type not
    ''' named after this operation, so handlers must cast against that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetCompanyAutoDiscoveryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPullCompanyResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPullCompanyResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for StartSQLServices, carrying a cStartSQLServicesResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartSQLServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cStartSQLServicesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cStartSQLServicesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for DeleteEmptyUpdateFolders, the only class here whose Result is a value
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteEmptyUpdateFoldersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Integer result, so there is no Nothing to test for; see the cast below for how an empty
        ''' slot behaves.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' VB's CType converts a Nothing element to 0 instead of throwing, so 0 can mean
                ' either an empty slot or a genuine zero from the service.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for SetPrinterDocStatus, carrying a cSetPrinterDocStatusResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetPrinterDocStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cSetPrinterDocStatusResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSetPrinterDocStatusResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetPrinterDocs. Its Result is a single cGetPrinterDocResult, not an
    ''' array, even though the operation name is plural.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrinterDocsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetPrinterDocResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetPrinterDocResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for AddPrinterDoc; note the Result type cPrinterDocResult differs from
    ''' GetPrinterDocs' cGetPrinterDocResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPrinterDocCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPrinterDocResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPrinterDocResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for ValidateCompanyCredentials, whose Result is the general cResult type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateCompanyCredentialsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a cResult or a type derived from it; anything else fails the
                ' cast.
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetEftDeviceUpdates, carrying a cGetEftDeviceUpdatesResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEftDeviceUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetEftDeviceUpdatesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetEftDeviceUpdatesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for GetLocations, carrying a cGetLocationsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetLocationsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLocationsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for SetWorkspaceCompany. Its Result is typed cAddUserResult, so handlers
    ''' must use that type rather than one named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetWorkspaceCompanyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddUserResult
            Get
                Me.RaiseExceptionIfNecessary
                ' As in every class above, the base check runs first, so this cast is reached only
                ' for a call that neither failed nor was cancelled.
                Return CType(Me.results(0),cAddUserResult)
            End Get
        End Property
    End Class
    
End Namespace
