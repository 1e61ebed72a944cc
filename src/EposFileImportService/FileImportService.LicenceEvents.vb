' Declares public completion events on a partial SOAP client proxy class, one per remote
' operation, so callers can subscribe to each operation's result by its own event and handler
' type. The operations cover licences and credentials, update files, PosLink imports, programs and
' PLUs, print jobs, support, cache and server details.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event's type is a handler delegate named for its operation, so handlers are
        ''' attached per operation rather than through one shared event.
        ''' </summary>
        Public Event GetLicenceNumberCompleted As GetLicenceNumberCompletedEventHandler
        
        Public Event GetCredentialsCompleted As GetCredentialsCompletedEventHandler
        
        Public Event CheckPosLinkLicenceCompleted As CheckPosLinkLicenceCompletedEventHandler
        
        ''' <summary>
        ''' The v2 and older licence-file operations have separate events, so a handler attached to
        ''' one is not called when the other completes.
        ''' </summary>
        Public Event GetLicenceFilev2Completed As GetLicenceFilev2CompletedEventHandler
        
        Public Event GetLicenceFileCompleted As GetLicenceFileCompletedEventHandler
        
        ''' <summary>
        ''' The same split applies to update-file removal.
        ''' </summary>
        Public Event RemoveUpdateFileV2Completed As RemoveUpdateFileV2CompletedEventHandler
        
        Public Event RemoveUpdateFileCompleted As RemoveUpdateFileCompletedEventHandler
        
        Public Event CheckForUpdatesCompleted As CheckForUpdatesCompletedEventHandler
        
        ''' <summary>
        ''' PosLink image imports and v2 PosLink file imports likewise report through different
        ''' events.
        ''' </summary>
        Public Event ImportPosLinkImageFileCompleted As ImportPosLinkImageFileCompletedEventHandler
        
        Public Event ImportPosLinkFilev2Completed As ImportPosLinkFilev2CompletedEventHandler
        
        Public Event GetProgramCompleted As GetProgramCompletedEventHandler
        
        Public Event GetPluInfoCompleted As GetPluInfoCompletedEventHandler
        
        Public Event UpdatePlusCompleted As UpdatePlusCompletedEventHandler
        
        Public Event HandleErrorCompleted As HandleErrorCompletedEventHandler
        
        Public Event MemFlushCompleted As MemFlushCompletedEventHandler
        
        ''' <summary>
        ''' Print-job polling and keep-alive each have their own event, separate from the import and
        ''' licence events above.
        ''' </summary>
        Public Event PollPrintJobsCompleted As PollPrintJobsCompletedEventHandler
        
        Public Event SendKeepAliveCompleted As SendKeepAliveCompletedEventHandler
        
        Public Event RequestSupportCompleted As RequestSupportCompletedEventHandler
        
        Public Event ClearCacheCompleted As ClearCacheCompletedEventHandler
        
        Public Event GetServerInfoCompleted As GetServerInfoCompletedEventHandler
        
        Public Event SetSystemPasswordCompleted As SetSystemPasswordCompletedEventHandler
        
        Public Event GetCompanyDetailsCompleted As GetCompanyDetailsCompletedEventHandler
        
        Public Event AddDomainCompleted As AddDomainCompletedEventHandler
        
    End Class
        
End Namespace
