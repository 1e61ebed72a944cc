' Declares one public completion event per remote operation on this SOAP HTTP client proxy, so
' callers can subscribe by name to the outcome of each call. The class is partial, so these
' declarations merge with the rest of the proxy at compile time, and the handler delegate types it
' uses are declared elsewhere in the namespace. Option Strict Off allows late binding and implicit
' narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event has its own named delegate type, so a handler must match the signature of the
        ''' event it is attached to.
        ''' </summary>
        Public Event AddNewCompanyCompleted As AddNewCompanyCompletedEventHandler
        
        Public Event PullWeatherCompleted As PullWeatherCompletedEventHandler
        
        Public Event SetCompanyAutoDiscoveryCompleted As SetCompanyAutoDiscoveryCompletedEventHandler
        
        Public Event StartSQLServicesCompleted As StartSQLServicesCompletedEventHandler
        
        Public Event DeleteEmptyUpdateFoldersCompleted As DeleteEmptyUpdateFoldersCompletedEventHandler
        
        Public Event SetPrinterDocStatusCompleted As SetPrinterDocStatusCompletedEventHandler
        
        Public Event GetPrinterDocsCompleted As GetPrinterDocsCompletedEventHandler
        
        Public Event AddPrinterDocCompleted As AddPrinterDocCompletedEventHandler
        
        Public Event ValidateCompanyCredentialsCompleted As ValidateCompanyCredentialsCompletedEventHandler
        
        Public Event GetEftDeviceUpdatesCompleted As GetEftDeviceUpdatesCompletedEventHandler
        
        Public Event GetLocationsCompleted As GetLocationsCompletedEventHandler
        
        Public Event SetWorkspaceCompanyCompleted As SetWorkspaceCompanyCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents field, because nothing in this file
        ''' wires them.
        ''' </summary>
        Public Event ListUsersCompleted As ListUsersCompletedEventHandler
        
        Public Event AddUserCompleted As AddUserCompletedEventHandler
        
        Public Event GetStockNetUserListCompleted As GetStockNetUserListCompletedEventHandler
        
        Public Event RecieveClerkMessageFileCompleted As RecieveClerkMessageFileCompletedEventHandler
        
        Public Event GetPlusBarCodesCompleted As GetPlusBarCodesCompletedEventHandler
        
        Public Event GetPlusCompleted As GetPlusCompletedEventHandler
        
        Public Event GetSalesGroupsCompleted As GetSalesGroupsCompletedEventHandler
        
        Public Event UpdateCallSys_CustomerCompleted As UpdateCallSys_CustomerCompletedEventHandler
        
        Public Event UpdateCallSys_HeadOfficeCompleted As UpdateCallSys_HeadOfficeCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no subscribers does nothing.
        ''' </summary>
        Public Event UpdateCallSys_DealerCodesCompleted As UpdateCallSys_DealerCodesCompletedEventHandler
        
    End Class
    
End Namespace
