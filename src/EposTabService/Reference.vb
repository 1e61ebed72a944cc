' Describes the XML data shapes that XmlSerializer reads and writes for tab, location, terminal
' and transaction exchanges, plus three argument classes for completed asynchronous calls. Every
' data class keeps private backing fields behind public read/write properties that store and
' return values unchanged, so all parsing and defaulting comes from XmlSerializer and all checking
' is left to callers. Results nest: a locations result holds location records that hold media and
' adjustment records, and a check-requests result holds requests that each carry a full
' transaction result, its customer transactions and their items. Failure is reported through flat
' m_bError and m_szError fields or through a nested cErrorResult.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposTabService
    
    ''' <summary>
    ''' Every class in this namespace carries this attribute set. XmlTypeAttribute places the type's
    ''' XML name in the given namespace for XmlSerializer. SerializableAttribute lets runtime
    ''' serializers copy the private fields, whereas XmlSerializer works through the public
    ''' properties. DebuggerStepThroughAttribute makes the debugger step over the trivial accessors.
    ''' DesignerCategoryAttribute("code") makes Visual Studio open the file in code view. Changing
    ''' the namespace on one class but not on the others would give that type a different XML
    ''' namespace from its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cLogonResult
        
        ''' <summary>
        ''' Error details come in a nested cErrorResult rather than flat flags. When the XML has no
        ''' element for it, XmlSerializer leaves this field Nothing. Reading m_objError.m_bError
        ''' without first checking for Nothing then throws NullReferenceException.
        ''' </summary>
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' Token text is Nothing until it is set or deserialized. Nothing in this class ties it to
        ''' m_dtTokenExpire or m_lTokenHours: the three are stored independently, and no accessor
        ''' checks that they agree.
        ''' </summary>
        Private m_szTokenField As String
        
        ''' <summary>
        ''' Long is 64-bit, so this holds any whole count up to Long.MaxValue. When its element is
        ''' absent the field stays 0, which a reader cannot tell apart from an explicit 0.
        ''' </summary>
        Private m_lTokenHoursField As Long
        
        ''' <summary>
        ''' Date is a value type, so an absent element leaves Date.MinValue here and never Nothing.
        ''' A test such as Now &gt; m_dtTokenExpire is then True for an instance that was never
        ''' filled in.
        ''' </summary>
        Private m_dtTokenExpireField As Date
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Stored as a plain String, and no accessor parses it as a URI. Code that builds a Uri
        ''' from it meets both Nothing and malformed text at that point, not here.
        ''' </summary>
        Private m_szNotificationURLField As String
        
        ''' <summary>
        ''' XmlSerializer writes each enumAPIFunction element by its member name. On a name it
        ''' cannot match, it throws InvalidOperationException for the whole read, so one
        ''' unrecognised entry stops the entire logon result from being deserialized.
        ''' </summary>
        Private m_arrAPIAccessLevelsField() As enumAPIFunction
        
        '''<remarks/>
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                ' Any cErrorResult, including Nothing, is stored exactly as given; the setter
                ' neither checks the value nor copies it.
                Me.m_objErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szToken() As String
            Get
                Return Me.m_szTokenField
            End Get
            Set
                Me.m_szTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTokenHours() As Long
            Get
                Return Me.m_lTokenHoursField
            End Get
            Set
                Me.m_lTokenHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtTokenExpire() As Date
            Get
                Return Me.m_dtTokenExpireField
            End Get
            Set
                Me.m_dtTokenExpireField = value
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
        Public Property m_szNotificationURL() As String
            Get
                Return Me.m_szNotificationURLField
            End Get
            Set
                Me.m_szNotificationURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAPIAccessLevels() As enumAPIFunction()
            Get
                ' The getter returns the stored array itself, because arrays are reference types
                ' and no copy is made. Changing an element through this property therefore changes
                ' this object's own data.
                Return Me.m_arrAPIAccessLevelsField
            End Get
            Set
                Me.m_arrAPIAccessLevelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cErrorResult
        
        ''' <summary>
        ''' Three independent members, defaulting to False, Nothing and False. No accessor keeps
        ''' them consistent, so m_szError can hold text while m_bError is False, and m_bInvalidToken
        ''' can be True on its own.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Kept as a separate flag, so a reader can test it without parsing m_szError. Neither
        ''' setter in this class changes the other flag.
        ''' </summary>
        Private m_bInvalidTokenField As Boolean
        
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
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cServiceTestResult
        
        ''' <summary>
        ''' Version text is kept as received, and it is Nothing when absent. Comparing versions as
        ''' strings is ordinal, so "10" sorts before "9" unless the caller parses the parts into
        ''' numbers.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' Same nested error shape as cLogonResult.m_objError, with the same Nothing case when the
        ''' element is missing from the XML.
        ''' </summary>
        Private m_objErrorField As cErrorResult
        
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
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cAddTabResult
        
        ''' <summary>
        ''' Unlike cLogonResult and cServiceTestResult, this class and most other result classes
        ''' report failure through the flat m_bError and m_szError pair. The classes share no base
        ''' class or interface, so error handling is written per type.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A Long, 0 when absent. The same default applies to cTab.m_lTabID,
        ''' cRequestTransactionResult.m_lTabID and cTrackRec.m_lTabID, which are also Long fields,
        ''' so values move between them without conversion.
        ''' </summary>
        Private m_lTabIDField As Long
        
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
        Public Property m_lTabID() As Long
            Get
                Return Me.m_lTabIDField
            End Get
            Set
                Me.m_lTabIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cRemoveTabResult
        
        ''' <summary>
        ''' This result carries nothing beyond the flat error pair. cLinkTabResult and
        ''' cPostRequestResponseResult have exactly the same two members.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cTab
        
        ''' <summary>
        ''' Each field of a cTab is read and written only through its matching property. A new
        ''' instance holds 0, False, Nothing or Date.MinValue in each field until it is set or
        ''' deserialized.
        ''' </summary>
        Private m_lTabIDField As Long
        
        Private m_szLocationField As String
        
        Private m_szFirstNameField As String
        
        Private m_szLastNameField As String
        
        ''' <summary>
        ''' Typed as eSourceType rather than Integer, so XmlSerializer maps it by member name. An
        ''' unrecognised name in the XML makes reading this tab fail, and with it any result array
        ''' that contains the tab.
        ''' </summary>
        Private m_eClosedTypeField As eSourceType
        
        ''' <summary>
        ''' Both position fields are plain Integers, 0 when unset. m_iClosedOnPos is stored
        ''' separately, and no accessor links the two values.
        ''' </summary>
        Private m_iOnPosField As Integer
        
        Private m_iClosedOnPosField As Integer
        
        Private m_szTabRefField As String
        
        ''' <summary>
        ''' Creation time arrives as six separate Integer parts, unlike m_dtLastStored, and each
        ''' setter accepts any Integer. Range checking falls to whoever combines the parts. New
        ''' Date(m_iCreateYear, m_iCreateMonth, m_iCreateDay, m_iCreateHour, m_iCreateMin,
        ''' m_iCreateSecond) throws ArgumentOutOfRangeException on a fresh instance, where the month
        ''' and day are 0.
        ''' </summary>
        Private m_iCreateDayField As Integer
        
        Private m_iCreateMonthField As Integer
        
        Private m_iCreateYearField As Integer
        
        Private m_iCreateHourField As Integer
        
        ''' <summary>
        ''' Stored like the other parts, so a value of 60 or -1 is accepted here. It only fails
        ''' later, when passed to the Date constructor, which needs minutes from 0 to 59.
        ''' </summary>
        Private m_iCreateMinField As Integer
        
        Private m_iCreateSecondField As Integer
        
        ''' <summary>
        ''' A single Date, which XmlSerializer reads as an xs:dateTime value. When the element is
        ''' absent it reads as Date.MinValue.
        ''' </summary>
        Private m_dtLastStoredField As Date
        
        ''' <summary>
        ''' Defaults to False, so a tab read from XML that lacks this element deserializes with
        ''' False here.
        ''' </summary>
        Private m_bWantNotificationsField As Boolean
        
        '''<remarks/>
        Public Property m_lTabID() As Long
            Get
                Return Me.m_lTabIDField
            End Get
            Set
                Me.m_lTabIDField = value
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
        Public Property m_eClosedType() As eSourceType
            Get
                Return Me.m_eClosedTypeField
            End Get
            Set
                Me.m_eClosedTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iOnPos() As Integer
            Get
                Return Me.m_iOnPosField
            End Get
            Set
                Me.m_iOnPosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iClosedOnPos() As Integer
            Get
                Return Me.m_iClosedOnPosField
            End Get
            Set
                Me.m_iClosedOnPosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTabRef() As String
            Get
                Return Me.m_szTabRefField
            End Get
            Set
                Me.m_szTabRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateDay() As Integer
            Get
                Return Me.m_iCreateDayField
            End Get
            Set
                Me.m_iCreateDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateMonth() As Integer
            Get
                Return Me.m_iCreateMonthField
            End Get
            Set
                Me.m_iCreateMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateYear() As Integer
            Get
                Return Me.m_iCreateYearField
            End Get
            Set
                Me.m_iCreateYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateHour() As Integer
            Get
                Return Me.m_iCreateHourField
            End Get
            Set
                Me.m_iCreateHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateMin() As Integer
            Get
                Return Me.m_iCreateMinField
            End Get
            Set
                Me.m_iCreateMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCreateSecond() As Integer
            Get
                Return Me.m_iCreateSecondField
            End Get
            Set
                Me.m_iCreateSecondField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtLastStored() As Date
            Get
                Return Me.m_dtLastStoredField
            End Get
            Set
                Me.m_dtLastStoredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantNotifications() As Boolean
            Get
                Return Me.m_bWantNotificationsField
            End Get
            Set
                Me.m_bWantNotificationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cGetNewTabsResult
        
        ''' <summary>
        ''' The flat error pair comes before the tab list. Nothing here makes m_arrTabs empty or
        ''' Nothing when m_bError is True, so a reader decides which of the two to act on.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' An array of cTab that is Nothing when its element is missing. A loop such as For Each t
        ''' In r.m_arrTabs then throws NullReferenceException, so test for Nothing before looping. A
        ''' zero-length array loops zero times and needs no special case.
        ''' </summary>
        Private m_arrTabsField() As cTab
        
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
        Public Property m_arrTabs() As cTab()
            Get
                Return Me.m_arrTabsField
            End Get
            Set
                Me.m_arrTabsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cLinkTabResult
        
        ''' <summary>
        ''' Same two-member error shape as cRemoveTabResult and cPostRequestResponseResult. The
        ''' three are distinct types with no shared base, so one cannot be passed where another is
        ''' expected.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cAdjustmentRec
        
        ''' <summary>
        ''' A number and description pair that appears in cLocationRec.m_arrAdjustmentRecs.
        ''' cMediaRec has the same layout but is a separate XML type, so instances of one cannot be
        ''' assigned to the other.
        ''' </summary>
        Private m_lAdjustmentNoField As Long
        
        Private m_szDescriptionField As String
        
        '''<remarks/>
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cMediaRec
        
        ''' <summary>
        ''' A number and description pair, held in cLocationRec.m_arrMediaRecs. A Long number
        ''' defaults to 0 and the description to Nothing.
        ''' </summary>
        Private m_lMediaNoField As Long
        
        Private m_szDescriptionField As String
        
        '''<remarks/>
        Public Property m_lMediaNo() As Long
            Get
                Return Me.m_lMediaNoField
            End Get
            Set
                Me.m_lMediaNoField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cLocationRec
        
        ''' <summary>
        ''' The code text is stored as given, and no accessor trims it or changes its case. Two
        ''' codes that differ only in case or spacing remain distinct values for any String
        ''' comparison a caller makes.
        ''' </summary>
        Private m_szLocationCodeField As String
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' m_bCommsOK and m_dtLastCommsTime are stored independently. A True flag does not imply a
        ''' set time, which stays Date.MinValue when its element is absent.
        ''' </summary>
        Private m_bCommsOKField As Boolean
        
        Private m_dtLastCommsTimeField As Date
        
        ''' <summary>
        ''' Each child array is Nothing when its element is absent. A full walk of a
        ''' cGetLocationsResult goes through m_arrLocationRecs, then each record's m_arrMediaRecs
        ''' and m_arrAdjustmentRecs, and each of these three levels needs its own Nothing check.
        ''' </summary>
        Private m_arrMediaRecsField() As cMediaRec
        
        Private m_arrAdjustmentRecsField() As cAdjustmentRec
        
        '''<remarks/>
        Public Property m_szLocationCode() As String
            Get
                Return Me.m_szLocationCodeField
            End Get
            Set
                Me.m_szLocationCodeField = value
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
        Public Property m_bCommsOK() As Boolean
            Get
                Return Me.m_bCommsOKField
            End Get
            Set
                Me.m_bCommsOKField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtLastCommsTime() As Date
            Get
                Return Me.m_dtLastCommsTimeField
            End Get
            Set
                Me.m_dtLastCommsTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrMediaRecs() As cMediaRec()
            Get
                Return Me.m_arrMediaRecsField
            End Get
            Set
                Me.m_arrMediaRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAdjustmentRecs() As cAdjustmentRec()
            Get
                Return Me.m_arrAdjustmentRecsField
            End Get
            Set
                Me.m_arrAdjustmentRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cGetLocationsResult
        
        ''' <summary>
        ''' The flat error pair plus the top of the location tree described at cLocationRec. Both
        ''' error members default to False and Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrLocationRecsField() As cLocationRec
        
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
        Public Property m_arrLocationRecs() As cLocationRec()
            Get
                Return Me.m_arrLocationRecsField
            End Get
            Set
                Me.m_arrLocationRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cPostRequestResponseResult
        
        ''' <summary>
        ''' Carries nothing beyond the flat error pair.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cTransRequest
        
        ''' <summary>
        ''' Four members here have the same names and types as members of cRequestTransactionResult:
        ''' m_eTrackType, m_szTransGUID, m_lTrackOffset and m_iResponseTerminal. Values can be
        ''' assigned between them directly, with no conversion.
        ''' </summary>
        Private m_eTrackTypeField As eTrackType
        
        Private m_szTransGUIDField As String
        
        Private m_lTrackOffsetField As Long
        
        ''' <summary>
        ''' Unset, this is Date.MinValue. An age computed as Now minus this value is then a very
        ''' large TimeSpan rather than an error.
        ''' </summary>
        Private m_dtRequestDateField As Date
        
        Private m_szRequestGUIDField As String
        
        Private m_iResponseTerminalField As Integer
        
        ''' <summary>
        ''' An enum, so XmlSerializer reads it by member name, and an unknown name fails the read of
        ''' the enclosing result.
        ''' </summary>
        Private m_eRequestTypeField As eRequestType
        
        Private m_bRemoveServiceChargeField As Boolean
        
        ''' <summary>
        ''' Free text with no format enforced by these accessors. Any structure inside it is for the
        ''' reading code to parse.
        ''' </summary>
        Private m_szStringDataField As String
        
        ''' <summary>
        ''' Each request carries a full cRequestTransactionResult. A path such as
        ''' r.m_arrRequests(0).m_objRet.m_arrTransactions(0).m_arrItems(0) therefore goes three
        ''' arrays and two object steps deep, and any link on that path can be Nothing.
        ''' </summary>
        Private m_objRetField As cRequestTransactionResult
        
        '''<remarks/>
        Public Property m_eTrackType() As eTrackType
            Get
                Return Me.m_eTrackTypeField
            End Get
            Set
                Me.m_eTrackTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTransGUID() As String
            Get
                Return Me.m_szTransGUIDField
            End Get
            Set
                Me.m_szTransGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTrackOffset() As Long
            Get
                Return Me.m_lTrackOffsetField
            End Get
            Set
                Me.m_lTrackOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtRequestDate() As Date
            Get
                Return Me.m_dtRequestDateField
            End Get
            Set
                Me.m_dtRequestDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szRequestGUID() As String
            Get
                Return Me.m_szRequestGUIDField
            End Get
            Set
                Me.m_szRequestGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iResponseTerminal() As Integer
            Get
                Return Me.m_iResponseTerminalField
            End Get
            Set
                Me.m_iResponseTerminalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eRequestType() As eRequestType
            Get
                Return Me.m_eRequestTypeField
            End Get
            Set
                Me.m_eRequestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRemoveServiceCharge() As Boolean
            Get
                Return Me.m_bRemoveServiceChargeField
            End Get
            Set
                Me.m_bRemoveServiceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStringData() As String
            Get
                Return Me.m_szStringDataField
            End Get
            Set
                Me.m_szStringDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_objRet() As cRequestTransactionResult
            Get
                Return Me.m_objRetField
            End Get
            Set
                Me.m_objRetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cRequestTransactionResult
        
        ''' <summary>
        ''' The largest result shape: the flat error pair, poll and terminal details, customer
        ''' transactions with a completion flag, a clerk, tracking fields and a tab identifier. Both
        ''' AddSingleTransactionPaymentCompletedEventArgs.Result and
        ''' AddTransactionPaymentCompletedEventArgs.Result return it, and it is also nested in
        ''' cTransRequest.m_objRet.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A Date that reads as Date.MinValue when absent. cRequestTransactionListResult has a
        ''' member with the same name and type.
        ''' </summary>
        Private m_dtLastPollTimeField As Date
        
        Private m_iResponseTerminalField As Integer
        
        Private m_szTransGUIDField As String
        
        ''' <summary>
        ''' An Integer count that is 0 when unset, which cannot be told apart from an explicit 0.
        ''' </summary>
        Private m_iCoversField As Integer
        
        ''' <summary>
        ''' Each cCustomerTransaction holds its own item array. Totals across one result therefore
        ''' need a nested loop: over m_arrTransactions, then over each element's m_arrItems,
        ''' checking each array for Nothing.
        ''' </summary>
        Private m_arrTransactionsField() As cCustomerTransaction
        
        ''' <summary>
        ''' Independent of m_bError. Both flags can be True, both False, or either alone, since no
        ''' setter touches the other.
        ''' </summary>
        Private m_bTransactionCompleteField As Boolean
        
        ''' <summary>
        ''' A Long like the other identifiers, 0 when unset.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        Private m_eTrackTypeField As eTrackType
        
        ''' <summary>
        ''' Linked to m_eTrackType only by sitting in the same class; neither setter checks the
        ''' other value.
        ''' </summary>
        Private m_lTrackOffsetField As Long
        
        Private m_lTabIDField As Long
        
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
        Public Property m_dtLastPollTime() As Date
            Get
                Return Me.m_dtLastPollTimeField
            End Get
            Set
                Me.m_dtLastPollTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iResponseTerminal() As Integer
            Get
                Return Me.m_iResponseTerminalField
            End Get
            Set
                Me.m_iResponseTerminalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTransGUID() As String
            Get
                Return Me.m_szTransGUIDField
            End Get
            Set
                Me.m_szTransGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCovers() As Integer
            Get
                Return Me.m_iCoversField
            End Get
            Set
                Me.m_iCoversField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrTransactions() As cCustomerTransaction()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bTransactionComplete() As Boolean
            Get
                Return Me.m_bTransactionCompleteField
            End Get
            Set
                Me.m_bTransactionCompleteField = value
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
        Public Property m_eTrackType() As eTrackType
            Get
                Return Me.m_eTrackTypeField
            End Get
            Set
                Me.m_eTrackTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTrackOffset() As Long
            Get
                Return Me.m_lTrackOffsetField
            End Get
            Set
                Me.m_lTrackOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTabID() As Long
            Get
                Return Me.m_lTabIDField
            End Get
            Set
                Me.m_lTabIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cCustomerTransaction
        
        ''' <summary>
        ''' An Integer, 0 when unset, so an unset position and an explicit 0 look the same.
        ''' </summary>
        Private m_iTransactionPosField As Integer
        
        ''' <summary>
        ''' Both totals are Double, a binary floating type, in which 0.1 + 0.2 evaluates to
        ''' 0.30000000000000004. A test of m_dSaleTotal = m_dPaymentTotal after arithmetic can be
        ''' False even when both amounts print the same, so compare within a small tolerance.
        ''' </summary>
        Private m_dSaleTotalField As Double
        
        Private m_dPaymentTotalField As Double
        
        ''' <summary>
        ''' Named differently from cTransRequest.m_bRemoveServiceCharge and held per transaction.
        ''' Nothing links the two flags, so setting one leaves the other unchanged.
        ''' </summary>
        Private m_bRemovePOSServiceChargeField As Boolean
        
        ''' <summary>
        ''' Kept as a String, so leading zeros in the number survive: "00123" stays "00123", where a
        ''' numeric type would hold 123.
        ''' </summary>
        Private m_szLoyaltyCardNoField As String
        
        ''' <summary>
        ''' Nothing when absent, like the other arrays here. The getter returns the stored array
        ''' rather than a copy.
        ''' </summary>
        Private m_arrItemsField() As cTransItem
        
        '''<remarks/>
        Public Property m_iTransactionPos() As Integer
            Get
                Return Me.m_iTransactionPosField
            End Get
            Set
                Me.m_iTransactionPosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSaleTotal() As Double
            Get
                Return Me.m_dSaleTotalField
            End Get
            Set
                Me.m_dSaleTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPaymentTotal() As Double
            Get
                Return Me.m_dPaymentTotalField
            End Get
            Set
                Me.m_dPaymentTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRemovePOSServiceCharge() As Boolean
            Get
                Return Me.m_bRemovePOSServiceChargeField
            End Get
            Set
                Me.m_bRemovePOSServiceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLoyaltyCardNo() As String
            Get
                Return Me.m_szLoyaltyCardNoField
            End Get
            Set
                Me.m_szLoyaltyCardNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrItems() As cTransItem()
            Get
                Return Me.m_arrItemsField
            End Get
            Set
                Me.m_arrItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cTransItem
        
        Private m_lLineKeyField As Long
        
        ''' <summary>
        ''' A plain Integer rather than an enum, so XmlSerializer accepts any whole number here.
        ''' These types give no meaning to particular values.
        ''' </summary>
        Private m_iTypeField As Integer
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' An Integer, so fractional quantities cannot be held. The setter accepts negative values
        ''' and 0.
        ''' </summary>
        Private m_iQtyField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' m_dTotalValue, m_dDiscount and m_dServiceCharge are each a Double stored as given. No
        ''' accessor derives one from another, so this total is not recomputed when m_iQty,
        ''' m_dDiscount or m_dServiceCharge changes.
        ''' </summary>
        Private m_dTotalValueField As Double
        
        Private m_iModifierNoField As Integer
        
        Private m_dDiscountField As Double
        
        Private m_dServiceChargeField As Double
        
        Private m_lSalesGroupField As Long
        
        ''' <summary>
        ''' Stored independently of m_dServiceCharge. A True flag with a 0 charge, or False with a
        ''' non-zero charge, is accepted here.
        ''' </summary>
        Private m_bIsServiceChargeField As Boolean
        
        ''' <summary>
        ''' A separate Long, 0 when unset. No accessor checks it against m_lLineKey values in the
        ''' same m_arrItems array.
        ''' </summary>
        Private m_lLinkedLineNoField As Long
        
        '''<remarks/>
        Public Property m_lLineKey() As Long
            Get
                Return Me.m_lLineKeyField
            End Get
            Set
                Me.m_lLineKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iType() As Integer
            Get
                Return Me.m_iTypeField
            End Get
            Set
                Me.m_iTypeField = value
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
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalValue() As Double
            Get
                Return Me.m_dTotalValueField
            End Get
            Set
                Me.m_dTotalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iModifierNo() As Integer
            Get
                Return Me.m_iModifierNoField
            End Get
            Set
                Me.m_iModifierNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDiscount() As Double
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dServiceCharge() As Double
            Get
                Return Me.m_dServiceChargeField
            End Get
            Set
                Me.m_dServiceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lSalesGroup() As Long
            Get
                Return Me.m_lSalesGroupField
            End Get
            Set
                Me.m_lSalesGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bIsServiceCharge() As Boolean
            Get
                Return Me.m_bIsServiceChargeField
            End Get
            Set
                Me.m_bIsServiceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLinkedLineNo() As Long
            Get
                Return Me.m_lLinkedLineNoField
            End Get
            Set
                Me.m_lLinkedLineNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cCheckRequestsResult
        
        ''' <summary>
        ''' Requests are returned as cTransRequest objects, each with its own nested m_objRet. See
        ''' cTransRequest for the depth this creates and the Nothing checks it needs.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrRequestsField() As cTransRequest
        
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
        Public Property m_arrRequests() As cTransRequest()
            Get
                Return Me.m_arrRequestsField
            End Get
            Set
                Me.m_arrRequestsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cPollTerminalRec
        
        ''' <summary>
        ''' Holds a location, a terminal number and a time stamp for one entry.
        ''' cOnLineTerminalsResult.m_arrRecs collects these records.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' An Integer, 0 when unset, of the same type as the m_iResponseTerminal members elsewhere
        ''' in this namespace.
        ''' </summary>
        Private m_iTerminalField As Integer
        
        ''' <summary>
        ''' Reads as Date.MinValue when absent, like every Date member here.
        ''' </summary>
        Private m_dtDateTimeField As Date
        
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
        Public Property m_iTerminal() As Integer
            Get
                Return Me.m_iTerminalField
            End Get
            Set
                Me.m_iTerminalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDateTime() As Date
            Get
                Return Me.m_dtDateTimeField
            End Get
            Set
                Me.m_dtDateTimeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cOnLineTerminalsResult
        
        ''' <summary>
        ''' The flat error pair plus the terminal records. m_arrRecs is Nothing when its element is
        ''' missing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrRecsField() As cPollTerminalRec
        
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
        Public Property m_arrRecs() As cPollTerminalRec()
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cTrackRec
        
        ''' <summary>
        ''' A summary record holding tracking type and offset, a GUID string, a sale total and a tab
        ''' identifier. It is the element type of cRequestTransactionListResult.m_arrTransactions,
        ''' in place of the fuller cCustomerTransaction.
        ''' </summary>
        Private m_eTrackTypeField As eTrackType
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Kept as a String rather than System.Guid, so the text is stored exactly as received.
        ''' String.Equals treats upper- and lower-case hex digits as different, whereas comparing
        ''' the results of Guid.Parse on both sides does not.
        ''' </summary>
        Private m_szGUIDField As String
        
        ''' <summary>
        ''' A Double, so the tolerance rule described at cCustomerTransaction.m_dSaleTotal applies
        ''' to it too.
        ''' </summary>
        Private m_dSaleTotalField As Double
        
        Private m_lTabIDField As Long
        
        '''<remarks/>
        Public Property m_eTrackType() As eTrackType
            Get
                Return Me.m_eTrackTypeField
            End Get
            Set
                Me.m_eTrackTypeField = value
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
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSaleTotal() As Double
            Get
                Return Me.m_dSaleTotalField
            End Get
            Set
                Me.m_dSaleTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTabID() As Long
            Get
                Return Me.m_lTabIDField
            End Get
            Set
                Me.m_lTabIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tabservice.example/EposTabService/")>  _
    Public Class cRequestTransactionListResult
        
        ''' <summary>
        ''' Shares m_bError, m_szError, m_dtLastPollTime and m_iResponseTerminal with
        ''' cRequestTransactionResult by name and type, but holds cTrackRec summaries. The two are
        ''' separate classes, so code that handles both needs separate paths or its own copying.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_dtLastPollTimeField As Date
        
        Private m_iResponseTerminalField As Integer
        
        Private m_arrTransactionsField() As cTrackRec
        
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
        Public Property m_dtLastPollTime() As Date
            Get
                Return Me.m_dtLastPollTimeField
            End Get
            Set
                Me.m_dtLastPollTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iResponseTerminal() As Integer
            Get
                Return Me.m_iResponseTerminalField
            End Get
            Set
                Me.m_iResponseTerminalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrTransactions() As cTrackRec()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw output array of the completed call. The constructor stores the passed
        ''' array reference without copying it, and Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly creates these arguments. The base
        ''' constructor records the exception, the cancellation flag and the user state that
        ''' RaiseExceptionIfNecessary later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cLogonResult
            Get
                ' AsyncCompletedEventArgs.RaiseExceptionIfNecessary throws
                ' InvalidOperationException if the operation was cancelled, or a
                ' TargetInvocationException wrapping Error if an exception was recorded. Result is
                ' therefore never cast from a failed or cancelled call, and a handler that reads
                ' Error and Cancelled first avoids the throw.
                Me.RaiseExceptionIfNecessary
                ' CType applied to an Object holding Nothing yields Nothing, so a call that
                ' completed with no value gives Nothing here. An object of another type throws
                ' InvalidCastException, and an empty results array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),cLogonResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSingleTransactionPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as LogonCompletedEventArgs, differing only in the type that Result casts
        ''' element 0 to.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRequestTransactionResult
            Get
                ' The same error and cancellation check as in LogonCompletedEventArgs.Result runs
                ' here before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts to cRequestTransactionResult, the same type
                ' AddTransactionPaymentCompletedEventArgs returns. Code that processes the value
                ' can share one method taking cRequestTransactionResult for both events.
                Return CType(Me.results(0),cRequestTransactionResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTransactionPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array reference as given, exactly as the other two argument classes do.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRequestTransactionResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a cRequestTransactionResult or Nothing; any other object makes
                ' this cast throw InvalidCastException.
                Return CType(Me.results(0),cRequestTransactionResult)
            End Get
        End Property
    End Class
End Namespace
