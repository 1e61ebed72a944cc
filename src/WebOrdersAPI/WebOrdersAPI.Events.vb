' Declares the completion events of a SOAP web-service client proxy, which inherits its HTTP and
' SOAP handling from SoapHttpClientProtocol; each event takes its handler signature from the
' delegate type it is declared As. Option Strict Off allows late binding and implicit narrowing
' conversions here, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Because the class is Partial, any part of WebOrdersAPI may RaiseEvent these, while
        ''' outside code can only attach or detach handlers.
        ''' </summary>
        Public Event UpdateAtStoreStatusCompleted As UpdateAtStoreStatusCompletedEventHandler
        
        Public Event UpdateReceiptPrintedStatusCompleted As UpdateReceiptPrintedStatusCompletedEventHandler
        
        Public Event UpdatePluStockLevelCompleted As UpdatePluStockLevelCompletedEventHandler
        
        Public Event UpdatePluKeyboardAllocationCompleted As UpdatePluKeyboardAllocationCompletedEventHandler
        
        ''' <summary>
        ''' Each event keeps its own handler list, so handlers on the single-PLU stock event never
        ''' run for this multi-PLU one.
        ''' </summary>
        Public Event UpdateMultiPluStockLevelCompleted As UpdateMultiPluStockLevelCompletedEventHandler
        
        Public Event GetLocationsCompleted As GetLocationsCompletedEventHandler
        
        Public Event GetAdjustmentsCompleted As GetAdjustmentsCompletedEventHandler
        
        Public Event GetMediasCompleted As GetMediasCompletedEventHandler
        
        Public Event GetPriceLevelsCompleted As GetPriceLevelsCompletedEventHandler
        
        Public Event GetCompanyDetailsCompleted As GetCompanyDetailsCompletedEventHandler
        
        Public Event GetOrderDatesCompleted As GetOrderDatesCompletedEventHandler
        
        Public Event GetMenuByPriceLevelCompleted As GetMenuByPriceLevelCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached to GetMenuByPriceLevelCompleted does not receive this V2 event.
        ''' </summary>
        Public Event GetMenuByPriceLevelV2Completed As GetMenuByPriceLevelV2CompletedEventHandler
        
        Public Event GetMenuV2Completed As GetMenuV2CompletedEventHandler
        
        Public Event GetMenuCompleted As GetMenuCompletedEventHandler
        
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event GetGiftCardDetailsCompleted As GetGiftCardDetailsCompletedEventHandler
        
        Public Event GetCompanyAccountDetailsCompleted As GetCompanyAccountDetailsCompletedEventHandler
        
        Public Event GetCustomerCompleted As GetCustomerCompletedEventHandler
        
        Public Event UpdateCustomerFieldsCompleted As UpdateCustomerFieldsCompletedEventHandler
        
        Public Event UpdateCustomerCompleted As UpdateCustomerCompletedEventHandler
        
        ''' <summary>
        ''' RaiseEvent with no attached handlers does nothing, so subscribing is optional.
        ''' </summary>
        Public Event CleanDeliveryLocationDuplicatesCompleted As CleanDeliveryLocationDuplicatesCompletedEventHandler
        
    End Class
    
End Namespace
