' Declares the data classes that a web service client exchanges with the file import service. Each
' class is a plain holder: one private backing field per value and one public read/write property
' that only returns or stores that field, with no validation, defaults or links between fields.
' XmlSerializer reads and writes the public properties as child elements in the service's XML
' namespace, so the property names, types and attributes define the format on the wire. Several
' result classes nest others through arrays: ProductReturnStruct holds ProductStruct,
' CategoryReturnStruct holds SubCatStruct, cServerFilesResult holds cServerFileList and
' cCheckColResult holds cCheckColsResult. No call order is needed, and any property may be set or
' read at any time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace EposFileImportService
    
    ''' <summary>
    ''' Terminal configuration record, written as one XML element whose children are named exactly
    ''' like the properties below. SerializableAttribute lets runtime serializers copy the private
    ''' backing fields, while XmlSerializer uses only the public properties. DebuggerStepThrough
    ''' makes the debugger step over every accessor in the class, so to watch a value change, put
    ''' the breakpoint in the calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cEcrInfo
        
        ''' <summary>
        ''' Each backing field is reached only through the property of the same name without the
        ''' Field suffix. A new instance starts with strings and arrays as Nothing, numbers as 0,
        ''' Booleans as False and Dates at Date.MinValue. Any element missing from incoming XML
        ''' leaves its field at that default.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Long fields map to the 64-bit xs:long schema type and Integer fields map to the 32-bit
        ''' xs:int type. As a result, an incoming Integer element holding 3000000000 fails to
        ''' deserialize, while the same number in a Long element is accepted.
        ''' </summary>
        Private m_lTerminalNoField As Long
        
        Private m_szDescriptionField As String
        
        Private m_szIPADDRESSField As String
        
        Private m_szHostNameField As String
        
        Private m_lReceiptPrinterField As Long
        
        Private m_bIsMasterField As Boolean
        
        ''' <summary>
        ''' Declared as Integer, unlike the Long fields that share its l prefix. Its values are
        ''' therefore limited to -2147483648 through 2147483647 and it is written as xs:int.
        ''' </summary>
        Private m_lBackupEcrField As Integer
        
        Private m_iLocationField As Integer
        
        Private m_bHandHeldField As Boolean
        
        Private m_iDefaultKeyboardLevelField As Integer
        
        Private m_iDefaultPriceLevelField As Integer
        
        Private m_iDefaultFloorPlanLevelField As Integer
        
        Private m_iClerkTimeoutField As Integer
        
        Private m_lVLanNoField As Long
        
        Private m_bMultiAddressesDetectedField As Boolean
        
        ''' <summary>
        ''' A Date is a value type and defaults to Date.MinValue. A record that never receives a
        ''' business date still writes one, as midnight on 1 January of year 1, because
        ''' XmlSerializer writes value-type members even when they are unset.
        ''' </summary>
        Private m_dtBusinessDateField As Date
        
        Private m_lEcrModelField As Long
        
        Private m_szBroadCastAddressField As String
        
        ''' <summary>
        ''' This Boolean array has no array attribute, so XmlSerializer writes a wrapper element
        ''' named after the property with one boolean child per entry. For example, True, False,
        ''' True becomes three children with the text true, false and true. A Nothing array leaves
        ''' out the wrapper, and an empty array writes an empty wrapper; a reader gets back Nothing
        ''' and an empty array respectively.
        ''' </summary>
        Private m_arrEnabledPrintersField() As Boolean
        
        Private m_lLicenceNoField As Long
        
        ''' <summary>
        ''' A plain Long with no bit constants or helper members, so the whole 64-bit value travels
        ''' as one number. Any meaning given to single bits is applied outside this class.
        ''' </summary>
        Private m_lFlags1Field As Long
        
        ''' <summary>
        ''' The business-day start is held as two separate Integers, one for the hour and one for
        ''' the minute. Nothing checks their range, so an hour of 25 or a minute of 75 passes
        ''' through serialization unchanged.
        ''' </summary>
        Private m_iBusDayStartHourField As Integer
        
        Private m_iBusDayStartMinField As Integer
        
        Private m_szLocalRangeField As String
        
        Private m_bPosLinkUpdateUsesProxyField As Boolean
        
        Private m_szProxyServerField As String
        
        Private m_szProxyUserField As String
        
        Private m_szProxyPasswordField As String
        
        Private m_szProxyDomainField As String
        
        ''' <summary>
        ''' The proxy port is an Integer that defaults to 0 when never set, and no range check
        ''' applies.
        ''' </summary>
        Private m_iProxyPortField As Integer
        
        Private m_bLoyaltyUsesProxyField As Boolean
        
        Private m_bRoomsUsesProxyField As Boolean
        
        Private m_bSendTransUsesProxyField As Boolean
        
        Private m_lDefaultSeatAreaField As Long
        
        Private m_iRearDispCommPortField As Integer
        
        Private m_lQuickServiceTopKeyboardField As Long
        
        Private m_lQuickServiceBottomKeyboardField As Long
        
        Private m_lCashDrawerTypeField As Long
        
        Private m_lEFTSystemField As Long
        
        Private m_iEFTComPortField As Integer
        
        Private m_lEFTBaudRateField As Long
        
        Private m_szCurrentVersionField As String
        
        Private m_szComputerIDField As String
        
        ''' <summary>
        ''' Every getter returns its backing field and every setter stores it, with nothing else.
        ''' The property name, including the m_ prefix, is the XML element name. If you rename a
        ''' property, the element it writes changes, and an element under the old name is ignored on
        ''' reading, leaving the field at its default.
        ''' </summary>
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                ' Assigning Nothing stores Nothing, and XmlSerializer then leaves out the element
                ' instead of writing an empty one. An empty string instead writes an empty
                ' element, which reads back as an empty string.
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
        
        ''' <summary>
        ''' Option Strict is Off, so callers may assign a Double or a String here and Visual Basic
        ''' converts the value at run time at the call site. Assigning 2.5 stores 2 because the
        ''' conversion rounds half to even, and assigning a non-numeric string raises
        ''' InvalidCastException in the caller, not in this setter.
        ''' </summary>
        Public Property m_lTerminalNo() As Long
            Get
                Return Me.m_lTerminalNoField
            End Get
            Set
                Me.m_lTerminalNoField = value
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
        
        ''' <summary>
        ''' The IP address and host name are free text; nothing here parses them or checks their
        ''' format.
        ''' </summary>
        Public Property m_szIPADDRESS() As String
            Get
                Return Me.m_szIPADDRESSField
            End Get
            Set
                Me.m_szIPADDRESSField = value
            End Set
        End Property
        
        Public Property m_szHostName() As String
            Get
                Return Me.m_szHostNameField
            End Get
            Set
                Me.m_szHostNameField = value
            End Set
        End Property
        
        Public Property m_lReceiptPrinter() As Long
            Get
                Return Me.m_lReceiptPrinterField
            End Get
            Set
                Me.m_lReceiptPrinterField = value
            End Set
        End Property
        
        Public Property m_bIsMaster() As Boolean
            Get
                Return Me.m_bIsMasterField
            End Get
            Set
                Me.m_bIsMasterField = value
            End Set
        End Property
        
        Public Property m_lBackupEcr() As Integer
            Get
                Return Me.m_lBackupEcrField
            End Get
            Set
                Me.m_lBackupEcrField = value
            End Set
        End Property
        
        Public Property m_iLocation() As Integer
            Get
                Return Me.m_iLocationField
            End Get
            Set
                Me.m_iLocationField = value
            End Set
        End Property
        
        Public Property m_bHandHeld() As Boolean
            Get
                Return Me.m_bHandHeldField
            End Get
            Set
                Me.m_bHandHeldField = value
            End Set
        End Property
        
        Public Property m_iDefaultKeyboardLevel() As Integer
            Get
                Return Me.m_iDefaultKeyboardLevelField
            End Get
            Set
                Me.m_iDefaultKeyboardLevelField = value
            End Set
        End Property
        
        Public Property m_iDefaultPriceLevel() As Integer
            Get
                Return Me.m_iDefaultPriceLevelField
            End Get
            Set
                Me.m_iDefaultPriceLevelField = value
            End Set
        End Property
        
        Public Property m_iDefaultFloorPlanLevel() As Integer
            Get
                Return Me.m_iDefaultFloorPlanLevelField
            End Get
            Set
                Me.m_iDefaultFloorPlanLevelField = value
            End Set
        End Property
        
        Public Property m_iClerkTimeout() As Integer
            Get
                Return Me.m_iClerkTimeoutField
            End Get
            Set
                Me.m_iClerkTimeoutField = value
            End Set
        End Property
        
        Public Property m_lVLanNo() As Long
            Get
                Return Me.m_lVLanNoField
            End Get
            Set
                Me.m_lVLanNoField = value
            End Set
        End Property
        
        Public Property m_bMultiAddressesDetected() As Boolean
            Get
                Return Me.m_bMultiAddressesDetectedField
            End Get
            Set
                Me.m_bMultiAddressesDetectedField = value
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
        
        Public Property m_lEcrModel() As Long
            Get
                Return Me.m_lEcrModelField
            End Get
            Set
                Me.m_lEcrModelField = value
            End Set
        End Property
        
        Public Property m_szBroadCastAddress() As String
            Get
                Return Me.m_szBroadCastAddressField
            End Get
            Set
                Me.m_szBroadCastAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array reference itself, and the setter keeps the caller's
        ''' array. Changing an element through either reference therefore changes what this object
        ''' serializes later.
        ''' </summary>
        Public Property m_arrEnabledPrinters() As Boolean()
            Get
                Return Me.m_arrEnabledPrintersField
            End Get
            Set
                Me.m_arrEnabledPrintersField = value
            End Set
        End Property
        
        Public Property m_lLicenceNo() As Long
            Get
                Return Me.m_lLicenceNoField
            End Get
            Set
                Me.m_lLicenceNoField = value
            End Set
        End Property
        
        Public Property m_lFlags1() As Long
            Get
                Return Me.m_lFlags1Field
            End Get
            Set
                Me.m_lFlags1Field = value
            End Set
        End Property
        
        Public Property m_iBusDayStartHour() As Integer
            Get
                Return Me.m_iBusDayStartHourField
            End Get
            Set
                Me.m_iBusDayStartHourField = value
            End Set
        End Property
        
        Public Property m_iBusDayStartMin() As Integer
            Get
                Return Me.m_iBusDayStartMinField
            End Get
            Set
                Me.m_iBusDayStartMinField = value
            End Set
        End Property
        
        Public Property m_szLocalRange() As String
            Get
                Return Me.m_szLocalRangeField
            End Get
            Set
                Me.m_szLocalRangeField = value
            End Set
        End Property
        
        Public Property m_bPosLinkUpdateUsesProxy() As Boolean
            Get
                Return Me.m_bPosLinkUpdateUsesProxyField
            End Get
            Set
                Me.m_bPosLinkUpdateUsesProxyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The proxy server, user, password and domain are stored as ordinary strings, like every
        ''' other string here.
        ''' </summary>
        Public Property m_szProxyServer() As String
            Get
                Return Me.m_szProxyServerField
            End Get
            Set
                Me.m_szProxyServerField = value
            End Set
        End Property
        
        Public Property m_szProxyUser() As String
            Get
                Return Me.m_szProxyUserField
            End Get
            Set
                Me.m_szProxyUserField = value
            End Set
        End Property
        
        Public Property m_szProxyPassword() As String
            Get
                Return Me.m_szProxyPasswordField
            End Get
            Set
                Me.m_szProxyPasswordField = value
            End Set
        End Property
        
        Public Property m_szProxyDomain() As String
            Get
                Return Me.m_szProxyDomainField
            End Get
            Set
                Me.m_szProxyDomainField = value
            End Set
        End Property
        
        Public Property m_iProxyPort() As Integer
            Get
                Return Me.m_iProxyPortField
            End Get
            Set
                Me.m_iProxyPortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of these Boolean switches is written as true or false and defaults to False.
        ''' Nothing ties them to the proxy server, user, port or domain properties, so setting a
        ''' switch without those values is accepted.
        ''' </summary>
        Public Property m_bLoyaltyUsesProxy() As Boolean
            Get
                Return Me.m_bLoyaltyUsesProxyField
            End Get
            Set
                Me.m_bLoyaltyUsesProxyField = value
            End Set
        End Property
        
        Public Property m_bRoomsUsesProxy() As Boolean
            Get
                Return Me.m_bRoomsUsesProxyField
            End Get
            Set
                Me.m_bRoomsUsesProxyField = value
            End Set
        End Property
        
        Public Property m_bSendTransUsesProxy() As Boolean
            Get
                Return Me.m_bSendTransUsesProxyField
            End Get
            Set
                Me.m_bSendTransUsesProxyField = value
            End Set
        End Property
        
        Public Property m_lDefaultSeatArea() As Long
            Get
                Return Me.m_lDefaultSeatAreaField
            End Get
            Set
                Me.m_lDefaultSeatAreaField = value
            End Set
        End Property
        
        Public Property m_iRearDispCommPort() As Integer
            Get
                Return Me.m_iRearDispCommPortField
            End Get
            Set
                Me.m_iRearDispCommPortField = value
            End Set
        End Property
        
        Public Property m_lQuickServiceTopKeyboard() As Long
            Get
                Return Me.m_lQuickServiceTopKeyboardField
            End Get
            Set
                Me.m_lQuickServiceTopKeyboardField = value
            End Set
        End Property
        
        Public Property m_lQuickServiceBottomKeyboard() As Long
            Get
                Return Me.m_lQuickServiceBottomKeyboardField
            End Get
            Set
                Me.m_lQuickServiceBottomKeyboardField = value
            End Set
        End Property
        
        Public Property m_lCashDrawerType() As Long
            Get
                Return Me.m_lCashDrawerTypeField
            End Get
            Set
                Me.m_lCashDrawerTypeField = value
            End Set
        End Property
        
        Public Property m_lEFTSystem() As Long
            Get
                Return Me.m_lEFTSystemField
            End Get
            Set
                Me.m_lEFTSystemField = value
            End Set
        End Property
        
        Public Property m_iEFTComPort() As Integer
            Get
                Return Me.m_iEFTComPortField
            End Get
            Set
                Me.m_iEFTComPortField = value
            End Set
        End Property
        
        Public Property m_lEFTBaudRate() As Long
            Get
                Return Me.m_lEFTBaudRateField
            End Get
            Set
                Me.m_lEFTBaudRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The version and computer identifier are free text, and no format is enforced.
        ''' </summary>
        Public Property m_szCurrentVersion() As String
            Get
                Return Me.m_szCurrentVersionField
            End Get
            Set
                Me.m_szCurrentVersionField = value
            End Set
        End Property
        
        Public Property m_szComputerID() As String
            Get
                Return Me.m_szComputerIDField
            End Get
            Set
                Me.m_szComputerIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result record for one database, table and index, holding two Double percentages and a
    ''' rebuild outcome. The fields are not linked: a False m_bRebuildOK can arrive with any
    ''' percentage values, and m_szRebuildError is simply Nothing when the sender leaves it out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cCheckDefragResult
        
        Private m_szDatabaseField As String
        
        Private m_szTableField As String
        
        Private m_szIndexField As String
        
        ''' <summary>
        ''' Doubles are written in round-trip form with a period as the decimal separator, whatever
        ''' the current culture. For example, 12.5 is written as 12.5 even on a machine whose
        ''' culture uses a comma.
        ''' </summary>
        Private m_dPercDefragField As Double
        
        Private m_bRebuildOKField As Boolean
        
        Private m_dPercDefragAfterDefragField As Double
        
        Private m_szRebuildErrorField As String
        
        Public Property m_szDatabase() As String
            Get
                Return Me.m_szDatabaseField
            End Get
            Set
                Me.m_szDatabaseField = value
            End Set
        End Property
        
        Public Property m_szTable() As String
            Get
                Return Me.m_szTableField
            End Get
            Set
                Me.m_szTableField = value
            End Set
        End Property
        
        Public Property m_szIndex() As String
            Get
                Return Me.m_szIndexField
            End Get
            Set
                Me.m_szIndexField = value
            End Set
        End Property
        
        Public Property m_dPercDefrag() As Double
            Get
                Return Me.m_dPercDefragField
            End Get
            Set
                Me.m_dPercDefragField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the default is False, a response that lacks this element reads as a failed
        ''' rebuild.
        ''' </summary>
        Public Property m_bRebuildOK() As Boolean
            Get
                Return Me.m_bRebuildOKField
            End Get
            Set
                Me.m_bRebuildOKField = value
            End Set
        End Property
        
        Public Property m_dPercDefragAfterDefrag() As Double
            Get
                Return Me.m_dPercDefragAfterDefragField
            End Get
            Set
                Me.m_dPercDefragAfterDefragField = value
            End Set
        End Property
        
        Public Property m_szRebuildError() As String
            Get
                Return Me.m_szRebuildErrorField
            End Get
            Set
                Me.m_szRebuildErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record of an update request, holding an expiry time, company and location strings, a till
    ''' number, an application type and an update version string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cSentUpdateRequest
        
        ''' <summary>
        ''' The expiry Date is written according to its Kind. A local time carries the machine's
        ''' offset, a UTC time ends in Z, and an unspecified time carries no offset. Comparing
        ''' expiry times produced on machines in different time zones therefore depends on how each
        ''' value was created.
        ''' </summary>
        Private m_dtExpireTimeField As Date
        
        Private m_szCompanyField As String
        
        Private m_szLocationField As String
        
        Private m_lTillNoField As Long
        
        ''' <summary>
        ''' XmlSerializer writes an eApplicationID value as the member's name, not its number. If
        ''' the receiving side does not define that name, deserialization fails.
        ''' </summary>
        Private m_eAppTypeField As eApplicationID
        
        Private m_szUpdateVersionField As String
        
        Public Property m_dtExpireTime() As Date
            Get
                Return Me.m_dtExpireTimeField
            End Get
            Set
                Me.m_dtExpireTimeField = value
            End Set
        End Property
        
        Public Property m_szCompany() As String
            Get
                Return Me.m_szCompanyField
            End Get
            Set
                Me.m_szCompanyField = value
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
        
        Public Property m_lTillNo() As Long
            Get
                Return Me.m_lTillNoField
            End Get
            Set
                Me.m_lTillNoField = value
            End Set
        End Property
        
        Public Property m_eAppType() As eApplicationID
            Get
                Return Me.m_eAppTypeField
            End Get
            Set
                Me.m_eAppTypeField = value
            End Set
        End Property
        
        Public Property m_szUpdateVersion() As String
            Get
                Return Me.m_szUpdateVersionField
            End Get
            Set
                Me.m_szUpdateVersionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of a mail test: the settings used (server, port, SSL switch, user name, password,
    ''' sender, recipient and DNS host) together with a sent flag and error text. m_bSentOK and
    ''' m_szErrorMessage are independent fields, so a reader should not assume that one implies the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cTestEmailResult
        
        Private m_szErrorMessageField As String
        
        Private m_bMailEnableSSLField As Boolean
        
        Private m_iMailPortField As Integer
        
        Private m_szMailServerField As String
        
        Private m_szMailUserNameField As String
        
        Private m_szMailPasswordField As String
        
        Private m_szMailFromField As String
        
        Private m_szToField As String
        
        Private m_szDNSHostUsedField As String
        
        Private m_bSentOKField As Boolean
        
        Public Property m_szErrorMessage() As String
            Get
                Return Me.m_szErrorMessageField
            End Get
            Set
                Me.m_szErrorMessageField = value
            End Set
        End Property
        
        Public Property m_bMailEnableSSL() As Boolean
            Get
                Return Me.m_bMailEnableSSLField
            End Get
            Set
                Me.m_bMailEnableSSLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The mail port is an Integer that defaults to 0 when unset, and nothing checks it against
        ''' the SSL switch.
        ''' </summary>
        Public Property m_iMailPort() As Integer
            Get
                Return Me.m_iMailPortField
            End Get
            Set
                Me.m_iMailPortField = value
            End Set
        End Property
        
        Public Property m_szMailServer() As String
            Get
                Return Me.m_szMailServerField
            End Get
            Set
                Me.m_szMailServerField = value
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
        
        Public Property m_szMailFrom() As String
            Get
                Return Me.m_szMailFromField
            End Get
            Set
                Me.m_szMailFromField = value
            End Set
        End Property
        
        Public Property m_szTo() As String
            Get
                Return Me.m_szToField
            End Get
            Set
                Me.m_szToField = value
            End Set
        End Property
        
        Public Property m_szDNSHostUsed() As String
            Get
                Return Me.m_szDNSHostUsedField
            End Get
            Set
                Me.m_szDNSHostUsedField = value
            End Set
        End Property
        
        Public Property m_bSentOK() As Boolean
            Get
                Return Me.m_bSentOKField
            End Get
            Set
                Me.m_bSentOKField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Product row with three Long identifiers, description and stock description text, two unit
    ''' strings each paired with a Double size, a Double cost and a sub-category number. These
    ''' property names have no m_ prefix, so the elements are named lID, lCategory and so on.
    ''' Element names and types must stay aligned with the service's definition of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class ProductStruct
        
        Private lIDField As Long
        
        Private lCategoryField As Long
        
        Private lProductNoField As Long
        
        Private szDescriptionField As String
        
        Private szStockDescriptionField As String
        
        Private szSKUnitField As String
        
        ''' <summary>
        ''' Sizes and cost are Doubles, so decimal fractions may not be exact. For example, 0.1 plus
        ''' 0.2 gives 0.30000000000000004, and XmlSerializer writes that full round-trip value.
        ''' </summary>
        Private dSKSizeField As Double
        
        Private szRUnitField As String
        
        Private dRSizeField As Double
        
        Private dSKCostField As Double
        
        Private lSubCatField As Long
        
        Public Property lID() As Long
            Get
                Return Me.lIDField
            End Get
            Set
                Me.lIDField = value
            End Set
        End Property
        
        Public Property lCategory() As Long
            Get
                Return Me.lCategoryField
            End Get
            Set
                Me.lCategoryField = value
            End Set
        End Property
        
        Public Property lProductNo() As Long
            Get
                Return Me.lProductNoField
            End Get
            Set
                Me.lProductNoField = value
            End Set
        End Property
        
        Public Property szDescription() As String
            Get
                Return Me.szDescriptionField
            End Get
            Set
                Me.szDescriptionField = value
            End Set
        End Property
        
        Public Property szStockDescription() As String
            Get
                Return Me.szStockDescriptionField
            End Get
            Set
                Me.szStockDescriptionField = value
            End Set
        End Property
        
        Public Property szSKUnit() As String
            Get
                Return Me.szSKUnitField
            End Get
            Set
                Me.szSKUnitField = value
            End Set
        End Property
        
        Public Property dSKSize() As Double
            Get
                Return Me.dSKSizeField
            End Get
            Set
                Me.dSKSizeField = value
            End Set
        End Property
        
        Public Property szRUnit() As String
            Get
                Return Me.szRUnitField
            End Get
            Set
                Me.szRUnitField = value
            End Set
        End Property
        
        Public Property dRSize() As Double
            Get
                Return Me.dRSizeField
            End Get
            Set
                Me.dRSizeField = value
            End Set
        End Property
        
        Public Property dSKCost() As Double
            Get
                Return Me.dSKCostField
            End Get
            Set
                Me.dSKCostField = value
            End Set
        End Property
        
        Public Property lSubCat() As Long
            Get
                Return Me.lSubCatField
            End Get
            Set
                Me.lSubCatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper that pairs an error flag, error text and an end flag with an array of
    ''' ProductStruct entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class ProductReturnStruct
        
        Private bErrorField As Boolean
        
        Private szErrorField As String
        
        Private bEOFField As Boolean
        
        Private arrProductsField() As ProductStruct
        
        Public Property bError() As Boolean
            Get
                Return Me.bErrorField
            End Get
            Set
                Me.bErrorField = value
            End Set
        End Property
        
        Public Property szError() As String
            Get
                Return Me.szErrorField
            End Get
            Set
                Me.szErrorField = value
            End Set
        End Property
        
        Public Property bEOF() As Boolean
            Get
                Return Me.bEOFField
            End Get
            Set
                Me.bEOFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable False means items are written without xsi:nil, so a Nothing slot in the array
        ''' is not written at all. For example, an array of three entries whose middle entry is
        ''' Nothing writes two ProductStruct children and reads back as an array of length 2.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property arrProducts() As ProductStruct()
            Get
                Return Me.arrProductsField
            End Get
            Set
                Me.arrProductsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sub-category row holding an identifier, an owning category number, a sub-category number and
    ''' a description. All three numbers are Long, the same type as ProductStruct.lSubCat and
    ''' CategoryReturnStruct.lCategory, so matching values compare without conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class SubCatStruct
        
        Private lIDField As Long
        
        Private lCategoryField As Long
        
        Private lSubCatNoField As Long
        
        Private szDescriptionField As String
        
        Public Property lID() As Long
            Get
                Return Me.lIDField
            End Get
            Set
                Me.lIDField = value
            End Set
        End Property
        
        Public Property lCategory() As Long
            Get
                Return Me.lCategoryField
            End Get
            Set
                Me.lCategoryField = value
            End Set
        End Property
        
        Public Property lSubCatNo() As Long
            Get
                Return Me.lSubCatNoField
            End Get
            Set
                Me.lSubCatNoField = value
            End Set
        End Property
        
        Public Property szDescription() As String
            Get
                Return Me.szDescriptionField
            End Get
            Set
                Me.szDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for one category number and description plus its SubCatStruct array, with
    ''' the same error and end flags as ProductReturnStruct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class CategoryReturnStruct
        
        Private bErrorField As Boolean
        
        Private szErrorField As String
        
        Private bEOFField As Boolean
        
        Private lCategoryField As Long
        
        Private szDescriptionField As String
        
        Private arrSubCategoriesField() As SubCatStruct
        
        Public Property bError() As Boolean
            Get
                Return Me.bErrorField
            End Get
            Set
                Me.bErrorField = value
            End Set
        End Property
        
        Public Property szError() As String
            Get
                Return Me.szErrorField
            End Get
            Set
                Me.szErrorField = value
            End Set
        End Property
        
        Public Property bEOF() As Boolean
            Get
                Return Me.bEOFField
            End Get
            Set
                Me.bEOFField = value
            End Set
        End Property
        
        Public Property lCategory() As Long
            Get
                Return Me.lCategoryField
            End Get
            Set
                Me.lCategoryField = value
            End Set
        End Property
        
        Public Property szDescription() As String
            Get
                Return Me.szDescriptionField
            End Get
            Set
                Me.szDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same IsNullable False rule as arrProducts: Nothing entries are dropped when
        ''' writing, so the count received can be lower than the count set here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property arrSubCategories() As SubCatStruct()
            Get
                Return Me.arrSubCategoriesField
            End Get
            Set
                Me.arrSubCategoriesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Service check result: a version string and, for both company and location, an
    ''' eNumErrorStatus code with its text, plus a credentials flag and a domain string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cServiceTestResult
        
        Private m_szVersionField As String
        
        ''' <summary>
        ''' eNumErrorStatus values are written as member names. Because the status and its text are
        ''' separate fields, a code can arrive with Nothing as its text, or the reverse.
        ''' </summary>
        Private m_eCompanyErrorField As eNumErrorStatus
        
        Private m_szCompanyErrorField As String
        
        Private m_eLocationErrorField As eNumErrorStatus
        
        Private m_szLocationErrorField As String
        
        Private m_bWebServiceCredentialsValidField As Boolean
        
        Private m_szServiceDomainField As String
        
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                Me.m_szVersionField = value
            End Set
        End Property
        
        Public Property m_eCompanyError() As eNumErrorStatus
            Get
                Return Me.m_eCompanyErrorField
            End Get
            Set
                Me.m_eCompanyErrorField = value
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
        
        Public Property m_eLocationError() As eNumErrorStatus
            Get
                Return Me.m_eLocationErrorField
            End Get
            Set
                Me.m_eLocationErrorField = value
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
        
        Public Property m_szServiceDomain() As String
            Get
                Return Me.m_szServiceDomainField
            End Get
            Set
                Me.m_szServiceDomainField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Login outcome: an eNumErrorStatus code, the last error text, a string array of file names
    ''' and a token string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cLoginResult
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szLastErrorField As String
        
        Private m_arrFilesListField() As String
        
        Private m_szTokenField As String
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szLastError() As String
            Get
                Return Me.m_szLastErrorField
            End Get
            Set
                Me.m_szLastErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This string array has no item attribute, so each entry becomes a child element named
        ''' string. A Nothing entry is written as an element marked xsi:nil, so it reads back as
        ''' Nothing in the same position, unlike the product and sub-category arrays, which drop
        ''' such entries.
        ''' </summary>
        Public Property m_arrFilesList() As String()
            Get
                Return Me.m_arrFilesListField
            End Get
            Set
                Me.m_arrFilesListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The token is kept as text exactly as received; nothing here checks it or renews it.
        ''' </summary>
        Public Property m_szToken() As String
            Get
                Return Me.m_szTokenField
            End Get
            Set
                Me.m_szTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File download result: error and not-found flags, an error description, checksum text, a
    ''' compressed flag and the file bytes. m_bCompressed is stored next to the bytes, not applied
    ''' to them; nothing here decompresses m_arrBytes or checks it against m_szCheckSum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cGetApplicationFileResult
        
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Not-found is a separate flag from m_bError, so both can be True, both can be False, or
        ''' either can be True alone.
        ''' </summary>
        Private m_bFileNotFoundField As Boolean
        
        Private m_szErrorDescField As String
        
        Private m_szCheckSumField As String
        
        Private m_bCompressedField As Boolean
        
        Private m_arrBytesField() As Byte
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_bFileNotFound() As Boolean
            Get
                Return Me.m_bFileNotFoundField
            End Get
            Set
                Me.m_bFileNotFoundField = value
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
        
        ''' <summary>
        ''' The checksum is opaque text; no code here computes or compares it.
        ''' </summary>
        Public Property m_szCheckSum() As String
            Get
                Return Me.m_szCheckSumField
            End Get
            Set
                Me.m_szCheckSumField = value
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
        
        ''' <summary>
        ''' base64Binary writes the whole array as one element of Base64 text, with every 3 bytes
        ''' becoming 4 characters. A 10-byte array is therefore written as 16 characters ending in
        ''' two padding characters, and the full array is held in memory on both ends.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrBytes() As Byte()
            Get
                Return Me.m_arrBytesField
            End Get
            Set
                Me.m_arrBytesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Works like cGetApplicationFileResult but has only the error flag, description, checksum and
    ''' bytes; it has no not-found or compressed flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cGetWebUpdateFileResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorDescField As String
        
        Private m_szCheckSumField As String
        
        Private m_arrBytesField() As Byte
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
        
        Public Property m_szCheckSum() As String
            Get
                Return Me.m_szCheckSumField
            End Get
            Set
                Me.m_szCheckSumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same Base64 encoding as the application file bytes. A Nothing array leaves out
        ''' the element and reads back as Nothing, while a zero-length array writes an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrBytes() As Byte()
            Get
                Return Me.m_arrBytesField
            End Get
            Set
                Me.m_arrBytesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a single file entry: a name, a Long size and checksum text. cServerFilesResult carries
    ''' the array of these entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cServerFileList
        
        Private m_szFileNameField As String
        
        ''' <summary>
        ''' The size is a Long, so file sizes above 2147483647 bytes fit. Nothing relates it to any
        ''' byte array length.
        ''' </summary>
        Private m_lFileSizeField As Long
        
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
        
        Public Property m_szCheckSum() As String
            Get
                Return Me.m_szCheckSumField
            End Get
            Set
                Me.m_szCheckSumField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Listing response holding an array of cServerFileList entries together with an error flag and
    ''' error text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cServerFilesResult
        
        Private m_arrFilesField() As cServerFileList
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Without an item attribute, each entry is written as a cServerFileList child element, and
        ''' a Nothing entry keeps its slot as an xsi:nil element.
        ''' </summary>
        Public Property m_arrFiles() As cServerFileList()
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
    End Class
    
    ''' <summary>
    ''' Update file result holding raw bytes, an error flag, error text and a Long file length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cGetUpdateFileResult
        
        Private m_arrDataField() As Byte
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing here ties m_lFileLength to m_arrData.Length, so the two values can differ, and
        ''' neither is checked against the other.
        ''' </summary>
        Private m_lFileLengthField As Long
        
        ''' <summary>
        ''' Base64 text again: 4 bytes, for example, are written as 8 characters, because the last
        ''' partial group of 3 is padded out to 4 characters.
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
        
        Public Property m_lFileLength() As Long
            Get
                Return Me.m_lFileLengthField
            End Get
            Set
                Me.m_lFileLengthField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The smallest result shape: an error flag and its text, which default to False and Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cLogErrorResult
        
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
    ''' Per-database result holding a database name, error text and a string array of table names.
    ''' An empty array writes an empty wrapper element, while a Nothing array writes no element, so
    ''' readers get back an empty array or Nothing respectively.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cCheckColsResult
        
        Private m_szDatabaseField As String
        
        Private m_szErrorField As String
        
        Private m_arrMissingTablesField() As String
        
        Public Property m_szDatabase() As String
            Get
                Return Me.m_szDatabaseField
            End Get
            Set
                Me.m_szDatabaseField = value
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
        
        Public Property m_arrMissingTables() As String()
            Get
                Return Me.m_arrMissingTablesField
            End Get
            Set
                Me.m_arrMissingTablesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its only member is an array of cCheckColsResult, one entry per database result. The element
    ''' name m_arrResults comes from the property, and the item name cCheckColsResult comes from the
    ''' item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fileimport.example/FileImportService")>  _
    Public Class cCheckColResult
        
        Private m_arrResultsField() As cCheckColsResult
        
        ''' <summary>
        ''' A response that lacks this element leaves the property as Nothing, so code looping over
        ''' the results must handle Nothing as well as an empty array.
        ''' </summary>
        Public Property m_arrResults() As cCheckColsResult()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class
    
End Namespace
