' Declares plain data classes shaped for XML serialization. XmlSerializer turns each public
' read/write property into an XML element with the same name, and reads it back the same way. Each
' property is only a getter and a setter over one private field, so no class computes, validates
' or reacts to anything. Values are exactly what a caller set or what deserialized XML supplied.
' Nesting is the only link between the types: cPollReceiptVouchersResult holds an array of
' cReceiptVoucherRec, which in turn holds arrays of cTimesRec and cReceiptVoucherLine. No call
' order is required, and instances share no state with one another.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    ''' <summary>
    ''' The same attribute set sits on each class in this namespace. SerializableAttribute lets
    ''' runtime formatters store the private fields. DebuggerStepThrough makes the debugger step
    ''' over these accessors instead of into them. DesignerCategory("code") opens the class in code
    ''' view rather than a designer surface. XmlTypeAttribute puts the type into the XML namespace
    ''' written in its argument, so changing that string on one class alters only that type's XML
    ''' and it no longer matches the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cEcrInfo4
        
        ''' <summary>
        ''' Backing field for m_szCompanyCode. Each private field in this class pairs with the
        ''' public property whose name drops the Field suffix. XmlSerializer reads and writes only
        ''' the public properties, while formatters driven by SerializableAttribute store these
        ''' private fields by name. Renaming a property therefore breaks XML messages, and renaming
        ''' a field breaks runtime-serialized data.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        ''' <summary>
        ''' Shares the word Location with m_iLocation further down, but it is a separate String
        ''' element. The two are never synchronized, so setting one leaves the other at its previous
        ''' value, and incoming XML may fill either, both or neither.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Long maps to a 64-bit xs:long element. Value-type properties here have no companion
        ''' Specified flag, so this element is written even when it holds 0. A message that omits it
        ''' leaves the field at 0 rather than raising an error.
        ''' </summary>
        Private m_lTerminalNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Held as free text: nothing in this class parses or checks the content, so any string
        ''' round-trips unchanged. A Nothing value is left out of the written XML and reads back as
        ''' Nothing.
        ''' </summary>
        Private m_szIPADDRESSField As String
        
        Private m_szHostNameField As String
        
        ''' <summary>
        ''' Stored as a number, not as a reference to any object, and this class puts no bounds on
        ''' it, so negative values are accepted and written like any other.
        ''' </summary>
        Private m_lReceiptPrinterField As Long
        
        ''' <summary>
        ''' Boolean elements are written as true or false. When reading, XmlConvert also accepts 1
        ''' and 0. A missing element leaves the default False.
        ''' </summary>
        Private m_bIsMasterField As Boolean
        
        ''' <summary>
        ''' Integer maps to a 32-bit xs:int, unlike the Long fields around it. An incoming value
        ''' above 2147483647, such as 3000000000, cannot be read into this field and makes
        ''' deserialization throw, while the same number fits in the Long fields.
        ''' </summary>
        Private m_iLocationField As Integer
        
        ''' <summary>
        ''' The level fields from here to m_iDefaultFloorPlanLevel are independent integers. No
        ''' field limits another, so any combination of values is storable.
        ''' </summary>
        Private m_iDefaultKeyboardLevelField As Integer
        
        Private m_iDefaultPriceLevelField As Integer
        
        Private m_iDefaultFloorPlanLevelField As Integer
        
        ''' <summary>
        ''' Kept as a bare Integer with no unit attached. The class does not convert it to a
        ''' TimeSpan, so writers and readers have to agree on the unit themselves.
        ''' </summary>
        Private m_iClerkTimeoutField As Integer
        
        Private m_iVLanNoField As Integer
        
        Private m_lEcrModelField As Long
        
        ''' <summary>
        ''' This and the next field are stored as raw Long values. This class defines no meaning for
        ''' individual bits or positions in them.
        ''' </summary>
        Private m_lEnabledKPSField As Long
        
        Private m_lEnabledKVSField As Long
        
        ''' <summary>
        ''' m_lFlags1 and m_lFlags2 are two separate 64-bit values with no shared logic, so a bit
        ''' set in one has no effect on the other. Setting a bit through the property works as a
        ''' read-modify-write, for example m_lFlags1 = m_lFlags1 Or 4. The getter returns the
        ''' current field value and the setter stores the combined result; starting from 1 this
        ''' leaves 5.
        ''' </summary>
        Private m_lFlags1Field As Long
        
        Private m_lFlags2Field As Long
        
        Private m_szLocalRangeField As String
        
        Private m_lDefaultSeatAreaField As Long
        
        ''' <summary>
        ''' Top and bottom values are two independent Long fields, and nothing prevents them from
        ''' being equal or zero.
        ''' </summary>
        Private m_lQuickServiceTopKeyboardField As Long
        
        Private m_lQuickServiceBottomKeyboardField As Long
        
        Private m_iDefaultFunctionBarPageField As Integer
        
        Private m_iScreenSaverStartTimeField As Integer
        
        Private m_iFloorPlanScreenSaverLevelField As Integer
        
        Private m_iDefaultPaymentScreenPageField As Integer
        
        Private m_iButtonStyleField As Integer
        
        Private m_iClerkLogoffAfterSaleField As Integer
        
        Private m_iCompulsoryTablesField As Integer
        
        Private m_iClerkLogonLoadsTablePlanField As Integer
        
        Private m_iBillManagerMediaField As Integer
        
        ''' <summary>
        ''' This flag is not tied to m_iScreenSaverStartTime. A start time can be set while this is
        ''' False, and the class keeps both exactly as given.
        ''' </summary>
        Private m_bWindowsScreenSaverEnabledField As Boolean
        
        Private m_iDefaultEFTDeviceField As Integer
        
        Private m_szEFTUserIDField As String
        
        Private m_szEFTUserPinField As String
        
        ''' <summary>
        ''' Account number and account ID are separate strings. Neither is derived from or checked
        ''' against the other, so one may be Nothing while the other holds text.
        ''' </summary>
        Private m_szAccountNoField As String
        
        Private m_szAccountIDField As String
        
        Private m_lLicenceNoField As Long
        
        ''' <summary>
        ''' Version text is not parsed here. Ordering versions by plain string comparison would put
        ''' "10.0" before "9.0", because '1' sorts before '9'.
        ''' </summary>
        Private m_szCurrentVersionField As String
        
        ''' <summary>
        ''' Declared with the eNumPlatform type rather than a number, so its XML form follows that
        ''' type's mapping, not an Integer's. When the element is missing from incoming XML, the
        ''' field keeps the default value of eNumPlatform.
        ''' </summary>
        Private m_ePlatformField As eNumPlatform
        
        Private m_bMultiAddressesDetectedField As Boolean
        
        ''' <summary>
        ''' Written as xs:dateTime, and a missing element leaves DateTime.MinValue. The Kind of the
        ''' value decides the text: Utc writes a Z suffix, Local writes an offset, and Unspecified
        ''' writes neither.
        ''' </summary>
        Private m_dtBusinessDateField As DateTime
        
        Private m_szBroadCastAddressField As String
        
        ''' <summary>
        ''' As an Integer this cannot exceed 2147483647. Under Option Strict Off, assigning a larger
        ''' Long through the setter converts implicitly and throws OverflowException.
        ''' </summary>
        Private m_iMBDiskFreeField As Integer
        
        Private m_szLastPostingErrorField As String
        
        ''' <summary>
        ''' Same DateTime rules as m_dtBusinessDate. No ordering between the two dates is enforced,
        ''' so this value may be earlier or later than the business date.
        ''' </summary>
        Private m_dtAppStartTimeField As DateTime
        
        ''' <summary>
        ''' Long value that nothing here increments or resets. It is exactly what was last set, or
        ''' read from XML.
        ''' </summary>
        Private m_lSalesDataToSendField As Long
        
        Private m_iPosModeField As Integer
        
        Private m_iKeyGapField As Integer
        
        Private m_iBillManagerPrinterNoField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes this as a wrapper element named m_szReceiptHeaderText with one
        ''' child element named string per entry, in array order. A Nothing array is left out
        ''' entirely and reads back as Nothing, while an empty array writes an empty wrapper and
        ''' reads back with Length 0. Readers have to test for both cases.
        ''' </summary>
        Private m_szReceiptHeaderTextField() As String
        
        Private m_bOverrideGlobalFlagsReceiptField As Boolean
        
        Private m_lLoyaltyDataToSendField As Long
        
        '''<remarks/>
        Public Property m_szCompanyCode() As String
            Get
                ' Getters in this class return the backing field directly, and setters store the
                ' incoming value with no checks, conversions or change notification. Reading right
                ' after writing gives back the same value.
                Return Me.m_szCompanyCodeField
            End Get
            Set
                ' Because the setter accepts anything, Nothing is a valid value for each String
                ' and array property of this class. Code that reads them has to handle Nothing.
                Me.m_szCompanyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTerminalNo() As Long
            Get
                ' The returned Long is a copy of the value, so changing the result does not change
                ' this instance until it is assigned back through the setter.
                Return Me.m_lTerminalNoField
            End Get
            Set
                Me.m_lTerminalNoField = value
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
        Public Property m_szIPADDRESS() As String
            Get
                Return Me.m_szIPADDRESSField
            End Get
            Set
                Me.m_szIPADDRESSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szHostName() As String
            Get
                Return Me.m_szHostNameField
            End Get
            Set
                Me.m_szHostNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lReceiptPrinter() As Long
            Get
                Return Me.m_lReceiptPrinterField
            End Get
            Set
                Me.m_lReceiptPrinterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bIsMaster() As Boolean
            Get
                Return Me.m_bIsMasterField
            End Get
            Set
                Me.m_bIsMasterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iLocation() As Integer
            Get
                Return Me.m_iLocationField
            End Get
            Set
                Me.m_iLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultKeyboardLevel() As Integer
            Get
                Return Me.m_iDefaultKeyboardLevelField
            End Get
            Set
                Me.m_iDefaultKeyboardLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultPriceLevel() As Integer
            Get
                Return Me.m_iDefaultPriceLevelField
            End Get
            Set
                Me.m_iDefaultPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultFloorPlanLevel() As Integer
            Get
                Return Me.m_iDefaultFloorPlanLevelField
            End Get
            Set
                Me.m_iDefaultFloorPlanLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iClerkTimeout() As Integer
            Get
                Return Me.m_iClerkTimeoutField
            End Get
            Set
                Me.m_iClerkTimeoutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iVLanNo() As Integer
            Get
                Return Me.m_iVLanNoField
            End Get
            Set
                Me.m_iVLanNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lEcrModel() As Long
            Get
                Return Me.m_lEcrModelField
            End Get
            Set
                Me.m_lEcrModelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lEnabledKPS() As Long
            Get
                Return Me.m_lEnabledKPSField
            End Get
            Set
                Me.m_lEnabledKPSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lEnabledKVS() As Long
            Get
                Return Me.m_lEnabledKVSField
            End Get
            Set
                Me.m_lEnabledKVSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lFlags1() As Long
            Get
                Return Me.m_lFlags1Field
            End Get
            Set
                Me.m_lFlags1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lFlags2() As Long
            Get
                Return Me.m_lFlags2Field
            End Get
            Set
                Me.m_lFlags2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocalRange() As String
            Get
                Return Me.m_szLocalRangeField
            End Get
            Set
                Me.m_szLocalRangeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lDefaultSeatArea() As Long
            Get
                Return Me.m_lDefaultSeatAreaField
            End Get
            Set
                Me.m_lDefaultSeatAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lQuickServiceTopKeyboard() As Long
            Get
                Return Me.m_lQuickServiceTopKeyboardField
            End Get
            Set
                Me.m_lQuickServiceTopKeyboardField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lQuickServiceBottomKeyboard() As Long
            Get
                Return Me.m_lQuickServiceBottomKeyboardField
            End Get
            Set
                Me.m_lQuickServiceBottomKeyboardField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultFunctionBarPage() As Integer
            Get
                Return Me.m_iDefaultFunctionBarPageField
            End Get
            Set
                Me.m_iDefaultFunctionBarPageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iScreenSaverStartTime() As Integer
            Get
                Return Me.m_iScreenSaverStartTimeField
            End Get
            Set
                Me.m_iScreenSaverStartTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iFloorPlanScreenSaverLevel() As Integer
            Get
                Return Me.m_iFloorPlanScreenSaverLevelField
            End Get
            Set
                Me.m_iFloorPlanScreenSaverLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultPaymentScreenPage() As Integer
            Get
                Return Me.m_iDefaultPaymentScreenPageField
            End Get
            Set
                Me.m_iDefaultPaymentScreenPageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iButtonStyle() As Integer
            Get
                Return Me.m_iButtonStyleField
            End Get
            Set
                Me.m_iButtonStyleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iClerkLogoffAfterSale() As Integer
            Get
                Return Me.m_iClerkLogoffAfterSaleField
            End Get
            Set
                Me.m_iClerkLogoffAfterSaleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCompulsoryTables() As Integer
            Get
                Return Me.m_iCompulsoryTablesField
            End Get
            Set
                Me.m_iCompulsoryTablesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iClerkLogonLoadsTablePlan() As Integer
            Get
                Return Me.m_iClerkLogonLoadsTablePlanField
            End Get
            Set
                Me.m_iClerkLogonLoadsTablePlanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBillManagerMedia() As Integer
            Get
                Return Me.m_iBillManagerMediaField
            End Get
            Set
                Me.m_iBillManagerMediaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWindowsScreenSaverEnabled() As Boolean
            Get
                Return Me.m_bWindowsScreenSaverEnabledField
            End Get
            Set
                Me.m_bWindowsScreenSaverEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDefaultEFTDevice() As Integer
            Get
                Return Me.m_iDefaultEFTDeviceField
            End Get
            Set
                Me.m_iDefaultEFTDeviceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEFTUserID() As String
            Get
                Return Me.m_szEFTUserIDField
            End Get
            Set
                Me.m_szEFTUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEFTUserPin() As String
            Get
                Return Me.m_szEFTUserPinField
            End Get
            Set
                Me.m_szEFTUserPinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccountNo() As String
            Get
                Return Me.m_szAccountNoField
            End Get
            Set
                Me.m_szAccountNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccountID() As String
            Get
                Return Me.m_szAccountIDField
            End Get
            Set
                Me.m_szAccountIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLicenceNo() As Long
            Get
                Return Me.m_lLicenceNoField
            End Get
            Set
                Me.m_lLicenceNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCurrentVersion() As String
            Get
                Return Me.m_szCurrentVersionField
            End Get
            Set
                Me.m_szCurrentVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_ePlatform() As eNumPlatform
            Get
                ' Returns the field as stored. If neither a caller nor XML set it, that is the
                ' type's default.
                Return Me.m_ePlatformField
            End Get
            Set
                Me.m_ePlatformField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bMultiAddressesDetected() As Boolean
            Get
                Return Me.m_bMultiAddressesDetectedField
            End Get
            Set
                Me.m_bMultiAddressesDetectedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtBusinessDate() As DateTime
            Get
                ' Returns DateTime.MinValue when the date was never set. Code comparing it with
                ' real dates has to treat that value as unset.
                Return Me.m_dtBusinessDateField
            End Get
            Set
                Me.m_dtBusinessDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szBroadCastAddress() As String
            Get
                Return Me.m_szBroadCastAddressField
            End Get
            Set
                Me.m_szBroadCastAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMBDiskFree() As Integer
            Get
                Return Me.m_iMBDiskFreeField
            End Get
            Set
                Me.m_iMBDiskFreeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLastPostingError() As String
            Get
                Return Me.m_szLastPostingErrorField
            End Get
            Set
                Me.m_szLastPostingErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtAppStartTime() As DateTime
            Get
                Return Me.m_dtAppStartTimeField
            End Get
            Set
                Me.m_dtAppStartTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lSalesDataToSend() As Long
            Get
                Return Me.m_lSalesDataToSendField
            End Get
            Set
                Me.m_lSalesDataToSendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPosMode() As Integer
            Get
                Return Me.m_iPosModeField
            End Get
            Set
                Me.m_iPosModeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iKeyGap() As Integer
            Get
                Return Me.m_iKeyGapField
            End Get
            Set
                Me.m_iKeyGapField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBillManagerPrinterNo() As Integer
            Get
                Return Me.m_iBillManagerPrinterNoField
            End Get
            Set
                Me.m_iBillManagerPrinterNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szReceiptHeaderText() As String()
            Get
                ' Returns the same array object the field holds, not a copy. Changing an element
                ' of the result, for example setting index 0 to "X", changes this instance's data
                ' too.
                Return Me.m_szReceiptHeaderTextField
            End Get
            Set
                ' Stores the caller's array reference, so the caller and this object share the
                ' array afterwards, and later edits by either side are seen by both.
                Me.m_szReceiptHeaderTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOverrideGlobalFlagsReceipt() As Boolean
            Get
                Return Me.m_bOverrideGlobalFlagsReceiptField
            End Get
            Set
                Me.m_bOverrideGlobalFlagsReceiptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLoyaltyDataToSend() As Long
            Get
                Return Me.m_lLoyaltyDataToSendField
            End Get
            Set
                ' Last setter of the class. Like the others, it stores the value as given, so the
                ' whole object is a passive record with no rules between its properties.
                Me.m_lLoyaltyDataToSendField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cCheckSuspendedStatusResult
        
        ''' <summary>
        ''' Holds a Boolean flag, two strings and an eStatus value. The fields are independent: a
        ''' True flag with Nothing text, or text with a False flag, can be stored. Readers should
        ''' not assume one implies the other.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' m_szError and m_szMessage are separate elements. Neither falls back to the other when
        ''' empty or Nothing.
        ''' </summary>
        Private m_szErrorField As String
        
        Private m_szMessageField As String
        
        ''' <summary>
        ''' When the element is absent from incoming XML, this keeps the default value of eStatus
        ''' rather than raising an error.
        ''' </summary>
        Private m_eStatusField As eStatus
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                ' Returns False both when the flag was written as false and when the element was
                ' missing, so the two cases cannot be told apart from this object.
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
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eStatus() As eStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cReceiptVoucherLine
        
        ''' <summary>
        ''' One formatted line of text. m_lLineNum is stored as given: nothing orders, renumbers or
        ''' deduplicates lines, so two lines both numbered 3 survive a round trip. The order
        ''' XmlSerializer keeps is the order of the enclosing m_arrLines array, not the numbers.
        ''' </summary>
        Private m_lLineNumField As Integer
        
        ''' <summary>
        ''' Double height and double width are independent flags, and both True together is
        ''' representable.
        ''' </summary>
        Private m_bDblHeightField As Boolean
        
        Private m_bDblWidthField As Boolean
        
        ''' <summary>
        ''' Text is kept as given. No length limit, wrapping or trimming is applied here, so a long
        ''' line stays whole.
        ''' </summary>
        Private m_szTextField As String
        
        ''' <summary>
        ''' A plain Integer rather than a named type, so any number, including a negative one, is
        ''' accepted and written. This class does not define which numbers have meaning.
        ''' </summary>
        Private m_eJustificationField As Integer
        
        ''' <summary>
        ''' Bold, underline and red are three separate flags with no precedence among them, and all
        ''' three True is a valid state.
        ''' </summary>
        Private m_bBoldField As Boolean
        
        Private m_bUnderLineField As Boolean
        
        Private m_bRedField As Boolean
        
        '''<remarks/>
        Public Property m_lLineNum() As Integer
            Get
                ' The returned number is whatever was set. The default is 0 when the element was
                ' missing, so a line with no number and a line numbered 0 look the same.
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDblHeight() As Boolean
            Get
                Return Me.m_bDblHeightField
            End Get
            Set
                Me.m_bDblHeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDblWidth() As Boolean
            Get
                Return Me.m_bDblWidthField
            End Get
            Set
                Me.m_bDblWidthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szText() As String
            Get
                ' Returns Nothing, not an empty string, for a line whose text was never set or
                ' whose element was absent from incoming XML.
                Return Me.m_szTextField
            End Get
            Set
                Me.m_szTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eJustification() As Integer
            Get
                Return Me.m_eJustificationField
            End Get
            Set
                Me.m_eJustificationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bBold() As Boolean
            Get
                Return Me.m_bBoldField
            End Get
            Set
                Me.m_bBoldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bUnderLine() As Boolean
            Get
                Return Me.m_bUnderLineField
            End Get
            Set
                Me.m_bUnderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRed() As Boolean
            Get
                Return Me.m_bRedField
            End Get
            Set
                Me.m_bRedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cTimesRec
        
        ''' <summary>
        ''' A weekly time window: seven day flags, an enabled flag, and start and end times. The
        ''' days are separate Booleans rather than a set or bit mask. A window active on Monday and
        ''' Friday has m_bMon and m_bFri True and the other five False, and all seven False is
        ''' storable too.
        ''' </summary>
        Private m_bMonField As Boolean
        
        Private m_bTuesField As Boolean
        
        Private m_bWedField As Boolean
        
        Private m_bThrField As Boolean
        
        Private m_bFriField As Boolean
        
        Private m_bSatField As Boolean
        
        Private m_bSunField As Boolean
        
        ''' <summary>
        ''' m_bEnabled does not clear or override the day flags. They keep their values while it is
        ''' False and take effect again, as stored, if it becomes True.
        ''' </summary>
        Private m_bEnabledField As Boolean
        
        ''' <summary>
        ''' Start and end times are text, not TimeSpan or DateTime. Nothing parses them, checks a
        ''' format, or checks that start precedes end, so "22:00" to "02:00" and malformed text are
        ''' both stored unchanged.
        ''' </summary>
        Private m_szStartTimeField As String
        
        ''' <summary>
        ''' Comparing two such strings goes character by character, so "9:00" sorts after "10:00". A
        ''' zero-padded form such as "09:00" only sorts correctly if every writer uses it.
        ''' </summary>
        Private m_szEndTimeField As String
        
        '''<remarks/>
        Public Property m_bMon() As Boolean
            Get
                ' Each day getter returns its own field only. No getter looks at m_bEnabled, so a
                ' day can read True while the record itself is disabled.
                Return Me.m_bMonField
            End Get
            Set
                Me.m_bMonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bTues() As Boolean
            Get
                Return Me.m_bTuesField
            End Get
            Set
                Me.m_bTuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWed() As Boolean
            Get
                Return Me.m_bWedField
            End Get
            Set
                Me.m_bWedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bThr() As Boolean
            Get
                Return Me.m_bThrField
            End Get
            Set
                Me.m_bThrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bFri() As Boolean
            Get
                Return Me.m_bFriField
            End Get
            Set
                Me.m_bFriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSat() As Boolean
            Get
                Return Me.m_bSatField
            End Get
            Set
                Me.m_bSatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSun() As Boolean
            Get
                Return Me.m_bSunField
            End Get
            Set
                Me.m_bSunField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEnabled() As Boolean
            Get
                Return Me.m_bEnabledField
            End Get
            Set
                Me.m_bEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStartTime() As String
            Get
                Return Me.m_szStartTimeField
            End Get
            Set
                Me.m_szStartTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEndTime() As String
            Get
                Return Me.m_szEndTimeField
            End Get
            Set
                Me.m_szEndTimeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cReceiptVoucherRec
        
        ''' <summary>
        ''' A receipt voucher definition: scalar settings plus four arrays for issue times, redeem
        ''' times, allowed locations and printable lines. XmlSerializer nests the elements of the
        ''' cTimesRec and cReceiptVoucherLine entries inside this record's element, each under a
        ''' wrapper named after its array property.
        ''' </summary>
        Private m_iVoucherNoField As Integer
        
        ''' <summary>
        ''' Separate from cEcrInfo4's property of the same name. Each m_szDescription element lives
        ''' under its own parent type, so the two never collide in XML.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Method and type are plain Integers with no bounds here, so any number, including 0 and
        ''' negatives, is stored and written.
        ''' </summary>
        Private m_iVoucherMethodField As Integer
        
        Private m_szVoucherCodeField As String
        
        Private m_iVoucherTypeField As Integer
        
        ''' <summary>
        ''' m_lOffset (Long) and m_dOffsetValue (Double) are distinct fields, and neither is
        ''' computed from the other.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' A Double is written in invariant culture, so 2.5 becomes "2.5" on any machine locale.
        ''' Incoming text such as "2,5" cannot be parsed and makes deserialization throw.
        ''' </summary>
        Private m_dOffsetValueField As Double
        
        Private m_dtExpireDateField As DateTime
        
        Private m_bInUseField As Boolean
        
        Private m_iTimesAllowedField As Integer
        
        Private m_iPriceLevelField As Integer
        
        Private m_iAllowedOnPriceLevelField As Integer
        
        Private m_iIssueOnTransactionCountField As Integer
        
        ''' <summary>
        ''' Expire type and expire days are stored side by side, and nothing here derives
        ''' m_dtExpireDate from them. Changing m_iExpireDays from 7 to 14 leaves m_dtExpireDate as
        ''' it was.
        ''' </summary>
        Private m_iExpireTypeField As Integer
        
        Private m_iExpireDaysField As Integer
        
        Private m_iIssueOnBasketField As Integer
        
        Private m_iIssueQtyPerBasketUsedField As Integer
        
        ''' <summary>
        ''' Declared Integer, so only whole numbers fit. An incoming value such as 4.5 fails xs:int
        ''' parsing and makes deserialization throw. Assigning 4.5 from a Double under Option Strict
        ''' Off rounds to even, giving 4, while 5.5 gives 6.
        ''' </summary>
        Private m_dIssueMinSpendField As Integer
        
        ''' <summary>
        ''' Nothing here ensures this is at least m_dIssueMinSpend. A minimum of 50 with a maximum
        ''' of 10 is stored as is.
        ''' </summary>
        Private m_dIssueMaxSpendField As Integer
        
        ''' <summary>
        ''' The issue window bounds are DateTime values, and a From later than To is storable. An
        ''' unset bound reads as DateTime.MinValue, which readers have to tell apart from a real
        ''' date.
        ''' </summary>
        Private m_dtIssueActiveFromField As DateTime
        
        Private m_dtIssueActiveToField As DateTime
        
        Private m_lMaxVouchersPerLocationField As Long
        
        Private m_iTimesAllowedRuleField As Integer
        
        Private m_iIssueTypeField As Integer
        
        Private m_iRedemptionSchemeField As Integer
        
        Private m_iRedemptionQualifyPointsField As Integer
        
        ''' <summary>
        ''' Written as a wrapper element m_arrIssueTimes with one cTimesRec child per entry. The
        ''' same rule as other arrays applies: Nothing is omitted and reads back as Nothing, while
        ''' an empty array reads back with Length 0.
        ''' </summary>
        Private m_arrIssueTimesField() As cTimesRec
        
        ''' <summary>
        ''' A separate array from m_arrIssueTimes. In memory both may point at the same cTimesRec
        ''' objects, but after a round trip through XML each entry becomes its own independent
        ''' object, because XmlSerializer does not keep shared references.
        ''' </summary>
        Private m_arrRedeemTimesField() As cTimesRec
        
        ''' <summary>
        ''' Each entry becomes a child element named string. Duplicates and empty strings are kept,
        ''' since nothing filters the array.
        ''' </summary>
        Private m_arrAllowedLocationsField() As String
        
        ''' <summary>
        ''' The order of lines in this array is the order written to XML and read back. m_lLineNum
        ''' on each line plays no part in that order.
        ''' </summary>
        Private m_arrLinesField() As cReceiptVoucherLine
        
        '''<remarks/>
        Public Property m_iVoucherNo() As Integer
            Get
                ' Returns 0 when no voucher number was set or received, so 0 cannot be told apart
                ' from a real value stored as 0.
                Return Me.m_iVoucherNoField
            End Get
            Set
                Me.m_iVoucherNoField = value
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
        Public Property m_iVoucherMethod() As Integer
            Get
                Return Me.m_iVoucherMethodField
            End Get
            Set
                Me.m_iVoucherMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iVoucherType() As Integer
            Get
                Return Me.m_iVoucherTypeField
            End Get
            Set
                Me.m_iVoucherTypeField = value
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
        Public Property m_dOffsetValue() As Double
            Get
                Return Me.m_dOffsetValueField
            End Get
            Set
                Me.m_dOffsetValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtExpireDate() As DateTime
            Get
                Return Me.m_dtExpireDateField
            End Get
            Set
                Me.m_dtExpireDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set
                Me.m_bInUseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTimesAllowed() As Integer
            Get
                Return Me.m_iTimesAllowedField
            End Get
            Set
                Me.m_iTimesAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iAllowedOnPriceLevel() As Integer
            Get
                Return Me.m_iAllowedOnPriceLevelField
            End Get
            Set
                Me.m_iAllowedOnPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueOnTransactionCount() As Integer
            Get
                Return Me.m_iIssueOnTransactionCountField
            End Get
            Set
                Me.m_iIssueOnTransactionCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireType() As Integer
            Get
                Return Me.m_iExpireTypeField
            End Get
            Set
                Me.m_iExpireTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireDays() As Integer
            Get
                Return Me.m_iExpireDaysField
            End Get
            Set
                Me.m_iExpireDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueOnBasket() As Integer
            Get
                Return Me.m_iIssueOnBasketField
            End Get
            Set
                Me.m_iIssueOnBasketField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueQtyPerBasketUsed() As Integer
            Get
                Return Me.m_iIssueQtyPerBasketUsedField
            End Get
            Set
                Me.m_iIssueQtyPerBasketUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dIssueMinSpend() As Integer
            Get
                Return Me.m_dIssueMinSpendField
            End Get
            Set
                Me.m_dIssueMinSpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dIssueMaxSpend() As Integer
            Get
                Return Me.m_dIssueMaxSpendField
            End Get
            Set
                Me.m_dIssueMaxSpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtIssueActiveFrom() As DateTime
            Get
                Return Me.m_dtIssueActiveFromField
            End Get
            Set
                Me.m_dtIssueActiveFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtIssueActiveTo() As DateTime
            Get
                Return Me.m_dtIssueActiveToField
            End Get
            Set
                Me.m_dtIssueActiveToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMaxVouchersPerLocation() As Long
            Get
                Return Me.m_lMaxVouchersPerLocationField
            End Get
            Set
                Me.m_lMaxVouchersPerLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTimesAllowedRule() As Integer
            Get
                Return Me.m_iTimesAllowedRuleField
            End Get
            Set
                Me.m_iTimesAllowedRuleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iIssueType() As Integer
            Get
                Return Me.m_iIssueTypeField
            End Get
            Set
                Me.m_iIssueTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRedemptionScheme() As Integer
            Get
                Return Me.m_iRedemptionSchemeField
            End Get
            Set
                Me.m_iRedemptionSchemeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRedemptionQualifyPoints() As Integer
            Get
                Return Me.m_iRedemptionQualifyPointsField
            End Get
            Set
                Me.m_iRedemptionQualifyPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrIssueTimes() As cTimesRec()
            Get
                ' Returns the stored array reference itself, so edits to its cTimesRec entries
                ' change this record directly.
                Return Me.m_arrIssueTimesField
            End Get
            Set
                Me.m_arrIssueTimesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRedeemTimes() As cTimesRec()
            Get
                Return Me.m_arrRedeemTimesField
            End Get
            Set
                Me.m_arrRedeemTimesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAllowedLocations() As String()
            Get
                Return Me.m_arrAllowedLocationsField
            End Get
            Set
                Me.m_arrAllowedLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrLines() As cReceiptVoucherLine()
            Get
                Return Me.m_arrLinesField
            End Get
            Set
                Me.m_arrLinesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class cPollReceiptVouchersResult
        
        ''' <summary>
        ''' Holds an error flag and message, an array of records with a count, a search time and an
        ''' update key. m_iCount is separate from m_arrRecs, and nothing keeps it equal to the array
        ''' length: a count of 5 with three records is storable. Loops that index the array should
        ''' use m_arrRecs.Length, after checking for Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorMessageField As String
        
        ''' <summary>
        ''' A Nothing array and an empty array serialize differently: the first is omitted and the
        ''' second writes an empty wrapper. Each reads back as the same form it was written in.
        ''' </summary>
        Private m_arrRecsField() As cReceiptVoucherRec
        
        Private m_bAllRecordsField As Boolean
        
        Private m_iCountField As Integer
        
        ''' <summary>
        ''' Read back with Kind taken from the XML text: a Z suffix gives Utc, an offset gives a
        ''' Local value after conversion, and neither gives Unspecified.
        ''' </summary>
        Private m_dtSearchTimeField As DateTime
        
        ''' <summary>
        ''' Kept as opaque text. This class neither builds nor checks it and returns it exactly as
        ''' stored.
        ''' </summary>
        Private m_szUpdateKeyField As String
        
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
        Public Property m_szErrorMessage() As String
            Get
                Return Me.m_szErrorMessageField
            End Get
            Set
                Me.m_szErrorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cReceiptVoucherRec()
            Get
                ' The caller receives the live array. Replacing an element there replaces the
                ' record seen by every other holder of this result.
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllRecords() As Boolean
            Get
                Return Me.m_bAllRecordsField
            End Get
            Set
                Me.m_bAllRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCount() As Integer
            Get
                ' Returns the stored count only. It is never recomputed from m_arrRecs.
                Return Me.m_iCountField
            End Get
            Set
                Me.m_iCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtSearchTime() As DateTime
            Get
                Return Me.m_dtSearchTimeField
            End Get
            Set
                Me.m_dtSearchTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUpdateKey() As String
            Get
                Return Me.m_szUpdateKeyField
            End Get
            Set
                Me.m_szUpdateKeyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tellerio-systems.co.uk/FileImportService")>  _
    Public Class HeartBearResult_Result2
        
        ''' <summary>
        ''' Unlike the other classes, the property names here have no m_ prefix, so the XML elements
        ''' are named lErrorCode, szErrorDesc and so on. The pattern of a private field with the
        ''' Field suffix behind each property is unchanged.
        ''' </summary>
        Private lErrorCodeField As Long
        
        ''' <summary>
        ''' Error code and error text are independent. A nonzero code with Nothing text, or text
        ''' with code 0, is storable.
        ''' </summary>
        Private szErrorDescField As String
        
        ''' <summary>
        ''' Hour, day, month and year are four independent Integers rather than one DateTime, so no
        ''' calendar check happens and month 13 is stored as given. Building a date from such values
        ''' with New DateTime(year, month, day, hour, 0, 0) throws ArgumentOutOfRangeException. All
        ''' four left at 0 throws the same way.
        ''' </summary>
        Private iHourToUpdateField As Integer
        
        Private iDayToUpdateField As Integer
        
        Private iMonthToUpdateField As Integer
        
        Private iYearToUpdateField As Integer
        
        ''' <summary>
        ''' Version text is stored unparsed, with the same ordering caveat as other version strings:
        ''' comparing it as text does not compare numbers.
        ''' </summary>
        Private szUpdateToVersionField As String
        
        ''' <summary>
        ''' A raw Long. This class gives no meaning to its values or bits.
        ''' </summary>
        Private lTerminalCommandField As Long
        
        ''' <summary>
        ''' This and the next two fields are independent Long values. None of them is derived from
        ''' another, and each defaults to 0 when absent.
        ''' </summary>
        Private lPosUpdatesAvailableField As Long
        
        Private lPosCommandsAvailableField As Long
        
        Private lClerkMessagesAvailableField As Long
        
        ''' <summary>
        ''' Defaults to False when the element is missing, the same as an explicit false.
        ''' </summary>
        Private bMaxDownloadsReachedField As Boolean
        
        ''' <summary>
        ''' Holds text with no format check, so whatever string is set or received is kept exactly.
        ''' </summary>
        Private szTELLERIOSystemsDomainField As String
        
        '''<remarks/>
        Public Property lErrorCode() As Long
            Get
                ' Returns the stored code. When the element was absent it returns 0, which a
                ' reader cannot tell apart from an explicit 0.
                Return Me.lErrorCodeField
            End Get
            Set
                Me.lErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property szErrorDesc() As String
            Get
                Return Me.szErrorDescField
            End Get
            Set
                Me.szErrorDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iHourToUpdate() As Integer
            Get
                Return Me.iHourToUpdateField
            End Get
            Set
                Me.iHourToUpdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iDayToUpdate() As Integer
            Get
                Return Me.iDayToUpdateField
            End Get
            Set
                Me.iDayToUpdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iMonthToUpdate() As Integer
            Get
                Return Me.iMonthToUpdateField
            End Get
            Set
                Me.iMonthToUpdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iYearToUpdate() As Integer
            Get
                Return Me.iYearToUpdateField
            End Get
            Set
                Me.iYearToUpdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property szUpdateToVersion() As String
            Get
                Return Me.szUpdateToVersionField
            End Get
            Set
                Me.szUpdateToVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lTerminalCommand() As Long
            Get
                Return Me.lTerminalCommandField
            End Get
            Set
                Me.lTerminalCommandField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lPosUpdatesAvailable() As Long
            Get
                Return Me.lPosUpdatesAvailableField
            End Get
            Set
                Me.lPosUpdatesAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lPosCommandsAvailable() As Long
            Get
                Return Me.lPosCommandsAvailableField
            End Get
            Set
                Me.lPosCommandsAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lClerkMessagesAvailable() As Long
            Get
                Return Me.lClerkMessagesAvailableField
            End Get
            Set
                Me.lClerkMessagesAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bMaxDownloadsReached() As Boolean
            Get
                Return Me.bMaxDownloadsReachedField
            End Get
            Set
                Me.bMaxDownloadsReachedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property szTELLERIOSystemsDomain() As String
            Get
                Return Me.szTELLERIOSystemsDomainField
            End Get
            Set
                ' As elsewhere, the setter stores the value as given, so an empty string and
                ' Nothing stay distinct: the empty string writes an empty element, and Nothing
                ' writes none.
                Me.szTELLERIOSystemsDomainField = value
            End Set
        End Property
    End Class
End Namespace
