' Defines the data shapes exchanged with the file import web service. Each is a plain class whose
' public read/write properties XmlSerializer maps onto XML elements in one shared namespace. Every
' property only reads or writes its private backing field, so no type here validates, copies or
' derives anything; callers fill the objects before sending or read them after deserialization.
' Several types nest: GetBioTemplateFilesV2Result holds cFileInfo items, RequestBioTemplatesResult
' holds ClerkBioFileInfo items, BioTemplateFile holds BioTemplateItem entries,
' cCheckForImagesUpdatesResult holds cImageFileList entries, and cHeartBeatv4Result holds a
' cEcrInfo4. Byte arrays travel as base64 text. Result types report failure through fields: a
' Boolean flag or an error code, paired with a message text.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cProxyRequestResult
        
        ''' <summary>
        ''' cProxyRequestResult records the outcome of one remote request: a general error flag and
        ''' text, the response as both text and bytes, an Integer status code, a Double seconds
        ''' value and one flag per failure kind. All backing fields start at their type defaults
        ''' (False, 0, 0.0, Nothing). When an element is missing from incoming XML, XmlSerializer
        ''' leaves that default in place, so False can mean either an explicit False or an absent
        ''' element.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Nothing by default. XmlSerializer omits a Nothing string from outgoing XML, so a reader
        ''' may find no message even when m_bError is True.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The text and binary forms of the response are stored independently. Nothing in this
        ''' class keeps m_szData and m_arrBytes consistent, so each consumer chooses which one to
        ''' read.
        ''' </summary>
        Private m_szDataField As String
        
        ''' <summary>
        ''' Stored exactly as given. 0 is both the default and the value read when the element is
        ''' absent, so 0 alone cannot mark a missing status.
        ''' </summary>
        Private m_iStatusCodeField As Integer
        
        Private m_arrBytesField() As Byte
        
        ''' <summary>
        ''' A Double, so fractional values survive the round trip; for example, 1.25 is written and
        ''' read back as 1.25.
        ''' </summary>
        Private m_dSecondsField As Double
        
        ''' <summary>
        ''' The failure-kind flags from here to m_bUnsupportedContentType are independent Booleans
        ''' with no mutual exclusion. Any combination, such as m_bTimeOut and m_bConnectError both
        ''' True, can be set and serializes as given. Their relation to m_bError is not enforced
        ''' either.
        ''' </summary>
        Private m_bWebExceptionField As Boolean
        
        Private m_bConnectErrorField As Boolean
        
        Private m_bTimeOutField As Boolean
        
        Private m_bSSLErrorField As Boolean
        
        Private m_bTLSErrorField As Boolean
        
        Private m_bUnsupportedContentTypeField As Boolean
        
        ''' <summary>
        ''' Property names become the XML element names because no XmlElementAttribute renames them.
        ''' Renaming any property in this file changes the wire format the service expects.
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
        
        Public Property m_szData() As String
            Get
                Return Me.m_szDataField
            End Get
            Set
                Me.m_szDataField = value
            End Set
        End Property
        
        Public Property m_iStatusCode() As Integer
            Get
                Return Me.m_iStatusCodeField
            End Get
            Set
                Me.m_iStatusCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the array as base64 text, at 4
        ''' characters per 3 bytes rounded up. For example, a 1,000-byte body becomes 4 × 334 =
        ''' 1,336 characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrBytes() As Byte()
            Get
                ' Returns the stored array reference itself, because arrays are reference types. A
                ' caller that changes elements of the returned array changes this object's data as
                ' well.
                Return Me.m_arrBytesField
            End Get
            Set
                Me.m_arrBytesField = value
            End Set
        End Property
        
        Public Property m_dSeconds() As Double
            Get
                Return Me.m_dSecondsField
            End Get
            Set
                Me.m_dSecondsField = value
            End Set
        End Property
        
        Public Property m_bWebException() As Boolean
            Get
                Return Me.m_bWebExceptionField
            End Get
            Set
                Me.m_bWebExceptionField = value
            End Set
        End Property
        
        Public Property m_bConnectError() As Boolean
            Get
                Return Me.m_bConnectErrorField
            End Get
            Set
                Me.m_bConnectErrorField = value
            End Set
        End Property
        
        Public Property m_bTimeOut() As Boolean
            Get
                Return Me.m_bTimeOutField
            End Get
            Set
                Me.m_bTimeOutField = value
            End Set
        End Property
        
        Public Property m_bSSLError() As Boolean
            Get
                Return Me.m_bSSLErrorField
            End Get
            Set
                Me.m_bSSLErrorField = value
            End Set
        End Property
        
        Public Property m_bTLSError() As Boolean
            Get
                Return Me.m_bTLSErrorField
            End Get
            Set
                Me.m_bTLSErrorField = value
            End Set
        End Property
        
        Public Property m_bUnsupportedContentType() As Boolean
            Get
                Return Me.m_bUnsupportedContentTypeField
            End Get
            Set
                Me.m_bUnsupportedContentTypeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cHeaderInfo
        
        ''' <summary>
        ''' A single name/value pair. Nothing here rejects an empty or Nothing name, or stops a list
        ''' of these from repeating a name. Like the other classes here, it is Partial, so members
        ''' can be added in another file of the same namespace. It is also Serializable, so runtime
        ''' serializers copy the private backing fields rather than going through the properties.
        ''' </summary>
        Private m_szNameField As String
        
        Private m_szValField As String
        
        Public Property m_szName() As String
            Get
                Return Me.m_szNameField
            End Get
            Set
                Me.m_szNameField = value
            End Set
        End Property
        
        Public Property m_szVal() As String
            Get
                Return Me.m_szValField
            End Get
            Set
                Me.m_szValField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cUnflagRepatch
        
        ''' <summary>
        ''' cUnflagRepatch carries only an error flag and message, so a caller learns success or
        ''' failure but nothing else from this result. DebuggerStepThrough on the class means
        ''' stepping into these accessors passes straight over them.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cFileInfo
        
        ''' <summary>
        ''' cFileInfo carries one file's bytes with its name and a separate length. m_lFileLength is
        ''' not derived from m_arrData: a 2,048-byte array may arrive with any m_lFileLength.
        ''' Comparing the two, after checking m_arrData for Nothing, is left to the caller. The
        ''' XmlType namespace shared by every class here qualifies these element names; changing it
        ''' on one class changes the qualified names of that class's elements.
        ''' </summary>
        Private m_arrDataField() As Byte
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szFileNameField As String
        
        ''' <summary>
        ''' A 64-bit Long, so it can hold lengths above Integer.MaxValue (2,147,483,647); it
        ''' serializes as xs:long.
        ''' </summary>
        Private m_lFileLengthField As Long
        
        ''' <summary>
        ''' Serialized as base64 text, as in cProxyRequestResult. A Nothing array is omitted from
        ''' the XML rather than written as an empty element.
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
        
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class GetBioTemplateFilesV2Result
        
        ''' <summary>
        ''' The result of a bio template file request. Besides the error pair, it has two plain
        ''' flags, m_bFileHasSameHash and m_bBioTemplatesDisabled, whose values are set entirely by
        ''' the service reply.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_bFileHasSameHashField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' XmlSerializer writes this array as a wrapper element named m_arrBioResult with one
        ''' cFileInfo child per item. An empty array is written as an empty wrapper, while Nothing
        ''' is written as no element at all. On reading, an absent element leaves Nothing, so
        ''' readers check for Nothing before a For Each whichever flags are set.
        ''' </summary>
        Private m_arrBioResultField() As cFileInfo
        
        Private m_bBioTemplatesDisabledField As Boolean
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_bFileHasSameHash() As Boolean
            Get
                Return Me.m_bFileHasSameHashField
            End Get
            Set
                Me.m_bFileHasSameHashField = value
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
        
        Public Property m_arrBioResult() As cFileInfo()
            Get
                Return Me.m_arrBioResultField
            End Get
            Set
                Me.m_arrBioResultField = value
            End Set
        End Property
        
        Public Property m_bBioTemplatesDisabled() As Boolean
            Get
                Return Me.m_bBioTemplatesDisabledField
            End Get
            Set
                Me.m_bBioTemplatesDisabledField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class ClerkBioFileInfo
        
        ''' <summary>
        ''' ClerkBioFileInfo repeats cFileInfo's five data fields (m_arrData, m_bError, m_szError,
        ''' m_szFileName, m_lFileLength) rather than containing or inheriting one. It adds
        ''' m_lClerkID, m_lFingerID and m_bFileHasSameHash, so its XML is not interchangeable with
        ''' cFileInfo's.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        Private m_lFingerIDField As Long
        
        Private m_arrDataField() As Byte
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szFileNameField As String
        
        Private m_lFileLengthField As Long
        
        ''' <summary>
        ''' GetBioTemplateFilesV2Result has a single m_bFileHasSameHash for the whole response. Here
        ''' the flag sits on each item, so one response can mix flagged and unflagged templates.
        ''' </summary>
        Private m_bFileHasSameHashField As Boolean
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        Public Property m_lFingerID() As Long
            Get
                Return Me.m_lFingerIDField
            End Get
            Set
                Me.m_lFingerIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrData() As Byte()
            Get
                Return Me.m_arrDataField
            End Get
            Set
                Me.m_arrDataField = value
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
        
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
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
        
        Public Property m_bFileHasSameHash() As Boolean
            Get
                Return Me.m_bFileHasSameHashField
            End Get
            Set
                Me.m_bFileHasSameHashField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class RequestBioTemplatesResult
        
        ''' <summary>
        ''' Errors can be reported at two levels: this m_bError for the whole request and each
        ''' ClerkBioFileInfo's own m_bError. A False here says nothing about the items, which are
        ''' checked separately.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing by default and when the element is absent. Items keep the order they have in the
        ''' XML.
        ''' </summary>
        Private m_arrTemplatesField() As ClerkBioFileInfo
        
        ''' <summary>
        ''' Set independently of m_arrTemplates. The class does not tie the two together, so the
        ''' array is checked for Nothing regardless of this flag.
        ''' </summary>
        Private m_bBioTemplatesDisabledField As Boolean
        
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
        
        Public Property m_arrTemplates() As ClerkBioFileInfo()
            Get
                Return Me.m_arrTemplatesField
            End Get
            Set
                Me.m_arrTemplatesField = value
            End Set
        End Property
        
        Public Property m_bBioTemplatesDisabled() As Boolean
            Get
                Return Me.m_bBioTemplatesDisabledField
            End Get
            Set
                Me.m_bBioTemplatesDisabledField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class BioTemplateItem
        
        ''' <summary>
        ''' BioTemplateItem pairs a Long finger number with hash text. Nothing here checks the
        ''' hash's format or length, and a Nothing hash is left out of the XML instead of being sent
        ''' as an empty string.
        ''' </summary>
        Private m_lFingerIDField As Long
        
        Private m_szExistingHashField As String
        
        Public Property m_lFingerID() As Long
            Get
                Return Me.m_lFingerIDField
            End Get
            Set
                Me.m_lFingerIDField = value
            End Set
        End Property
        
        Public Property m_szExistingHash() As String
            Get
                Return Me.m_szExistingHashField
            End Get
            Set
                Me.m_szExistingHashField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class BioTemplateFile
        
        ''' <summary>
        ''' BioTemplateFile groups BioTemplateItem entries under one m_lClerkID. Nothing stops two
        ''' items from sharing an m_lFingerID; both serialize in array order.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        Private m_arrBioTemplateItemsField() As BioTemplateItem
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing by default. An empty array produces an empty wrapper element, which differs on
        ''' the wire from leaving this unset.
        ''' </summary>
        Public Property m_arrBioTemplateItems() As BioTemplateItem()
            Get
                Return Me.m_arrBioTemplateItemsField
            End Get
            Set
                Me.m_arrBioTemplateItemsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cGetImageFileResult
        
        ''' <summary>
        ''' cGetImageFileResult reports errors through m_eErrorCode, typed as eImageErrorCode, plus
        ''' m_szError, instead of a Boolean flag. m_bCompressed is a plain flag; the code here never
        ''' applies it to m_arrData, so any handling based on it happens in callers. m_lFileLength
        ''' is likewise not taken from m_arrData.Length.
        ''' </summary>
        Private m_arrDataField() As Byte
        
        Private m_eErrorCodeField As eImageErrorCode
        
        Private m_szErrorField As String
        
        Private m_lFileLengthField As Long
        
        Private m_bCompressedField As Boolean
        
        ''' <summary>
        ''' Same base64 mapping as the other byte arrays. For example, a 300-byte image travels as
        ''' 400 characters.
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
        
        Public Property m_eErrorCode() As eImageErrorCode
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        
        Public Property m_lFileLength() As Long
            Get
                Return Me.m_lFileLengthField
            End Get
            Set
                Me.m_lFileLengthField = value
            End Set
        End Property
        
        Public Property m_bCompressed() As Boolean
            Get
                Return Me.m_bCompressedField
            End Get
            Set
                Me.m_bCompressedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cImageFileList
        
        ''' <summary>
        ''' One entry of an image update list: file name, Long size, update kind, image kind and
        ''' checksum text. Nothing here compares m_szCheckSum with any file contents, or m_lFileSize
        ''' with any downloaded bytes.
        ''' </summary>
        Private m_szFileNameField As String
        
        Private m_lFileSizeField As Long
        
        Private m_eUpdateTypeField As eNumImageUpdateType
        
        Private m_eImageTypeField As eNumImageType
        
        Private m_szCheckSumField As String
        
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
            End Set
        End Property
        
        Public Property m_lFileSize() As Long
            Get
                Return Me.m_lFileSizeField
            End Get
            Set
                Me.m_lFileSizeField = value
            End Set
        End Property
        
        Public Property m_eUpdateType() As eNumImageUpdateType
            Get
                Return Me.m_eUpdateTypeField
            End Get
            Set
                Me.m_eUpdateTypeField = value
            End Set
        End Property
        
        Public Property m_eImageType() As eNumImageType
            Get
                Return Me.m_eImageTypeField
            End Get
            Set
                Me.m_eImageTypeField = value
            End Set
        End Property
        
        Public Property m_szCheckSum() As String
            Get
                Return Me.m_szCheckSumField
            End Get
            Set
                Me.m_szCheckSumField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cCheckForImagesUpdatesResult
        
        ''' <summary>
        ''' m_lUpdatesFound is a separate Long, not computed from m_arrFiles, so it can differ from
        ''' m_arrFiles.Length. For example, a reply with m_lUpdatesFound = 3 and no m_arrFiles
        ''' element deserializes without complaint and leaves m_arrFiles as Nothing.
        ''' </summary>
        Private m_arrFilesField() As cImageFileList
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lUpdatesFoundField As Long
        
        ''' <summary>
        ''' Each element is serialized as a cImageFileList child inside an m_arrFiles wrapper.
        ''' Nothing versus an empty array follows the same rule as the other arrays here.
        ''' </summary>
        Public Property m_arrFiles() As cImageFileList()
            Get
                Return Me.m_arrFilesField
            End Get
            Set
                Me.m_arrFilesField = value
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
        
        Public Property m_lUpdatesFound() As Long
            Get
                Return Me.m_lUpdatesFoundField
            End Get
            Set
                Me.m_lUpdatesFoundField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class HeartBearResult_Result
        
        ''' <summary>
        ''' HeartBearResult_Result uses property names without the m_ prefix, so its XML elements
        ''' are lErrorCode, szErrorDesc and so on. cHeartBeatv4Result's matching values travel as
        ''' m_lErrorCode, m_szErrorDesc and so on. Code moving values between the two shapes must
        ''' map the names by hand.
        ''' </summary>
        Private lErrorCodeField As Long
        
        Private szErrorDescField As String
        
        ''' <summary>
        ''' Only HeartBearResult_Result has this flag; cHeartBeatv4Result has no counterpart.
        ''' </summary>
        Private bUpdateRequiredField As Boolean
        
        ''' <summary>
        ''' The update moment is split into four Integers with no minute or second part and no range
        ''' checks. For example, iMonthToUpdate = 13 is stored and serialized as is. It fails only
        ''' where a caller builds New DateTime(iYearToUpdate, iMonthToUpdate, iDayToUpdate,
        ''' iHourToUpdate, 0, 0), which throws ArgumentOutOfRangeException.
        ''' </summary>
        Private iHourToUpdateField As Integer
        
        Private iDayToUpdateField As Integer
        
        Private iMonthToUpdateField As Integer
        
        Private iYearToUpdateField As Integer
        
        ''' <summary>
        ''' Kept as free text; nothing here parses or compares version strings.
        ''' </summary>
        Private szUpdateToVersionField As String
        
        Public Property lErrorCode() As Long
            Get
                Return Me.lErrorCodeField
            End Get
            Set
                Me.lErrorCodeField = value
            End Set
        End Property
        
        Public Property szErrorDesc() As String
            Get
                Return Me.szErrorDescField
            End Get
            Set
                Me.szErrorDescField = value
            End Set
        End Property
        
        Public Property bUpdateRequired() As Boolean
            Get
                Return Me.bUpdateRequiredField
            End Get
            Set
                Me.bUpdateRequiredField = value
            End Set
        End Property
        
        Public Property iHourToUpdate() As Integer
            Get
                Return Me.iHourToUpdateField
            End Get
            Set
                Me.iHourToUpdateField = value
            End Set
        End Property
        
        Public Property iDayToUpdate() As Integer
            Get
                Return Me.iDayToUpdateField
            End Get
            Set
                Me.iDayToUpdateField = value
            End Set
        End Property
        
        Public Property iMonthToUpdate() As Integer
            Get
                Return Me.iMonthToUpdateField
            End Get
            Set
                Me.iMonthToUpdateField = value
            End Set
        End Property
        
        Public Property iYearToUpdate() As Integer
            Get
                Return Me.iYearToUpdateField
            End Get
            Set
                Me.iYearToUpdateField = value
            End Set
        End Property
        
        Public Property szUpdateToVersion() As String
            Get
                Return Me.szUpdateToVersionField
            End Get
            Set
                Me.szUpdateToVersionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.vendor-systems.example/FileImportService")>  _
    Partial Public Class cHeartBeatv4Result
        
        ''' <summary>
        ''' cHeartBeatv4Result extends the older heartbeat shape with counters, a command value,
        ''' settings and a nested cEcrInfo4, all plain fields filled from the service reply. Every
        ''' numeric field reads 0 when its element is absent, the same as an explicit 0.
        ''' </summary>
        Private m_lErrorCodeField As Long
        
        Private m_szErrorDescField As String
        
        ''' <summary>
        ''' The same four-part update time as HeartBearResult_Result, with the same lack of range
        ''' checks.
        ''' </summary>
        Private m_iHourToUpdateField As Integer
        
        Private m_iDayToUpdateField As Integer
        
        Private m_iMonthToUpdateField As Integer
        
        Private m_iYearToUpdateField As Integer
        
        Private m_szUpdateToVersionField As String
        
        ''' <summary>
        ''' A single Long rather than a dedicated type, so the mapping of its numbers to actions is
        ''' defined outside this class.
        ''' </summary>
        Private m_lTerminalCommandField As Long
        
        ''' <summary>
        ''' The availability counters here and m_lClerkMessagesAvailable are independent Longs,
        ''' serialized as xs:long. m_iEftDeviceUpdates and m_iImageUpdatesAvailable further down are
        ''' Integers and map to xs:int, so their range is smaller.
        ''' </summary>
        Private m_lPosUpdatesAvailableField As Long
        
        Private m_lPosCommandsAvailableField As Long
        
        Private m_lClerkMessagesAvailableField As Long
        
        ''' <summary>
        ''' Like every Boolean in this class, a reply that omits the element reads the same as an
        ''' explicit False.
        ''' </summary>
        Private m_bMaxDownloadsReachedField As Boolean
        
        ''' <summary>
        ''' Free text; nothing here checks that it forms a valid host name.
        ''' </summary>
        Private m_szTELLERIOSystemsDomainField As String
        
        Private m_eCommsStatusField As eCommsState
        
        ''' <summary>
        ''' A nested object that is Nothing by default and when its element is absent, so reading
        ''' its members needs a Nothing check first.
        ''' </summary>
        Private m_objEcrRetField As cEcrInfo4
        
        Private m_iEftDeviceUpdatesField As Integer
        
        Private m_iImageUpdatesAvailableField As Integer
        
        ''' <summary>
        ''' Held as a String, not System.Net.IPAddress, so nothing here parses or validates the
        ''' address.
        ''' </summary>
        Private m_szRouterIPField As String
        
        Private m_bRepatchField As Boolean
        
        Private m_eSetWindowsUpdateField As enumWindowsUpdateStatus
        
        Private m_szCompanyNameField As String
        
        Private m_szLocationDescField As String
        
        Private m_bLoadRemoteAssistanceField As Boolean
        
        ''' <summary>
        ''' An Integer stored as sent. Nothing in this class combines it with the update-time
        ''' fields.
        ''' </summary>
        Private m_iStaggerDayMinField As Integer
        
        Private m_bSuspendTerminalField As Boolean
        
        Public Property m_lErrorCode() As Long
            Get
                Return Me.m_lErrorCodeField
            End Get
            Set
                Me.m_lErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
        
        Public Property m_iHourToUpdate() As Integer
            Get
                Return Me.m_iHourToUpdateField
            End Get
            Set
                Me.m_iHourToUpdateField = value
            End Set
        End Property
        
        Public Property m_iDayToUpdate() As Integer
            Get
                Return Me.m_iDayToUpdateField
            End Get
            Set
                Me.m_iDayToUpdateField = value
            End Set
        End Property
        
        Public Property m_iMonthToUpdate() As Integer
            Get
                Return Me.m_iMonthToUpdateField
            End Get
            Set
                Me.m_iMonthToUpdateField = value
            End Set
        End Property
        
        Public Property m_iYearToUpdate() As Integer
            Get
                Return Me.m_iYearToUpdateField
            End Get
            Set
                Me.m_iYearToUpdateField = value
            End Set
        End Property
        
        Public Property m_szUpdateToVersion() As String
            Get
                Return Me.m_szUpdateToVersionField
            End Get
            Set
                Me.m_szUpdateToVersionField = value
            End Set
        End Property
        
        Public Property m_lTerminalCommand() As Long
            Get
                Return Me.m_lTerminalCommandField
            End Get
            Set
                Me.m_lTerminalCommandField = value
            End Set
        End Property
        
        Public Property m_lPosUpdatesAvailable() As Long
            Get
                Return Me.m_lPosUpdatesAvailableField
            End Get
            Set
                Me.m_lPosUpdatesAvailableField = value
            End Set
        End Property
        
        Public Property m_lPosCommandsAvailable() As Long
            Get
                Return Me.m_lPosCommandsAvailableField
            End Get
            Set
                Me.m_lPosCommandsAvailableField = value
            End Set
        End Property
        
        Public Property m_lClerkMessagesAvailable() As Long
            Get
                Return Me.m_lClerkMessagesAvailableField
            End Get
            Set
                Me.m_lClerkMessagesAvailableField = value
            End Set
        End Property
        
        Public Property m_bMaxDownloadsReached() As Boolean
            Get
                Return Me.m_bMaxDownloadsReachedField
            End Get
            Set
                Me.m_bMaxDownloadsReachedField = value
            End Set
        End Property
        
        Public Property m_szTELLERIOSystemsDomain() As String
            Get
                Return Me.m_szTELLERIOSystemsDomainField
            End Get
            Set
                Me.m_szTELLERIOSystemsDomainField = value
            End Set
        End Property
        
        Public Property m_eCommsStatus() As eCommsState
            Get
                Return Me.m_eCommsStatusField
            End Get
            Set
                Me.m_eCommsStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this stores the reference passed in, so later changes made through that
        ''' reference show through this property too.
        ''' </summary>
        Public Property m_objEcrRet() As cEcrInfo4
            Get
                Return Me.m_objEcrRetField
            End Get
            Set
                Me.m_objEcrRetField = value
            End Set
        End Property
        
        Public Property m_iEftDeviceUpdates() As Integer
            Get
                Return Me.m_iEftDeviceUpdatesField
            End Get
            Set
                Me.m_iEftDeviceUpdatesField = value
            End Set
        End Property
        
        Public Property m_iImageUpdatesAvailable() As Integer
            Get
                Return Me.m_iImageUpdatesAvailableField
            End Get
            Set
                Me.m_iImageUpdatesAvailableField = value
            End Set
        End Property
        
        Public Property m_szRouterIP() As String
            Get
                Return Me.m_szRouterIPField
            End Get
            Set
                Me.m_szRouterIPField = value
            End Set
        End Property
        
        Public Property m_bRepatch() As Boolean
            Get
                Return Me.m_bRepatchField
            End Get
            Set
                Me.m_bRepatchField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as enumWindowsUpdateStatus; the value is only stored and returned here, with no
        ''' logic attached.
        ''' </summary>
        Public Property m_eSetWindowsUpdate() As enumWindowsUpdateStatus
            Get
                Return Me.m_eSetWindowsUpdateField
            End Get
            Set
                Me.m_eSetWindowsUpdateField = value
            End Set
        End Property
        
        Public Property m_szCompanyName() As String
            Get
                Return Me.m_szCompanyNameField
            End Get
            Set
                Me.m_szCompanyNameField = value
            End Set
        End Property
        
        Public Property m_szLocationDesc() As String
            Get
                Return Me.m_szLocationDescField
            End Get
            Set
                Me.m_szLocationDescField = value
            End Set
        End Property
        
        Public Property m_bLoadRemoteAssistance() As Boolean
            Get
                Return Me.m_bLoadRemoteAssistanceField
            End Get
            Set
                Me.m_bLoadRemoteAssistanceField = value
            End Set
        End Property
        
        Public Property m_iStaggerDayMin() As Integer
            Get
                Return Me.m_iStaggerDayMinField
            End Get
            Set
                Me.m_iStaggerDayMinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read after deserialization like every other field. If the element is missing, this stays
        ''' False.
        ''' </summary>
        Public Property m_bSuspendTerminal() As Boolean
            Get
                Return Me.m_bSuspendTerminalField
            End Get
            Set
                Me.m_bSuspendTerminalField = value
            End Set
        End Property
    End Class
    
End Namespace
