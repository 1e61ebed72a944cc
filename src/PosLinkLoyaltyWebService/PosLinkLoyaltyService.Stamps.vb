' Calls the remote loyalty service's stamp operations (using stamps, adding stamps to one card or
' to a range of card numbers) and uploads a file buffer, over SOAP through the inherited
' SoapHttpClientProtocol. Each operation has a blocking form that returns the typed result and
' asynchronous forms that return at once. The asynchronous forms share one cached callback
' delegate per operation, created on first use. When the call finishes, that callback raises the
' operation's Completed event. The event is raised only if a handler is attached, so callers must
' subscribe before starting the call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event PosLinkGainPointsV2Completed As PosLinkGainPointsV2CompletedEventHandler
        
        '''<remarks/>
        Public Event ReverseRenewLoyaltyCardCompleted As ReverseRenewLoyaltyCardCompletedEventHandler
        
        '''<remarks/>
        Public Event RenewLoyaltyCardCompleted As RenewLoyaltyCardCompletedEventHandler
        
        '''<remarks/>
        Public Event AddNewCardCompleted As AddNewCardCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMandatoryFieldsCompleted As GetMandatoryFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event PosLinkAddTransactionDetailsCompleted As PosLinkAddTransactionDetailsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/UseStamp", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UseStamp(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, _
                    ByVal iYear As Integer, ByVal lDatabaseID As Long, ByVal lStampsUsed As Long) As cUseStampResult
            ' Invoke uses the name to find this method's SOAP attribute and serializes the array
            ' by position against the declared parameters. The element order must therefore match
            ' the signature exactly, or values land in the wrong XML elements.
            Dim results() As Object = Me.Invoke("UseStamp", New Object() {szKey, iDay, iMonth, iYear, lDatabaseID, lStampsUsed})
            ' With Wrapped style the response holds a single return value at index zero. A SOAP
            ' fault surfaces as an exception from Invoke before this cast.
            Return CType(results(0),cUseStampResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UseStampAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, _
                    ByVal iYear As Integer, ByVal lDatabaseID As Long, ByVal lStampsUsed As Long)
            ' Passes Nothing as the user state, so handlers cannot tell overlapping UseStamp calls
            ' apart by UserState.
            Me.UseStampAsync(szKey, iDay, iMonth, iYear, lDatabaseID, lStampsUsed, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UseStampAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, _
                    ByVal iYear As Integer, ByVal lDatabaseID As Long, ByVal lStampsUsed As Long, ByVal userState As Object)
            ' The delegate is built once and reused for every later call, which avoids allocating
            ' a new callback per request.
            If (Me.UseStampOperationCompleted Is Nothing) Then
                Me.UseStampOperationCompleted = AddressOf Me.OnUseStampOperationCompleted
            End If
            ' Returns immediately; the result, any error and the cancelled flag reach
            ' OnUseStampOperationCompleted through the InvokeCompletedEventArgs.
            Me.InvokeAsync("UseStamp", New Object() {szKey, iDay, iMonth, iYear, lDatabaseID, lStampsUsed}, Me.UseStampOperationCompleted, userState)
        End Sub
        
        Private Sub OnUseStampOperationCompleted(ByVal arg As Object)
            ' UseStampCompletedEvent is the backing field the language generates for the event.
            ' When it is Nothing no handler is attached, and the result is dropped without raising
            ' anything.
            If (Not (Me.UseStampCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged. A handler should check them
                ' before reading the result, because the result is not valid after a failure.
                RaiseEvent UseStampCompleted(Me, New UseStampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/AddStampsToCardRange", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStampsToCardRange(ByVal szCompanyCode As String, ByVal szLocation As String, _
                    ByVal lCardFrom As Long, ByVal lCardTo As Long, ByVal lStampNo As Long, _
                    ByVal lStampsToAdd As Long) As cAddPointsToCardRangeResult
            ' Sends the two card-number bounds and the stamp values in declared order. No check is
            ' made here that lCardFrom is not greater than lCardTo; the values go to the service
            ' as given.
            Dim results() As Object = Me.Invoke("AddStampsToCardRange", New Object() {szCompanyCode, szLocation, lCardFrom, lCardTo, lStampNo, lStampsToAdd})
            ' The result type declared for this operation is cAddPointsToCardRangeResult, and the
            ' cast must match the declared return type or it fails at run time.
            Return CType(results(0),cAddPointsToCardRangeResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddStampsToCardRangeAsync(ByVal szCompanyCode As String, ByVal szLocation As String, _
                    ByVal lCardFrom As Long, ByVal lCardTo As Long, ByVal lStampNo As Long, _
                    ByVal lStampsToAdd As Long)
            ' Forwards with Nothing as the user state, as UseStampAsync does.
            Me.AddStampsToCardRangeAsync(szCompanyCode, szLocation, lCardFrom, lCardTo, lStampNo, lStampsToAdd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddStampsToCardRangeAsync(ByVal szCompanyCode As String, ByVal szLocation As String, _
                    ByVal lCardFrom As Long, ByVal lCardTo As Long, ByVal lStampNo As Long, _
                    ByVal lStampsToAdd As Long, ByVal userState As Object)
            ' Uses the same lazy, cached-delegate pattern as UseStampAsync, with a separate field
            ' for this operation.
            If (Me.AddStampsToCardRangeOperationCompleted Is Nothing) Then
                Me.AddStampsToCardRangeOperationCompleted = AddressOf Me.OnAddStampsToCardRangeOperationCompleted
            End If
            ' The parameter array mirrors the one built by the synchronous AddStampsToCardRange,
            ' and the two must be kept in step if the signature changes.
            Me.InvokeAsync("AddStampsToCardRange", New Object() {szCompanyCode, szLocation, lCardFrom, lCardTo, lStampNo, lStampsToAdd}, Me.AddStampsToCardRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddStampsToCardRangeOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler has subscribed to
            ' AddStampsToCardRangeCompleted.
            If (Not (Me.AddStampsToCardRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddStampsToCardRangeCompleted(Me, New AddStampsToCardRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/AddStamps", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStamps(ByVal szKey As String, ByVal szType As String, ByVal iDay As Integer, _
                    ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szCardNo As String, _
                    ByVal lCustomerNo As Long, ByVal lStampOffset As Long, ByVal lStampCount As Long, _
                    ByVal lTransNo As Long) As cAddStampsResult
            ' Sends ten values in signature order: the key, the type, the date split into day,
            ' month and year, the card, the customer, the offset, the count and the transaction
            ' number. A reorder here silently swaps the serialized fields.
            Dim results() As Object = Me.Invoke("AddStamps", New Object() {szKey, szType, iDay, iMonth, iYear, szCardNo, lCustomerNo, lStampOffset, lStampCount, lTransNo})
            ' The first element of the response is the cAddStampsResult.
            Return CType(results(0),cAddStampsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddStampsAsync(ByVal szKey As String, ByVal szType As String, ByVal iDay As Integer, _
                    ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szCardNo As String, _
                    ByVal lCustomerNo As Long, ByVal lStampOffset As Long, ByVal lStampCount As Long, _
                    ByVal lTransNo As Long)
            ' Forwards with Nothing as the user state.
            Me.AddStampsAsync(szKey, szType, iDay, iMonth, iYear, szCardNo, lCustomerNo, lStampOffset, lStampCount, lTransNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddStampsAsync(ByVal szKey As String, ByVal szType As String, ByVal iDay As Integer, _
                    ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szCardNo As String, _
                    ByVal lCustomerNo As Long, ByVal lStampOffset As Long, ByVal lStampCount As Long, _
                    ByVal lTransNo As Long, ByVal userState As Object)
            ' Uses the same cached callback pattern; the delegate field persists for the lifetime
            ' of this proxy instance.
            If (Me.AddStampsOperationCompleted Is Nothing) Then
                Me.AddStampsOperationCompleted = AddressOf Me.OnAddStampsOperationCompleted
            End If
            ' The same ten-value array as the synchronous call, sent without blocking.
            Me.InvokeAsync("AddStamps", New Object() {szKey, szType, iDay, iMonth, iYear, szCardNo, lCustomerNo, lStampOffset, lStampCount, lTransNo}, Me.AddStampsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the request finishes. It wraps the outcome in AddStampsCompletedEventArgs
        ''' only when a subscriber exists.
        ''' </summary>
        Private Sub OnAddStampsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddStampsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddStampsCompleted(Me, New AddStampsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/PosLinkAddWorldPointsDetails", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkAddWorldPointsDetails(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, _
                    ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, _
                    ByVal lDataLength As Long, ByVal iCompresseType As Integer) As cServiceCallResult
            ' The arrBuff attribute makes the bytes travel as base64 text inside the SOAP element.
            ' The buffer length and compression type are sent as separate values and are not
            ' checked against arrBuff here.
            Dim results() As Object = Me.Invoke("PosLinkAddWorldPointsDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, iCompresseType})
            ' A cServiceCallResult is read from the first response slot.
            Return CType(results(0),cServiceCallResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosLinkAddWorldPointsDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, _
                    ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, _
                    ByVal lDataLength As Long, ByVal iCompresseType As Integer)
            ' Forwards with Nothing as the user state to the overload that also takes a user
            ' state.
            Me.PosLinkAddWorldPointsDetailsAsync(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, iCompresseType, Nothing)
        End Sub
        
    End Class
    
End Namespace
