' Declares the public events of a class that inherits the framework's SOAP-over-HTTP client base,
' one event per remote operation name. Callers attach handlers with AddHandler or WithEvents.
' Every partial part of the class can raise these same events. Option Strict Off here relaxes
' implicit narrowing and late binding for this file only.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handler does nothing, so a
        ''' handler must be attached before the notification it needs is raised.
        ''' </summary>
        Public Event ShrinkDatabaseCompleted As ShrinkDatabaseCompletedEventHandler
        
        Public Event CheckColsCompleted As CheckColsCompletedEventHandler
        
        Public Event BackupDatabaseCompleted As BackupDatabaseCompletedEventHandler
        
        Public Event LogErrorCompleted As LogErrorCompletedEventHandler
        
        Public Event UpdatePosCmdStatusCompleted As UpdatePosCmdStatusCompletedEventHandler
        
        Public Event DeleteFileCompleted As DeleteFileCompletedEventHandler
        
        Public Event GetFileCompleted As GetFileCompletedEventHandler
        
        Public Event GetFileListFromServerCompleted As GetFileListFromServerCompletedEventHandler
        
        Public Event GetFileFromServerCompleted As GetFileFromServerCompletedEventHandler
        
        Public Event GetApplicationFileCompleted As GetApplicationFileCompletedEventHandler
        
        Public Event GetSupportFileCompleted As GetSupportFileCompletedEventHandler
        
        Public Event GetFileFromStockNetDataCompleted As GetFileFromStockNetDataCompletedEventHandler
        
        ''' <summary>
        ''' Logoff and logon completions are separate events, so one handler does not receive both
        ''' unless it is attached to each.
        ''' </summary>
        Public Event LogOffSessionCompleted As LogOffSessionCompletedEventHandler
        
        Public Event LogonSessionCompleted As LogonSessionCompletedEventHandler
        
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        Public Event EmailFileCompleted As EmailFileCompletedEventHandler
        
        Public Event GetCategoryCompleted As GetCategoryCompletedEventHandler
        
        Public Event GetStockItemsCompleted As GetStockItemsCompletedEventHandler
        
        Public Event UpDateCompleteCompleted As UpDateCompleteCompletedEventHandler
        
        ''' <summary>
        ''' This is distinct from UpDateCompleteCompleted above, and subscribing to one never
        ''' delivers the other's notifications.
        ''' </summary>
        Public Event UpDateCompleteV2Completed As UpDateCompleteV2CompletedEventHandler
        
        Public Event EncryptStringCompleted As EncryptStringCompletedEventHandler
        
        Public Event TestEmailCompleted As TestEmailCompletedEventHandler
        
        ''' <summary>
        ''' Each event's own handler delegate type fixes the signature its subscribers must match.
        ''' </summary>
        Public Event RemoveBeatRequestCompleted As RemoveBeatRequestCompletedEventHandler
        
    End Class
    
End Namespace
