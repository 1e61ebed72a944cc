' Declares the public completion events of this SoapHttpClientProtocol-derived client, one per
' operation name, covering heartbeats, request polling, image and biometric template files, and
' update files. Each event has its own handler delegate type, and Option Strict Off allows late
' binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A handler must match the signature of the event's own EventHandler delegate and is
        ''' attached with AddHandler or a WithEvents field with Handles; RaiseEvent on an event with
        ''' no handlers does nothing.
        ''' </summary>
        Public Event RemoveBeatRequestV2Completed As RemoveBeatRequestV2CompletedEventHandler
        
        Public Event ListRequestsCompleted As ListRequestsCompletedEventHandler
        
        Public Event CurrentRequestsCompleted As CurrentRequestsCompletedEventHandler
        
        Public Event CheckDefragCompleted As CheckDefragCompletedEventHandler
        
        ''' <summary>
        ''' HeartBeat, HeartBeatv2, HeartBeatv3 and HeartBeatv4 are independent events, so a handler
        ''' attached to one is not called when another is raised.
        ''' </summary>
        Public Event HeartBeatv3Completed As HeartBeatv3CompletedEventHandler
        
        Public Event PollReceiptVouchersCompleted As PollReceiptVouchersCompletedEventHandler
        
        Public Event RemoteAssistanceLoadedCompleted As RemoteAssistanceLoadedCompletedEventHandler
        
        Public Event CheckSuspendedStatusCompleted As CheckSuspendedStatusCompletedEventHandler
        
        Public Event HeartBeatv4Completed As HeartBeatv4CompletedEventHandler
        
        Public Event HeartBeatv2Completed As HeartBeatv2CompletedEventHandler
        
        Public Event HeartBeatCompleted As HeartBeatCompletedEventHandler
        
        Public Event CheckForImageUpdatesCompleted As CheckForImageUpdatesCompletedEventHandler
        
        Public Event GetPosLinkImageFileCompleted As GetPosLinkImageFileCompletedEventHandler
        
        Public Event SetPosLinkImageFileUpdatedCompleted As SetPosLinkImageFileUpdatedCompletedEventHandler
        
        ''' <summary>
        ''' GetImageFile and GetImageFileV2 are separate events, so code that listens for both needs
        ''' two subscriptions.
        ''' </summary>
        Public Event GetImageFileCompleted As GetImageFileCompletedEventHandler
        
        Public Event GetImageFileV2Completed As GetImageFileV2CompletedEventHandler
        
        Public Event RequestBioTemplatesCompleted As RequestBioTemplatesCompletedEventHandler
        
        Public Event GetBioTemplateFilesV2Completed As GetBioTemplateFilesV2CompletedEventHandler
        
        Public Event GetBioTemplateFileCompleted As GetBioTemplateFileCompletedEventHandler
        
        ''' <summary>
        ''' The update-file events also come as a base and a V2 variant, each with its own delegate
        ''' type.
        ''' </summary>
        Public Event GetUpdateFileCompleted As GetUpdateFileCompletedEventHandler
        
        Public Event GetUpdateFileV2Completed As GetUpdateFileV2CompletedEventHandler
        
        Public Event LocationUpdateToVersionCompleted As LocationUpdateToVersionCompletedEventHandler
        
    End Class
    
End Namespace
