' Client-side SOAP calls for restaurant and unit operations, each built to the same three-part
' scheme. A blocking function sends the request by method name through Invoke and casts the first
' returned value to the declared type. A pair of async overloads lazily store a completion
' delegate on the instance and hand it to InvokeAsync. That delegate's handler then raises the
' matching Completed event with the call's results, error, cancellation flag and caller state.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetRestaurantsAPIKey", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetRestaurantsAPIKey(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> RestaurantKey()
            ' Invoke looks up this method by the name given, so the string must match the
            ' function's own name exactly; arguments go in declaration order, and a SOAP fault
            ' from the server surfaces here as a thrown exception rather than a return value.
            Dim results() As Object = Me.Invoke("wsdlGetRestaurantsAPIKey", New Object() {apiKey})
            ' The RPC response carries the single return part at index 0; a missing or nil return
            ' part gives Nothing here rather than an empty array.
            Return CType(results(0),RestaurantKey())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantsAPIKeyAsync(ByVal apiKey As String)
            ' Passing Nothing as the user state means completions from overlapping calls started
            ' this way cannot be told apart by state.
            Me.wsdlGetRestaurantsAPIKeyAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantsAPIKeyAsync(ByVal apiKey As String, ByVal userState As Object)
            ' The delegate is created only on the first async call and then reused, so every later
            ' call and every concurrent call completes through the same handler.
            If (Me.wsdlGetRestaurantsAPIKeyOperationCompleted Is Nothing) Then
                Me.wsdlGetRestaurantsAPIKeyOperationCompleted = AddressOf Me.OnwsdlGetRestaurantsAPIKeyOperationCompleted
            End If
            ' The argument array must mirror the synchronous function's parameters, because both
            ' paths use the same method metadata to build the message.
            Me.InvokeAsync("wsdlGetRestaurantsAPIKey", New Object() {apiKey}, Me.wsdlGetRestaurantsAPIKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes; arg is the protocol's InvokeCompletedEventArgs, which is
        ''' why the cast below holds.
        ''' </summary>
        Private Sub OnwsdlGetRestaurantsAPIKeyOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing when no handler is attached, and checking it first
            ' skips building the event arguments for nobody.
            If (Not (Me.wsdlGetRestaurantsAPIKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed
                ' call still raises the event and the subscriber must inspect the error itself.
                RaiseEvent wsdlGetRestaurantsAPIKeyCompleted(Me, New wsdlGetRestaurantsAPIKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetRestaurants", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetRestaurants(ByVal apiKey As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Restaurant()
            ' Both values travel as strings, so the format of lastModified is left to caller and
            ' server; passing Nothing still fills the second slot of the argument array.
            Dim results() As Object = Me.Invoke("wsdlGetRestaurants", New Object() {apiKey, lastModified})
            Return CType(results(0),Restaurant())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantsAsync(ByVal apiKey As String, ByVal lastModified As String)
            ' Same shape as the other short overloads: it forwards with Nothing state to the
            ' three-argument version, which owns the delegate setup.
            Me.wsdlGetRestaurantsAsync(apiKey, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantsAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetRestaurantsOperationCompleted Is Nothing) Then
                Me.wsdlGetRestaurantsOperationCompleted = AddressOf Me.OnwsdlGetRestaurantsOperationCompleted
            End If
            ' The argument order here, apiKey then lastModified, has to match the synchronous call
            ' above or the parameters would be serialized into the wrong parts.
            Me.InvokeAsync("wsdlGetRestaurants", New Object() {apiKey, lastModified}, Me.wsdlGetRestaurantsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetRestaurantsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetRestaurantsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetRestaurantsCompleted(Me, New wsdlGetRestaurantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetRestaurant", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetRestaurant(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Restaurant()
            ' Takes only the key yet is declared to return an array of Restaurant, the same
            ' element type as wsdlGetRestaurants, so callers receive a collection here too.
            Dim results() As Object = Me.Invoke("wsdlGetRestaurant", New Object() {apiKey})
            Return CType(results(0),Restaurant())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantAsync(ByVal apiKey As String)
            Me.wsdlGetRestaurantAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetRestaurantAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetRestaurantOperationCompleted Is Nothing) Then
                Me.wsdlGetRestaurantOperationCompleted = AddressOf Me.OnwsdlGetRestaurantOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetRestaurant", New Object() {apiKey}, Me.wsdlGetRestaurantOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetRestaurantOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetRestaurantCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetRestaurantCompleted(Me, New wsdlGetRestaurantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/UpdateUnit", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateUnit(ByVal apiKey As String, ByVal unitInfo As updateUnit) As <System.Xml.Serialization.SoapElementAttribute("return")> Unit()
            ' The updateUnit object is serialized as the second part of the request, and the reply
            ' is cast to an array of Unit.
            Dim results() As Object = Me.Invoke("wsdlUpdateUnit", New Object() {apiKey, unitInfo})
            Return CType(results(0),Unit())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateUnitAsync(ByVal apiKey As String, ByVal unitInfo As updateUnit)
            Me.wsdlUpdateUnitAsync(apiKey, unitInfo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateUnitAsync(ByVal apiKey As String, ByVal unitInfo As updateUnit, ByVal userState As Object)
            If (Me.wsdlUpdateUnitOperationCompleted Is Nothing) Then
                Me.wsdlUpdateUnitOperationCompleted = AddressOf Me.OnwsdlUpdateUnitOperationCompleted
            End If
            ' Same lazy delegate and shared handler as the other operations, keyed by the
            ' wsdlUpdateUnitOperationCompleted field.
            Me.InvokeAsync("wsdlUpdateUnit", New Object() {apiKey, unitInfo}, Me.wsdlUpdateUnitOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateUnitOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateUnitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateUnitCompleted(Me, New wsdlUpdateUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/CreateUnit", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlCreateUnit(ByVal apiKey As String, ByVal unitInfo As unitInfo) As <System.Xml.Serialization.SoapElementAttribute("return")> createUnitInfo
            ' Unlike the neighbouring calls, this one returns a single createUnitInfo object
            ' rather than an array.
            Dim results() As Object = Me.Invoke("wsdlCreateUnit", New Object() {apiKey, unitInfo})
            ' A nil return part gives Nothing here, so callers should check before reading its
            ' members.
            Return CType(results(0),createUnitInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlCreateUnitAsync(ByVal apiKey As String, ByVal unitInfo As unitInfo)
            Me.wsdlCreateUnitAsync(apiKey, unitInfo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlCreateUnitAsync(ByVal apiKey As String, ByVal unitInfo As unitInfo, ByVal userState As Object)
            If (Me.wsdlCreateUnitOperationCompleted Is Nothing) Then
                Me.wsdlCreateUnitOperationCompleted = AddressOf Me.OnwsdlCreateUnitOperationCompleted
            End If
            ' The unitInfo argument is placed after apiKey, matching the parameter order of
            ' wsdlCreateUnit.
            Me.InvokeAsync("wsdlCreateUnit", New Object() {apiKey, unitInfo}, Me.wsdlCreateUnitOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlCreateUnitOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlCreateUnitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlCreateUnitCompleted(Me, New wsdlCreateUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetUnitsAPIKey", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetUnitsAPIKey(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> UnitKey()
            ' The reply is cast to an array of UnitKey; an empty response array arrives as a
            ' zero-length array, not as Nothing.
            Dim results() As Object = Me.Invoke("wsdlGetUnitsAPIKey", New Object() {apiKey})
            Return CType(results(0),UnitKey())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAPIKeyAsync(ByVal apiKey As String)
            Me.wsdlGetUnitsAPIKeyAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAPIKeyAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetUnitsAPIKeyOperationCompleted Is Nothing) Then
                Me.wsdlGetUnitsAPIKeyOperationCompleted = AddressOf Me.OnwsdlGetUnitsAPIKeyOperationCompleted
            End If
            ' Async path for the unit key list, routed through the
            ' wsdlGetUnitsAPIKeyOperationCompleted delegate field.
            Me.InvokeAsync("wsdlGetUnitsAPIKey", New Object() {apiKey}, Me.wsdlGetUnitsAPIKeyOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetUnitsAPIKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetUnitsAPIKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetUnitsAPIKeyCompleted(Me, New wsdlGetUnitsAPIKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetUnitsAPIKey", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetUnitsAPIKeyV2(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> UnitKeyV2()
            ' The method attribute names the same GetUnitsAPIKey action URI as wsdlGetUnitsAPIKey,
            ' while Invoke is called with this function's own name and the reply is cast to an
            ' array of UnitKeyV2.
            Dim results() As Object = Me.Invoke("wsflJglSrpalWQZEusQ0", New Object() {apiKey})
            Return CType(results(0),UnitKeyV2())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAPIKeyV2Async(ByVal apiKey As String)
            ' Forwards with Nothing as the user state, following the same pattern as the other
            ' single-argument async overloads.
            Me.wsdlGetUnitsAPIKeyV2Async(apiKey, Nothing)
        End Sub
        
    End Class
    
End Namespace
