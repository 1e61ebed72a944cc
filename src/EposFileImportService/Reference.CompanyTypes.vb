' Defines the data shapes exchanged with the file import web service. Each class is a plain
' container: the XmlSerializer maps its public read/write properties to XML elements in the
' service's namespace, and its private fields hold the values. Most result classes pair an
' m_bError flag with an m_szError text and then carry a payload. Some nest others:
' cGetCompanyDetailsResult wraps one cCompanyDetails, cSetSystemPasswordResult holds
' cSetCompanyPasswordResult items, cPollPrintJobsResult holds cPrintJob items that each hold
' cPrintJobLine rows, cGetProgramResult holds cFieldInfo and cDataLine arrays, and
' cCheckForUpdatesResult holds cFileList entries. No property validates, converts or links its
' value to another, so every rule between fields lives with whoever fills or reads the object.
' Byte arrays travel as base64 text, and every other member uses the serializer's default mapping
' for its type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cAddNewCompanyResult
        
        ''' <summary>
        ''' Overall outcome flag for adding a company. A Boolean is always written to the XML, and a
        ''' reply that omits it leaves the default False, so a missing element reads the same as
        ''' success. Nothing in this class forces it to agree with the per-stage flags below.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Overall error text. A string left as Nothing is omitted from the XML on write, and an
        ''' absent element leaves it Nothing on read, so callers should test for Nothing as well as
        ''' empty before using it.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' From here the class keeps one Boolean and String pair per stage named in the members, so
        ''' a caller can see which stage reported a problem. Each pair is independent of
        ''' m_bErrorField and of each other.
        ''' </summary>
        Private m_bStockNetDatabaseErrorField As Boolean
        
        ''' <summary>
        ''' Message for the stage flagged by m_bStockNetDatabaseErrorField. No setter clears it when
        ''' the flag is set back to False.
        ''' </summary>
        Private m_szStockNetDatabaseErrorField As String
        
        ''' <summary>
        ''' Stage flag paired with m_szJournalDatabaseErrorField. Like every Boolean here, it
        ''' defaults to False when the element is absent.
        ''' </summary>
        Private m_bJournalDatabaseErrorField As Boolean
        
        Private m_szJournalDatabaseErrorField As String
        
        ''' <summary>
        ''' Stage flag paired with m_szUserCreateErrorField. It is independent of the database stage
        ''' flags above.
        ''' </summary>
        Private m_bUserCreateErrorField As Boolean
        
        Private m_szUserCreateErrorField As String
        
        ''' <summary>
        ''' Element names follow the property names exactly, so this flag and m_szAddDomainError
        ''' must keep their current spellings to keep matching the XML exchanged with the service.
        ''' </summary>
        Private m_bAddDominErrorField As Boolean
        
        Private m_szAddDomainErrorField As String
        
        ''' <summary>
        ''' Plain string returned with the result. Nothing in this class derives it from, or checks
        ''' it against, m_szCompanyURLField.
        ''' </summary>
        Private m_szServerDomainField As String
        
        ''' <summary>
        ''' Boolean with no link to the error flags. A reply without this element reads as False.
        ''' </summary>
        Private m_bNewRecordField As Boolean
        
        ''' <summary>
        ''' String carried back as given, with no format check. It stays Nothing when the reply
        ''' leaves it out.
        ''' </summary>
        Private m_szCompanyURLField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                ' Each accessor in these classes reads or writes its backing field directly. The
                ' XmlSerializer calls the setters while reading a reply, so logic added to any
                ' setter would also run during deserialization.
                Return Me.m_bErrorField
            End Get
            Set
                ' Setting this flag back to False changes only this field. The stage flags and
                ' every message keep their values until they are assigned separately.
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
        Public Property m_bStockNetDatabaseError() As Boolean
            Get
                Return Me.m_bStockNetDatabaseErrorField
            End Get
            Set
                Me.m_bStockNetDatabaseErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStockNetDatabaseError() As String
            Get
                Return Me.m_szStockNetDatabaseErrorField
            End Get
            Set
                Me.m_szStockNetDatabaseErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bJournalDatabaseError() As Boolean
            Get
                Return Me.m_bJournalDatabaseErrorField
            End Get
            Set
                Me.m_bJournalDatabaseErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szJournalDatabaseError() As String
            Get
                Return Me.m_szJournalDatabaseErrorField
            End Get
            Set
                Me.m_szJournalDatabaseErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bUserCreateError() As Boolean
            Get
                Return Me.m_bUserCreateErrorField
            End Get
            Set
                Me.m_bUserCreateErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUserCreateError() As String
            Get
                Return Me.m_szUserCreateErrorField
            End Get
            Set
                Me.m_szUserCreateErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAddDominError() As Boolean
            Get
                Return Me.m_bAddDominErrorField
            End Get
            Set
                Me.m_bAddDominErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddDomainError() As String
            Get
                Return Me.m_szAddDomainErrorField
            End Get
            Set
                Me.m_szAddDomainErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szServerDomain() As String
            Get
                Return Me.m_szServerDomainField
            End Get
            Set
                Me.m_szServerDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bNewRecord() As Boolean
            Get
                Return Me.m_bNewRecordField
            End Get
            Set
                Me.m_bNewRecordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCompanyURL() As String
            Get
                Return Me.m_szCompanyURLField
            End Get
            Set
                Me.m_szCompanyURLField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cCompanyDetails
        
        ''' <summary>
        ''' Settings record for one company, read from cGetCompanyDetailsResult.m_objRes. Its 36
        ''' members are written to XML in declaration order, so moving a property changes the
        ''' element order sent out.
        ''' </summary>
        Private m_szCompanyDescriptionField As String
        
        ''' <summary>
        ''' Company name string, stored exactly as given. Trimming and case are left to callers.
        ''' </summary>
        Private m_szCompanyNameField As String
        
        ''' <summary>
        ''' Switch stored as a Boolean. It reads as False when the element is absent.
        ''' </summary>
        Private m_bUseReportingDatabaseField As Boolean
        
        ''' <summary>
        ''' Mail port stored as an Integer with no range check. A number in the XML beyond the
        ''' Integer limit of 2,147,483,647 makes deserialization fail rather than clamp.
        ''' </summary>
        Private m_iMailPortField As Integer
        
        ''' <summary>
        ''' Mail SSL switch, independent of the port above. For example, port 25 with this set True
        ''' is accepted as given.
        ''' </summary>
        Private m_bMailEnableSSLField As Boolean
        
        ''' <summary>
        ''' Day count kept as an Integer. Zero and negative values are stored unchanged, and this
        ''' class gives them no special meaning.
        ''' </summary>
        Private m_iRemoveJournalAfterDaysField As Integer
        
        ''' <summary>
        ''' Mail password held as a plain String. This class applies no transformation, and its only
        ''' related member is the separate m_bEncryptedPasswordsField flag, which nothing here keeps
        ''' in step with the stored text.
        ''' </summary>
        Private m_szMailPasswordField As String
        
        Private m_szMailUserNameField As String
        
        ''' <summary>
        ''' Mail server name, kept with m_iMailPortField, m_bMailEnableSSLField and the mail
        ''' credentials. None of them is checked against the others.
        ''' </summary>
        Private m_szMailServerField As String
        
        Private m_szAutoGeneratedEmailSenderField As String
        
        ''' <summary>
        ''' Host header string passed through unchanged.
        ''' </summary>
        Private m_szHostHeaderField As String
        
        ''' <summary>
        ''' Enum value serialized by its XML name. A name the enum does not define makes
        ''' deserialization fail, and an absent element leaves the enum's zero value.
        ''' </summary>
        Private m_eStockNetTypeField As eStockNetType
        
        ''' <summary>
        ''' First of several independent feature Booleans. Each one defaults to False, and none
        ''' implies another.
        ''' </summary>
        Private m_bLoyaltyEnabledField As Boolean
        
        Private m_bOnlineOrderingEnabledField As Boolean
        
        Private m_bRoomsEnabledField As Boolean
        
        Private m_bEDIEnabledField As Boolean
        
        Private m_bCashlessEnabledField As Boolean
        
        ''' <summary>
        ''' Location limit as an Integer. Zero and negatives are stored as given, and nothing here
        ''' compares it with any location count.
        ''' </summary>
        Private m_iMaxLocationsAllowedField As Integer
        
        ''' <summary>
        ''' Boolean stored alongside m_eStockNetTypeField without any coupling. Setting it True
        ''' leaves the enum value as it was.
        ''' </summary>
        Private m_bDisableStockNetField As Boolean
        
        ''' <summary>
        ''' System user name, paired by use with m_szSystemPasswordField. Neither is required by
        ''' this class.
        ''' </summary>
        Private m_szSystemUserField As String
        
        ''' <summary>
        ''' System password as a plain String, written to the XML as ordinary element text.
        ''' </summary>
        Private m_szSystemPasswordField As String
        
        ''' <summary>
        ''' Flag stored on its own. Changing it neither encodes nor decodes m_szSystemPasswordField
        ''' or m_szMailPasswordField.
        ''' </summary>
        Private m_bEncryptedPasswordsField As Boolean
        
        Private m_bDisableWootricField As Boolean
        
        ''' <summary>
        ''' Display switch kept under the name as it stands. It defaults to False.
        ''' </summary>
        Private m_bHidePelviVioTabField As Boolean
        
        Private m_bShowEPoSManagerWorkspaceField As Boolean
        
        ''' <summary>
        ''' Mode switch. Nothing here ties it to m_dtUserMigrationModeExpirationField, so either can
        ''' be set without the other.
        ''' </summary>
        Private m_bWorkspaceUserMigrationModeEnabledField As Boolean
        
        ''' <summary>
        ''' Date written as an xs:dateTime value. When the element is missing it keeps Date's
        ''' default value, which callers must not mistake for a real expiry.
        ''' </summary>
        Private m_dtUserMigrationModeExpirationField As Date
        
        ''' <summary>
        ''' The four Access strings below are independent values with no format check. Any of them
        ''' may be Nothing when the reply omits it.
        ''' </summary>
        Private m_szAccessOrganisationIdField As String
        
        Private m_szAccessSubscriptionIdField As String
        
        Private m_szAccessPublicKeyField As String
        
        ''' <summary>
        ''' Private key string held and serialized as plain element text, like every other string in
        ''' this class.
        ''' </summary>
        Private m_szAccessPrivateKeyField As String
        
        ''' <summary>
        ''' Environment selector as an Integer. This class does not define which numbers are
        ''' meaningful.
        ''' </summary>
        Private m_iWorkSpaceEnvironmentField As Integer
        
        ''' <summary>
        ''' String carried as given. No URL-safety check is made here despite the member name.
        ''' </summary>
        Private m_szAccessUrlFriendlyNameField As String
        
        Private m_szIdentityClientIdField As String
        
        ''' <summary>
        ''' Account reference string, passed through unchanged.
        ''' </summary>
        Private m_szSalesForceAccountRefField As String
        
        ''' <summary>
        ''' Date with the same missing-element behavior as m_dtUserMigrationModeExpirationField: it
        ''' stays at Date's default value.
        ''' </summary>
        Private m_dtProvisionDateField As Date
        
        '''<remarks/>
        Public Property m_szCompanyDescription() As String
            Get
                ' Because m_szCompanyDescription is the first property declared, its element is
                ' the first child written for a cCompanyDetails.
                Return Me.m_szCompanyDescriptionField
            End Get
            Set
                Me.m_szCompanyDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCompanyName() As String
            Get
                Return Me.m_szCompanyNameField
            End Get
            Set
                Me.m_szCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bUseReportingDatabase() As Boolean
            Get
                Return Me.m_bUseReportingDatabaseField
            End Get
            Set
                Me.m_bUseReportingDatabaseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMailPort() As Integer
            Get
                Return Me.m_iMailPortField
            End Get
            Set
                Me.m_iMailPortField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bMailEnableSSL() As Boolean
            Get
                Return Me.m_bMailEnableSSLField
            End Get
            Set
                Me.m_bMailEnableSSLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRemoveJournalAfterDays() As Integer
            Get
                Return Me.m_iRemoveJournalAfterDaysField
            End Get
            Set
                Me.m_iRemoveJournalAfterDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMailPassword() As String
            Get
                Return Me.m_szMailPasswordField
            End Get
            Set
                Me.m_szMailPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMailUserName() As String
            Get
                Return Me.m_szMailUserNameField
            End Get
            Set
                Me.m_szMailUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMailServer() As String
            Get
                Return Me.m_szMailServerField
            End Get
            Set
                Me.m_szMailServerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAutoGeneratedEmailSender() As String
            Get
                Return Me.m_szAutoGeneratedEmailSenderField
            End Get
            Set
                Me.m_szAutoGeneratedEmailSenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szHostHeader() As String
            Get
                Return Me.m_szHostHeaderField
            End Get
            Set
                Me.m_szHostHeaderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eStockNetType() As eStockNetType
            Get
                Return Me.m_eStockNetTypeField
            End Get
            Set
                Me.m_eStockNetTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bLoyaltyEnabled() As Boolean
            Get
                Return Me.m_bLoyaltyEnabledField
            End Get
            Set
                Me.m_bLoyaltyEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOnlineOrderingEnabled() As Boolean
            Get
                Return Me.m_bOnlineOrderingEnabledField
            End Get
            Set
                Me.m_bOnlineOrderingEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRoomsEnabled() As Boolean
            Get
                Return Me.m_bRoomsEnabledField
            End Get
            Set
                Me.m_bRoomsEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEDIEnabled() As Boolean
            Get
                Return Me.m_bEDIEnabledField
            End Get
            Set
                Me.m_bEDIEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bCashlessEnabled() As Boolean
            Get
                Return Me.m_bCashlessEnabledField
            End Get
            Set
                Me.m_bCashlessEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxLocationsAllowed() As Integer
            Get
                Return Me.m_iMaxLocationsAllowedField
            End Get
            Set
                Me.m_iMaxLocationsAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDisableStockNet() As Boolean
            Get
                Return Me.m_bDisableStockNetField
            End Get
            Set
                Me.m_bDisableStockNetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSystemUser() As String
            Get
                Return Me.m_szSystemUserField
            End Get
            Set
                Me.m_szSystemUserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSystemPassword() As String
            Get
                Return Me.m_szSystemPasswordField
            End Get
            Set
                Me.m_szSystemPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEncryptedPasswords() As Boolean
            Get
                Return Me.m_bEncryptedPasswordsField
            End Get
            Set
                Me.m_bEncryptedPasswordsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDisableWootric() As Boolean
            Get
                Return Me.m_bDisableWootricField
            End Get
            Set
                Me.m_bDisableWootricField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bHidePelviVioTab() As Boolean
            Get
                Return Me.m_bHidePelviVioTabField
            End Get
            Set
                Me.m_bHidePelviVioTabField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bShowEPoSManagerWorkspace() As Boolean
            Get
                Return Me.m_bShowEPoSManagerWorkspaceField
            End Get
            Set
                Me.m_bShowEPoSManagerWorkspaceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWorkspaceUserMigrationModeEnabled() As Boolean
            Get
                Return Me.m_bWorkspaceUserMigrationModeEnabledField
            End Get
            Set
                Me.m_bWorkspaceUserMigrationModeEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtUserMigrationModeExpiration() As Date
            Get
                Return Me.m_dtUserMigrationModeExpirationField
            End Get
            Set
                Me.m_dtUserMigrationModeExpirationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessOrganisationId() As String
            Get
                Return Me.m_szAccessOrganisationIdField
            End Get
            Set
                Me.m_szAccessOrganisationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessSubscriptionId() As String
            Get
                Return Me.m_szAccessSubscriptionIdField
            End Get
            Set
                Me.m_szAccessSubscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessPublicKey() As String
            Get
                Return Me.m_szAccessPublicKeyField
            End Get
            Set
                Me.m_szAccessPublicKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessPrivateKey() As String
            Get
                Return Me.m_szAccessPrivateKeyField
            End Get
            Set
                Me.m_szAccessPrivateKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iWorkSpaceEnvironment() As Integer
            Get
                Return Me.m_iWorkSpaceEnvironmentField
            End Get
            Set
                Me.m_iWorkSpaceEnvironmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessUrlFriendlyName() As String
            Get
                Return Me.m_szAccessUrlFriendlyNameField
            End Get
            Set
                Me.m_szAccessUrlFriendlyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szIdentityClientId() As String
            Get
                Return Me.m_szIdentityClientIdField
            End Get
            Set
                Me.m_szIdentityClientIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSalesForceAccountRef() As String
            Get
                Return Me.m_szSalesForceAccountRefField
            End Get
            Set
                Me.m_szSalesForceAccountRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtProvisionDate() As Date
            Get
                Return Me.m_dtProvisionDateField
            End Get
            Set
                Me.m_dtProvisionDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cGetCompanyDetailsResult
        
        ''' <summary>
        ''' Envelope for a company details request. Read the error pair first, because m_objResField
        ''' may be absent when an error is reported.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Message text for a failed request. It is not cleared when m_bErrorField is set to False.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nested settings object. It stays Nothing when the reply has no such element, so test it
        ''' before reading any company setting.
        ''' </summary>
        Private m_objResField As cCompanyDetails
        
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
        Public Property m_objRes() As cCompanyDetails
            Get
                ' Returns the held object reference, so changes made through it are seen by every
                ' holder of this result.
                Return Me.m_objResField
            End Get
            Set
                Me.m_objResField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cSetCompanyPasswordResult
        
        ''' <summary>
        ''' Identifies which company this password outcome belongs to inside
        ''' cSetSystemPasswordResult. Duplicates are not prevented here.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        ''' <summary>
        ''' Per-company failure flag, separate from the overall flag of the enclosing
        ''' cSetSystemPasswordResult.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Reports the encrypted-password setting for this company, independent of the error pair.
        ''' </summary>
        Private m_bEncryptedPasswordsField As Boolean
        
        '''<remarks/>
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
            End Set
        End Property
        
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
        Public Property m_bEncryptedPasswords() As Boolean
            Get
                Return Me.m_bEncryptedPasswordsField
            End Get
            Set
                Me.m_bEncryptedPasswordsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cSetSystemPasswordResult
        
        ''' <summary>
        ''' Overall flag for setting the system password. It can be False while individual entries
        ''' in m_arrCompanySetResultField report errors, since nothing here aggregates them.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Per-company outcomes. The array stays Nothing when the reply has no such element but is
        ''' empty when the element has no items, so callers should handle both before looping.
        ''' </summary>
        Private m_arrCompanySetResultField() As cSetCompanyPasswordResult
        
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
        Public Property m_arrCompanySetResult() As cSetCompanyPasswordResult()
            Get
                ' Hands out the stored array itself, so writing to an element through this getter
                ' changes the result held here.
                Return Me.m_arrCompanySetResultField
            End Get
            Set
                Me.m_arrCompanySetResultField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cGetServerInfoResult
        
        ''' <summary>
        ''' Server information result. The error pair comes first, followed by numeric readings
        ''' whose units this class does not define.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Double reading stored as given. A negative or fractional value is accepted unchanged.
        ''' </summary>
        Private m_dAvailableDiskField As Double
        
        ''' <summary>
        ''' Company count as an Integer. Nothing compares it with m_iMaxCompaniesField, so the count
        ''' may exceed the limit without complaint.
        ''' </summary>
        Private m_iCompaniesField As Integer
        
        ''' <summary>
        ''' Double size reading, kept separate from m_dAvailableDiskField with no sum or ratio
        ''' computed here.
        ''' </summary>
        Private m_dTotalSizeField As Double
        
        ''' <summary>
        ''' Double value kept under the name as it stands. This class applies it to no other field.
        ''' </summary>
        Private m_dGBOffsetField As Double
        
        ''' <summary>
        ''' Integer limit. Zero and negatives are stored unchanged.
        ''' </summary>
        Private m_iMaxCompaniesField As Integer
        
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
        Public Property m_dAvailableDisk() As Double
            Get
                Return Me.m_dAvailableDiskField
            End Get
            Set
                Me.m_dAvailableDiskField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCompanies() As Integer
            Get
                Return Me.m_iCompaniesField
            End Get
            Set
                Me.m_iCompaniesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalSize() As Double
            Get
                Return Me.m_dTotalSizeField
            End Get
            Set
                Me.m_dTotalSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dGBOffset() As Double
            Get
                Return Me.m_dGBOffsetField
            End Get
            Set
                Me.m_dGBOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxCompanies() As Integer
            Get
                Return Me.m_iMaxCompaniesField
            End Get
            Set
                Me.m_iMaxCompaniesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cPrintJobLine
        
        ''' <summary>
        ''' One formatted line of a print job. The text and its style flags travel together as one
        ''' XML element inside the job's lines array.
        ''' </summary>
        Private m_szTextField As String
        
        ''' <summary>
        ''' Justification held as an enum and serialized by name. An undefined name in the XML makes
        ''' deserialization fail.
        ''' </summary>
        Private m_eJustifyField As ePrintJustify
        
        ''' <summary>
        ''' Style flags from here on are independent Booleans. For example, bold, double height and
        ''' underline can all be True at once, since nothing here restricts combinations.
        ''' </summary>
        Private m_bBoldField As Boolean
        
        Private m_bDblHeightField As Boolean
        
        ''' <summary>
        ''' Double width flag, set separately from m_bDblHeightField. Either can be True without the
        ''' other.
        ''' </summary>
        Private m_bDblWidthField As Boolean
        
        Private m_bRedField As Boolean
        
        Private m_bUnderLineField As Boolean
        
        '''<remarks/>
        Public Property m_szText() As String
            Get
                ' Line text is returned as stored. A Nothing value stays Nothing, because no
                ' empty-string fallback is applied.
                Return Me.m_szTextField
            End Get
            Set
                Me.m_szTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eJustify() As ePrintJustify
            Get
                Return Me.m_eJustifyField
            End Get
            Set
                Me.m_eJustifyField = value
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
        Public Property m_bRed() As Boolean
            Get
                Return Me.m_bRedField
            End Get
            Set
                Me.m_bRedField = value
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
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cPrintJob
        
        ''' <summary>
        ''' A print job as returned by cPollPrintJobsResult. A Long identifier plus header, footer
        ''' and logo switches surround the ordered line array.
        ''' </summary>
        Private m_lIDField As Long
        
        Private m_bPrintLogoField As Boolean
        
        Private m_bPrintHeadersField As Boolean
        
        Private m_bPrintFootersField As Boolean
        
        ''' <summary>
        ''' Print type enum. It follows the same serialize-by-name rule as the other enum members.
        ''' </summary>
        Private m_ePrintTypeField As ePrintType
        
        ''' <summary>
        ''' Printer value stored as a Long. This class defines no decoding for it.
        ''' </summary>
        Private m_lPrintersField As Long
        
        Private m_arrLinesField() As cPrintJobLine
        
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
        Public Property m_bPrintLogo() As Boolean
            Get
                Return Me.m_bPrintLogoField
            End Get
            Set
                Me.m_bPrintLogoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPrintHeaders() As Boolean
            Get
                Return Me.m_bPrintHeadersField
            End Get
            Set
                Me.m_bPrintHeadersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPrintFooters() As Boolean
            Get
                Return Me.m_bPrintFootersField
            End Get
            Set
                Me.m_bPrintFootersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_ePrintType() As ePrintType
            Get
                Return Me.m_ePrintTypeField
            End Get
            Set
                Me.m_ePrintTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPrinters() As Long
            Get
                Return Me.m_lPrintersField
            End Get
            Set
                Me.m_lPrintersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrLines() As cPrintJobLine()
            Get
                Return Me.m_arrLinesField
            End Get
            Set
                Me.m_arrLinesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cPollPrintJobsResult
        
        ''' <summary>
        ''' Result of polling for print jobs. It carries the usual error pair plus the jobs found.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Jobs returned by the poll. Handle both Nothing and a zero-length array as no jobs before
        ''' iterating.
        ''' </summary>
        Private m_arrJobsField() As cPrintJob
        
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
        Public Property m_arrJobs() As cPrintJob()
            Get
                Return Me.m_arrJobsField
            End Get
            Set
                Me.m_arrJobsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cPluFile
        
        ''' <summary>
        ''' One product record. Numeric codes are carried as Long values with no cross-checks, and
        ''' this class gives no meaning to the flag fields.
        ''' </summary>
        Private m_lPluNoField As Long
        
        Private m_szDescriptionField As String
        
        Private m_lSalesGroupField As Long
        
        ''' <summary>
        ''' List of Long values serialized as a wrapper element holding one long child per item, in
        ''' array order. Duplicates are kept as given.
        ''' </summary>
        Private m_arrCondListField() As Long
        
        ''' <summary>
        ''' Printer-related Long stored unchanged. Its pairing with m_lPrinterControlField is not
        ''' enforced here.
        ''' </summary>
        Private m_lPrinterFlagField As Long
        
        Private m_lPrinterControlField As Long
        
        ''' <summary>
        ''' General Long flag value with no decoding in this class.
        ''' </summary>
        Private m_lFlag1Field As Long
        
        Private m_lKitchenVideoFlagField As Long
        
        ''' <summary>
        ''' Age value stored as a Long. Zero or negative values are accepted unchanged.
        ''' </summary>
        Private m_lMinAgeCheckField As Long
        
        ''' <summary>
        ''' Per-sale quantity limit as a Long, with no check against any other field.
        ''' </summary>
        Private m_lMaxQtyPerSaleField As Long
        
        Private m_lRoomChargeIDField As Long
        
        ''' <summary>
        ''' Disabled switch. A record read without this element counts as enabled, because False is
        ''' the default.
        ''' </summary>
        Private m_bDisabledField As Boolean
        
        Private m_lKeyboardGroupField As Long
        
        ''' <summary>
        ''' Free text notes, which may be Nothing.
        ''' </summary>
        Private m_szNotesField As String
        
        Private m_bAllowSalesBelowZeroField As Boolean
        
        ''' <summary>
        ''' Count-down switch. Nothing here requires m_lPluCountDownLevelField to be set when it is
        ''' True, or ignores the level when it is False.
        ''' </summary>
        Private m_bCountDownEnabledField As Boolean
        
        Private m_lPluCountDownLevelField As Long
        
        ''' <summary>
        ''' Price held as a binary Double, so many decimal amounts are not exact: 0.1 + 0.2
        ''' evaluates to 0.30000000000000004. Round before display or comparison.
        ''' </summary>
        Private m_dPriceField As Double
        
        '''<remarks/>
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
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
        Public Property m_lSalesGroup() As Long
            Get
                Return Me.m_lSalesGroupField
            End Get
            Set
                Me.m_lSalesGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrCondList() As Long()
            Get
                ' Returns the stored Long array itself, so editing its items changes this record.
                Return Me.m_arrCondListField
            End Get
            Set
                Me.m_arrCondListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPrinterFlag() As Long
            Get
                Return Me.m_lPrinterFlagField
            End Get
            Set
                Me.m_lPrinterFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPrinterControl() As Long
            Get
                Return Me.m_lPrinterControlField
            End Get
            Set
                Me.m_lPrinterControlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lFlag1() As Long
            Get
                Return Me.m_lFlag1Field
            End Get
            Set
                Me.m_lFlag1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lKitchenVideoFlag() As Long
            Get
                Return Me.m_lKitchenVideoFlagField
            End Get
            Set
                Me.m_lKitchenVideoFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMinAgeCheck() As Long
            Get
                Return Me.m_lMinAgeCheckField
            End Get
            Set
                Me.m_lMinAgeCheckField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMaxQtyPerSale() As Long
            Get
                Return Me.m_lMaxQtyPerSaleField
            End Get
            Set
                Me.m_lMaxQtyPerSaleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lRoomChargeID() As Long
            Get
                Return Me.m_lRoomChargeIDField
            End Get
            Set
                Me.m_lRoomChargeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDisabled() As Boolean
            Get
                Return Me.m_bDisabledField
            End Get
            Set
                Me.m_bDisabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lKeyboardGroup() As Long
            Get
                Return Me.m_lKeyboardGroupField
            End Get
            Set
                Me.m_lKeyboardGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNotes() As String
            Get
                Return Me.m_szNotesField
            End Get
            Set
                Me.m_szNotesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllowSalesBelowZero() As Boolean
            Get
                Return Me.m_bAllowSalesBelowZeroField
            End Get
            Set
                Me.m_bAllowSalesBelowZeroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bCountDownEnabled() As Boolean
            Get
                Return Me.m_bCountDownEnabledField
            End Get
            Set
                Me.m_bCountDownEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPluCountDownLevel() As Long
            Get
                Return Me.m_lPluCountDownLevelField
            End Get
            Set
                Me.m_lPluCountDownLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPrice() As Double
            Get
                Return Me.m_dPriceField
            End Get
            Set
                Me.m_dPriceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cDataLine
        
        ''' <summary>
        ''' Raw bytes for one data line. The attribute below makes the serializer write them as
        ''' base64 text, so 10 bytes become 16 characters (four per three-byte group, with padding).
        ''' </summary>
        Private m_arrBytesField() As Byte
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cFieldInfo
        
        ''' <summary>
        ''' Field name and type description, both plain strings. Nothing here checks the type string
        ''' against any known set.
        ''' </summary>
        Private m_szFieldField As String
        
        Private m_szTypeField As String
        
        '''<remarks/>
        Public Property m_szField() As String
            Get
                Return Me.m_szFieldField
            End Get
            Set
                Me.m_szFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szType() As String
            Get
                Return Me.m_szTypeField
            End Get
            Set
                Me.m_szTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cGetProgramResult
        
        ''' <summary>
        ''' Result of a program request. It holds the error pair, a Long last ID, and parallel
        ''' arrays of field descriptions and raw data lines.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Last ID returned as a Long. This class does not derive it from the data lines.
        ''' </summary>
        Private m_lLastIDField As Long
        
        ''' <summary>
        ''' Field descriptions. Nothing ties their count to the number of data lines or to the bytes
        ''' inside each line.
        ''' </summary>
        Private m_arrFieldsField() As cFieldInfo
        
        ''' <summary>
        ''' Data lines in the order received. As with the other arrays, a missing element reads as
        ''' Nothing and an empty one as a zero-length array.
        ''' </summary>
        Private m_arrDataLinesField() As cDataLine
        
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
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrFields() As cFieldInfo()
            Get
                Return Me.m_arrFieldsField
            End Get
            Set
                Me.m_arrFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrDataLines() As cDataLine()
            Get
                Return Me.m_arrDataLinesField
            End Get
            Set
                Me.m_arrDataLinesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class Import_Result
        
        ''' <summary>
        ''' Import outcome counts. Unlike the other classes, this one carries no m_ prefix, so its
        ''' XML element names are exactly lErrors, szLastError and lUpdated.
        ''' </summary>
        Private lErrorsField As Long
        
        ''' <summary>
        ''' Only the most recent error text is kept. If lErrorsField is 3, this still holds one
        ''' message, not three.
        ''' </summary>
        Private szLastErrorField As String
        
        ''' <summary>
        ''' Updated record count as a Long, independent of lErrorsField. Both can be non-zero in one
        ''' result.
        ''' </summary>
        Private lUpdatedField As Long
        
        '''<remarks/>
        Public Property lErrors() As Long
            Get
                Return Me.lErrorsField
            End Get
            Set
                Me.lErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property szLastError() As String
            Get
                Return Me.szLastErrorField
            End Get
            Set
                Me.szLastErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lUpdated() As Long
            Get
                Return Me.lUpdatedField
            End Get
            Set
                Me.lUpdatedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cFileList
        
        ''' <summary>
        ''' One update file entry. The folder and file name are separate strings, and nothing here
        ''' joins them into a path.
        ''' </summary>
        Private m_szUpdateFolderField As String
        
        Private m_szFileNameField As String
        
        ''' <summary>
        ''' File size as a Long. This class never checks it against any byte content.
        ''' </summary>
        Private m_lFileSizeField As Long
        
        ''' <summary>
        ''' Update identifier carried as a Long. Duplicates across entries are not prevented.
        ''' </summary>
        Private m_lUpdateIDField As Long
        
        '''<remarks/>
        Public Property m_szUpdateFolder() As String
            Get
                Return Me.m_szUpdateFolderField
            End Get
            Set
                Me.m_szUpdateFolderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lFileSize() As Long
            Get
                Return Me.m_lFileSizeField
            End Get
            Set
                Me.m_lFileSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lUpdateID() As Long
            Get
                Return Me.m_lUpdateIDField
            End Get
            Set
                Me.m_lUpdateIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cCheckForUpdatesResult
        
        ''' <summary>
        ''' Files found by an update check. Nothing keeps the array length equal to
        ''' m_lUpdatesFoundField, so use the array itself when iterating.
        ''' </summary>
        Private m_arrFilesField() As cFileList
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Count reported by the service as a Long. For example, it may read 2 while
        ''' m_arrFilesField is Nothing, since the class links neither value to the other.
        ''' </summary>
        Private m_lUpdatesFoundField As Long
        
        '''<remarks/>
        Public Property m_arrFiles() As cFileList()
            Get
                Return Me.m_arrFilesField
            End Get
            Set
                Me.m_arrFilesField = value
            End Set
        End Property
        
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
        Public Property m_lUpdatesFound() As Long
            Get
                Return Me.m_lUpdatesFoundField
            End Get
            Set
                Me.m_lUpdatesFoundField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cRemoveUpdateFileResult
        
        ''' <summary>
        ''' Outcome of removing an update file, consisting only of the error pair. A reply missing
        ''' both elements reads as no error with a Nothing message.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.posvendor.example/FileImportService")>  _
    Public Class cLicenceFileResult
        
        ''' <summary>
        ''' Licence file bytes, sent as base64 text. For example, 6 bytes become the 8 characters of
        ''' two full groups with no padding.
        ''' </summary>
        Private m_arrDataField() As Byte
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Length reported as a Long, separate from m_arrDataField. Compare it with the array's
        ''' Length before trusting either value, since this class does not tie them together.
        ''' </summary>
        Private m_lFileLengthField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrData() As Byte()
            Get
                ' Returns the stored byte array itself rather than a copy, so changing its
                ' contents alters this result.
                Return Me.m_arrDataField
            End Get
            Set
                Me.m_arrDataField = value
            End Set
        End Property
        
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
        Public Property m_lFileLength() As Long
            Get
                Return Me.m_lFileLengthField
            End Get
            Set
                Me.m_lFileLengthField = value
            End Set
        End Property
    End Class
    
End Namespace
