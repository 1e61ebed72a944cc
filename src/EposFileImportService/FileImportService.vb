' Acts as a SOAP-over-HTTP client for a remote file import service. It inherits request building,
' XML serialization and transport from SoapHttpClientProtocol, and adds one callback field per
' remote operation plus completion events. Construction reads the endpoint address from
' application settings and decides whether to send the current Windows credentials. The shadowed
' Url and UseDefaultCredentials properties share the private flag
' useDefaultCredentialsSetExplicitly. It records whether the credential choice came from a caller
' or from the constructor's local-endpoint rule, so a later address change can undo only an
' automatic choice. Option Strict Off permits late binding and implicit narrowing conversions
' throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FileImportServiceSoap", [Namespace]:="http://www.vendor.example/FileImportService")>  _
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One SendOrPostCallback field is declared for each remote operation and named after it.
        ''' SendOrPostCallback is the delegate shape that SynchronizationContext.Post accepts. The
        ''' constructor assigns none of these fields, so each is Nothing right after construction.
        ''' </summary>
        Private GetTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetKVReleasesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPaymentCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCredentialsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckPosLinkLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceFilev2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveUpdateFileV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveUpdateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckForUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportPosLinkImageFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportPosLinkFilev2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPluInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePlusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandleErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MemFlushOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PollPrintJobsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendKeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RequestSupportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearCacheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSystemPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddNewCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PullWeatherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCompanyAutoDiscoveryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StartSQLServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteEmptyUpdateFoldersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPrinterDocStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrinterDocsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPrinterDocOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateCompanyCredentialsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEftDeviceUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetWorkspaceCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStockNetUserListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RecieveClerkMessageFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPlusBarCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPlusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSalesGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallSys_CustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallSys_HeadOfficeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallSys_DealerCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ShrinkDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckColsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BackupDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePosCmdStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileListFromServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileFromServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicationFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSupportFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileFromStockNetDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogOffSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogonSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStockItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpDateCompleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Versioned operations such as V2 get their own fields beside the originals, so each
        ''' operation name keeps a separate callback slot rather than sharing one.
        ''' </summary>
        Private UpDateCompleteV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private EncryptStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TestEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveBeatRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveBeatRequestV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListRequestsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CurrentRequestsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckDefragOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HeartBeatv3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private PollReceiptVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoteAssistanceLoadedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckSuspendedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each numbered heartbeat variant has a distinct field, so a callback stored for one
        ''' variant cannot be picked up by another.
        ''' </summary>
        Private HeartBeatv4OperationCompleted As System.Threading.SendOrPostCallback
        
        Private HeartBeatv2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private HeartBeatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckForImageUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPosLinkImageFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPosLinkImageFileUpdatedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetImageFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetImageFileV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private RequestBioTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBioTemplateFilesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBioTemplateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateFileV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private LocationUpdateToVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LocationUpdateToVersionV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnflagRepatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PosLinkVersionValidv2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private PosLinkVersionValidv3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private PosLinkVersionValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProxyRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateStockNetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means the current UseDefaultCredentials value came from the constructor's
        ''' local-endpoint rule. True means a caller assigned it through the shadowed property, or
        ''' the constructor found a non-local endpoint. Only the Url setter reads it, to decide
        ''' whether it may revoke default credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here: the address is set first, then the credential decision is made from
        ''' that address, then the flag is fixed so the Url setter knows how the decision was
        ''' reached.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning Me.Url runs the shadowed setter below, so its credential rule already
            ' executes here, before this constructor has touched the flag.
            Me.Url = My.MySettings.Default.PosLink_EposFileImportService_FileImportService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the flag to True as a side
                ' effect. The next line must come after it to put the flag back to False, marking
                ' the choice as automatic. Swapping the two lines would leave the flag True, and
                ' the Url setter would then never revoke these credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the credential setting stays at the base default and
                ' is treated as explicit. Later Url changes therefore never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides, so the credential rule runs only when the object is
        ''' used through a FileImportService reference. Setting the address through a
        ''' SoapHttpClientProtocol reference skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address is local, the credentials were
                ' chosen automatically, and the new address is not local. Example: built with a
                ' local address, the object has UseDefaultCredentials True and the flag False.
                ' Assigning a remote address turns credentials off. If the caller had set
                ' UseDefaultCredentials True after construction, the flag would be True and they
                ' would stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the choice explicit and block any later
                    ' automatic reset.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check reads the old
                ' address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property for the same reason as Url: assignments through a base-typed
        ''' reference do not update the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment marks the choice as explicit, even one that restates the current
                ' value. After that, the Url setter leaves the credential setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each completion event has its own delegate type, so a handler must match the argument
        ''' type for that operation's result. Subscribers attach with AddHandler or a WithEvents
        ''' variable.
        ''' </summary>
        Public Event GetTemplatesCompleted As GetTemplatesCompletedEventHandler
        
        Public Event GetKVReleasesCompleted As GetKVReleasesCompletedEventHandler
        
        ''' <summary>
        ''' Follows the same pattern as the events above, with a delegate type specific to this
        ''' operation.
        ''' </summary>
        Public Event GetPaymentCodeCompleted As GetPaymentCodeCompletedEventHandler
        
    End Class
    
End Namespace
