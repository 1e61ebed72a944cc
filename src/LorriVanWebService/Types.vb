Option Strict Off
Option Explicit On

Namespace LorriVanWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_HTNG_Interface", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HTNG_Interface
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The configured address is assigned straight to the base Url with no credential
            ' logic, so UseDefaultCredentials keeps the base default unless a caller changes it.
            Me.Url = My.MySettings.Default.PosLink_LorriVanWebService_HTNG_Point_of_Sale
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HTNG_Interface/GetTransaction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetTransaction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")> ByVal GetTransactionRequest As GetTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute("GetTransactionResponse", [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")> GetTransactionResponse
            ' In Bare style the request object itself becomes the SOAP body element. The
            ' parameter's XmlElementAttribute gives only a namespace, so the element is named
            ' after the parameter, and renaming GetTransactionRequest would change the XML sent.
            ' The call blocks, and a SOAP fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("GetTransaction", New Object() {GetTransactionRequest})
            ' Element 0 holds the body element GetTransactionResponse in the HTNG types namespace,
            ' deserialized. That name and namespace come from the attribute on the return type,
            ' not from the method name.
            Return CType(results(0),GetTransactionResponse)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HTNG_Interface/GetConfigInfo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function GetConfigInfo(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")> ByVal GetConfigInfoRequest As GetConfigInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("GetConfigInfoResponse", [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")> GetConfigInfoResponse
            ' Uses the same Bare pattern and the HTNG types namespace. RetrieveReservations,
            ' CheckReadiness and PostCharge instead put their elements in the OpenTravel
            ' namespace.
            Dim results() As Object = Me.Invoke("GetConfigInfo", New Object() {GetConfigInfoRequest})
            ' The result carries the seven definition lists declared in GetConfigInfoResponse
            ' below, any of which may be absent.
            Return CType(results(0),GetConfigInfoResponse)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HTNG_Interface/RetrieveReservations", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function RetrieveReservations(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> ByVal OTA_ReadRQ As OTA_ReadRQ) As <System.Xml.Serialization.XmlElementAttribute("OTA_ResRetrieveRS", [Namespace]:="http://www.opentravel.org/OTA/2003/05")> OTA_ResRetrieveRS
            ' The body element is named OTA_ReadRQ after the parameter. The response element is
            ' OTA_ResRetrieveRS, so element names and the operation name RetrieveReservations are
            ' independent of each other.
            Dim results() As Object = Me.Invoke("RetrieveReservations", New Object() {OTA_ReadRQ})
            ' If the service answers with an element of another name or namespace, it will not
            ' bind to this return type.
            Return CType(results(0),OTA_ResRetrieveRS)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HTNG_Interface/CheckReadiness", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function CheckReadiness(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> ByVal OTA_PingRQ As OTA_PingRQ) As <System.Xml.Serialization.XmlElementAttribute("OTA_PingRS", [Namespace]:="http://www.opentravel.org/OTA/2003/05")> OTA_PingRS
            ' Sends an OTA_PingRQ element; like the other calls it blocks until the service
            ' responds.
            Dim results() As Object = Me.Invoke("CheckReadiness", New Object() {OTA_PingRQ})
            ' The response is expected as an OTA_PingRS element in the OpenTravel namespace.
            Return CType(results(0),OTA_PingRS)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HTNG_Interface/PostCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function PostCharge(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> ByVal HTNG_ChargePostingRQ As HTNG_ChargePostingRQ) As <System.Xml.Serialization.XmlElementAttribute("HTNG_ChargePostingRS", [Namespace]:="http://www.opentravel.org/OTA/2003/05")> HTNG_ChargePostingRS
            ' Sends an HTNG_ChargePostingRQ element in the OpenTravel namespace; the element name
            ' comes from the parameter name.
            Dim results() As Object = Me.Invoke("PostCharge", New Object() {HTNG_ChargePostingRQ})
            ' Expects HTNG_ChargePostingRS, whose name and namespace are fixed by the return-value
            ' attribute.
            Return CType(results(0),HTNG_ChargePostingRS)
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class Facsimile
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class GetConfigInfoRequest
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class GetConfigInfoResponse

        ''' <summary>
        ''' The properties use XmlElementAttribute rather than XmlArray. Each entry of these arrays
        ''' is therefore written as a sibling element directly inside GetConfigInfoResponse, with no
        ''' wrapper element per list.
        ''' </summary>
        Private generalParameterDefinitionField() As GeneralParameterDefinition

        ''' <summary>
        ''' One AvailableLanguage element per entry, interleaving with nothing else of the same
        ''' name.
        ''' </summary>
        Private availableLanguageField() As AvailableLanguage

        ''' <summary>
        ''' Order type entries map one to one onto OrderTypeDefinition elements.
        ''' </summary>
        Private orderTypeDefinitionField() As OrderTypeDefinition

        ''' <summary>
        ''' Tender entries map one to one onto TenderDefinition elements.
        ''' </summary>
        Private tenderDefinitionField() As TenderDefinition

        ''' <summary>
        ''' Service charge entries map one to one onto ServiceChargeDefinition elements.
        ''' </summary>
        Private serviceChargeDefinitionField() As ServiceChargeDefinition

        ''' <summary>
        ''' Discount and promotion entries map one to one onto DiscountPromotionDefinition elements.
        ''' </summary>
        Private discountPromotionDefinitionField() As DiscountPromotionDefinition

        ''' <summary>
        ''' Menu item entries map one to one onto MenuItemDefinition elements.
        ''' </summary>
        Private menuItemDefinitionField() As MenuItemDefinition

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GeneralParameterDefinition")>  _
        Public Property GeneralParameterDefinition() As GeneralParameterDefinition()
            Get
                ' Returns the stored array itself, not a copy, so changes to its entries show up
                ' in this object. Check for Nothing before iterating, since a response may contain
                ' no such elements.
                Return Me.generalParameterDefinitionField
            End Get
            Set
                ' Keeps the caller's array reference. Assigning Nothing means no
                ' GeneralParameterDefinition elements are written on serialization.
                Me.generalParameterDefinitionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AvailableLanguage")>  _
        Public Property AvailableLanguage() As AvailableLanguage()
            Get
                ' Same reference semantics as GeneralParameterDefinition; the array may be
                ' Nothing.
                Return Me.availableLanguageField
            End Get
            Set
                ' The element name is fixed by the attribute string, so the property can be
                ' renamed without changing the XML, but the string cannot.
                Me.availableLanguageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OrderTypeDefinition")>  _
        Public Property OrderTypeDefinition() As OrderTypeDefinition()
            Get
                ' May be Nothing when no OrderTypeDefinition elements were received.
                Return Me.orderTypeDefinitionField
            End Get
            Set
                Me.orderTypeDefinitionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TenderDefinition")>  _
        Public Property TenderDefinition() As TenderDefinition()
            Get
                ' May be Nothing when no TenderDefinition elements were received.
                Return Me.tenderDefinitionField
            End Get
            Set
                Me.tenderDefinitionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ServiceChargeDefinition")>  _
        Public Property ServiceChargeDefinition() As ServiceChargeDefinition()
            Get
                ' May be Nothing when no ServiceChargeDefinition elements were received.
                Return Me.serviceChargeDefinitionField
            End Get
            Set
                Me.serviceChargeDefinitionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DiscountPromotionDefinition")>  _
        Public Property DiscountPromotionDefinition() As DiscountPromotionDefinition()
            Get
                ' May be Nothing when no DiscountPromotionDefinition elements were received.
                Return Me.discountPromotionDefinitionField
            End Get
            Set
                Me.discountPromotionDefinitionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MenuItemDefinition")>  _
        Public Property MenuItemDefinition() As MenuItemDefinition()
            Get
                ' May be Nothing when no MenuItemDefinition elements were received.
                Return Me.menuItemDefinitionField
            End Get
            Set
                ' Replacing the array replaces the whole list; entries cannot be appended through
                ' this property.
                Me.menuItemDefinitionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class TenderDetail
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class TransactionTotals
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class MenuItemDefinitionModifiersAllowed
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class MenuItemDefinitionModifiersRequired
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class MenuItemDefinitionOtherNames
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Partial Public Class MenuItemDefinitionPrice
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_ReadRQ

        ''' <summary>
        ''' A single nested element. No XmlElementAttribute names it, so the element is called
        ''' ReadRequests after the property, and renaming the property changes the XML.
        ''' </summary>
        Private readRequestsField As OTA_ReadRQReadRequests

        '''<remarks/>
        Public Property ReadRequests() As OTA_ReadRQReadRequests
            Get
                ' Nothing here means the request carries no ReadRequests element at all.
                Return Me.readRequestsField
            End Get
            Set
                ' Stores the reference as given; the object is shared with the caller.
                Me.readRequestsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_ReadRQReadRequests

        ''' <summary>
        ''' Each of these seven arrays is written as repeated sibling elements directly inside
        ''' ReadRequests, one element per entry, with no wrapper per kind.
        ''' </summary>
        Private airReadRequestField() As OTA_ReadRQReadRequestsAirReadRequest

        ''' <summary>
        ''' Entries become CruiseReadRequest elements.
        ''' </summary>
        Private cruiseReadRequestField() As OTA_ReadRQReadRequestsCruiseReadRequest

        ''' <summary>
        ''' Entries become GlobalReservationReadRequest elements.
        ''' </summary>
        Private globalReservationReadRequestField() As OTA_ReadRQReadRequestsGlobalReservationReadRequest

        ''' <summary>
        ''' Entries become GolfReadRequest elements.
        ''' </summary>
        Private golfReadRequestField() As OTA_ReadRQReadRequestsGolfReadRequest

        ''' <summary>
        ''' Entries become HotelReadRequest elements.
        ''' </summary>
        Private hotelReadRequestField() As OTA_ReadRQReadRequestsHotelReadRequest

        ''' <summary>
        ''' Entries become PkgReadRequest elements.
        ''' </summary>
        Private pkgReadRequestField() As OTA_ReadRQReadRequestsPkgReadRequest

        ''' <summary>
        ''' Entries become ProfileReadRequest elements.
        ''' </summary>
        Private profileReadRequestField() As OTA_ReadRQReadRequestsProfileReadRequest

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AirReadRequest")>  _
        Public Property AirReadRequest() As OTA_ReadRQReadRequestsAirReadRequest()
            Get
                ' Returns the stored array, not a copy; it is Nothing until set or received.
                Return Me.airReadRequestField
            End Get
            Set
                ' Nothing writes no AirReadRequest elements.
                Me.airReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CruiseReadRequest")>  _
        Public Property CruiseReadRequest() As OTA_ReadRQReadRequestsCruiseReadRequest()
            Get
                ' Same shape as AirReadRequest; Nothing writes no CruiseReadRequest elements.
                Return Me.cruiseReadRequestField
            End Get
            Set
                Me.cruiseReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GlobalReservationReadRequest")>  _
        Public Property GlobalReservationReadRequest() As OTA_ReadRQReadRequestsGlobalReservationReadRequest()
            Get
                ' Returns the stored array; Nothing writes no GlobalReservationReadRequest
                ' elements.
                Return Me.globalReservationReadRequestField
            End Get
            Set
                Me.globalReservationReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GolfReadRequest")>  _
        Public Property GolfReadRequest() As OTA_ReadRQReadRequestsGolfReadRequest()
            Get
                ' Returns the stored array; Nothing writes no GolfReadRequest elements.
                Return Me.golfReadRequestField
            End Get
            Set
                Me.golfReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("HotelReadRequest")>  _
        Public Property HotelReadRequest() As OTA_ReadRQReadRequestsHotelReadRequest()
            Get
                ' Returns the stored array; Nothing writes no HotelReadRequest elements.
                Return Me.hotelReadRequestField
            End Get
            Set
                Me.hotelReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PkgReadRequest")>  _
        Public Property PkgReadRequest() As OTA_ReadRQReadRequestsPkgReadRequest()
            Get
                ' Returns the stored array; Nothing writes no PkgReadRequest elements.
                Return Me.pkgReadRequestField
            End Get
            Set
                Me.pkgReadRequestField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ProfileReadRequest")>  _
        Public Property ProfileReadRequest() As OTA_ReadRQReadRequestsProfileReadRequest()
            Get
                ' Returns the stored array; Nothing writes no ProfileReadRequest elements.
                Return Me.profileReadRequestField
            End Get
            Set
                Me.profileReadRequestField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_ReadRQReadRequestsAirReadRequest

        ''' <summary>
        ''' A single child element, named QueueInfo after the property.
        ''' </summary>
        Private queueInfoField As OTA_ReadRQReadRequestsAirReadRequestQueueInfo

        ''' <summary>
        ''' A single child element named Date, taken from the property name.
        ''' </summary>
        Private dateField As OTA_ReadRQReadRequestsAirReadRequestDate

        '''<remarks/>
        Public Property QueueInfo() As OTA_ReadRQReadRequestsAirReadRequestQueueInfo
            Get
                ' Nothing means no QueueInfo element is written.
                Return Me.queueInfoField
            End Get
            Set
                Me.queueInfoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property [Date]() As OTA_ReadRQReadRequestsAirReadRequestDate
            Get
                ' The brackets around Date in the property declaration only escape the Visual
                ' Basic keyword; the XML element is plain Date.
                Return Me.dateField
            End Get
            Set
                ' Nothing means no Date element is written.
                Me.dateField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_ReadRQReadRequestsAirReadRequestQueueInfo

        ''' <summary>
        ''' Queue entries repeat directly inside QueueInfo, one Queue element per entry.
        ''' </summary>
        Private queueField() As OTA_ReadRQReadRequestsAirReadRequestQueueInfoQueue

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Queue")>  _
        Public Property Queue() As OTA_ReadRQReadRequestsAirReadRequestQueueInfoQueue()
            Get
                ' Returns the stored array itself; it may be Nothing when no Queue elements exist.
                Return Me.queueField
            End Get
            Set
                ' Keeps the caller's array reference.
                Me.queueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_ResRetrieveRS
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_PingRQ
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OTA_PingRS
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class HTNG_ChargePostingRQ
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class HTNG_ChargePostingRS
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class FlightSegmentType
        Inherits FlightSegmentBaseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class BookFlightSegmentType
        Inherits FlightSegmentBaseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class PkgAirSegmentType
        Inherits FlightSegmentBaseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ResGlobalInfoType
        Inherits ResCommonDetailType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class DynamicPkgGlobalInfoType
        Inherits ResCommonDetailType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class AirInfoType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class CancelPenaltiesType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ContactPersonType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class CruiseGuestDetailType

        ''' <summary>
        ''' LoyaltyInfo and LinkedTraveler entries are written as repeated elements directly inside
        ''' the guest element, with no wrapper.
        ''' </summary>
        Private loyaltyInfoField() As CruiseGuestDetailTypeLoyaltyInfo

        ''' <summary>
        ''' One LinkedTraveler element per entry.
        ''' </summary>
        Private linkedTravelerField() As CruiseGuestDetailTypeLinkedTraveler

        ''' <summary>
        ''' SelectedDining and SelectedInsurance are single optional child elements named after
        ''' their properties.
        ''' </summary>
        Private selectedDiningField As CruiseGuestDetailTypeSelectedDining

        ''' <summary>
        ''' Nothing means no SelectedInsurance element is written.
        ''' </summary>
        Private selectedInsuranceField As CruiseGuestDetailTypeSelectedInsurance

        ''' <summary>
        ''' Unlike LoyaltyInfo, the two XmlArrayItem lists below are each written inside a wrapper
        ''' element named after the property, holding one item element per entry.
        ''' </summary>
        Private airAccommodationsField() As ArrayOfCruiseGuestDetailTypeAirAccommodationAirAccommodation

        ''' <summary>
        ''' Written as a SelectedPackages wrapper containing SelectedPackage items.
        ''' </summary>
        Private selectedPackagesField() As ArrayOfCruiseGuestDetailTypeSelectedPackageSelectedPackage

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LoyaltyInfo")>  _
        Public Property LoyaltyInfo() As CruiseGuestDetailTypeLoyaltyInfo()
            Get
                ' Returns the stored array, not a copy; it may be Nothing.
                Return Me.loyaltyInfoField
            End Get
            Set
                ' Nothing writes no LoyaltyInfo elements.
                Me.loyaltyInfoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LinkedTraveler")>  _
        Public Property LinkedTraveler() As CruiseGuestDetailTypeLinkedTraveler()
            Get
                ' Returns the stored array; it may be Nothing.
                Return Me.linkedTravelerField
            End Get
            Set
                ' Nothing writes no LinkedTraveler elements.
                Me.linkedTravelerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SelectedDining() As CruiseGuestDetailTypeSelectedDining
            Get
                ' Returns the stored object reference.
                Return Me.selectedDiningField
            End Get
            Set
                ' Nothing omits the SelectedDining element.
                Me.selectedDiningField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SelectedInsurance() As CruiseGuestDetailTypeSelectedInsurance
            Get
                ' Returns the stored object reference.
                Return Me.selectedInsuranceField
            End Get
            Set
                ' Nothing omits the SelectedInsurance element.
                Me.selectedInsuranceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AirAccommodation", IsNullable:=false)>  _
        Public Property AirAccommodations() As ArrayOfCruiseGuestDetailTypeAirAccommodationAirAccommodation()
            Get
                ' Serialized as an AirAccommodations element wrapping one AirAccommodation per
                ' entry. IsNullable False means entries are not written with xsi:nil.
                Return Me.airAccommodationsField
            End Get
            Set
                ' Keeps the caller's array reference.
                Me.airAccommodationsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("SelectedPackage", IsNullable:=false)>  _
        Public Property SelectedPackages() As ArrayOfCruiseGuestDetailTypeSelectedPackageSelectedPackage()
            Get
                ' Serialized as a SelectedPackages element wrapping one SelectedPackage per entry,
                ' with no xsi:nil for entries.
                Return Me.selectedPackagesField
            End Get
            Set
                ' Keeps the caller's array reference.
                Me.selectedPackagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class CruisePackageType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class CustomerType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class EquipmentType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class FeeType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class FreeTextType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class GuestCountType

        ''' <summary>
        ''' GuestCount entries repeat directly inside the element that carries this type, one
        ''' GuestCount element per entry, with no wrapper.
        ''' </summary>
        Private guestCountField() As GuestCountTypeGuestCount

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GuestCount")>  _
        Public Property GuestCount() As GuestCountTypeGuestCount()
            Get
                ' Returns the stored array, not a copy; it may be Nothing when no GuestCount
                ' elements exist.
                Return Me.guestCountField
            End Get
            Set
                ' Nothing writes no GuestCount elements.
                Me.guestCountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class GuestTransportationType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class LocationType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class OperatingAirlineType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ParagraphType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class PaymentDetailType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class PaymentFormType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class PersonNameType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class RelatedTravelerType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ResGuestType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ReservationID_Type
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class SeatRequestType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class TPA_ExtensionsType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class TotalType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class UniqueID_Type
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class VerificationType
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ArrayOfCommentTypeCommentComment
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ArrayOfRequiredPaymentsTypeGuaranteePaymentGuaranteePayment
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Partial Public Class ArrayOfSpecialRequestTypeSpecialRequestSpecialRequest
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CategoryLocationType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum DayOfWeekType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum PreferLevelType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum TimeUnitType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOptionPaymentPurpose
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CabinOptionTypePositionInShip
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CabinOptionTypeShipSide
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CruiseGuestDetailTypeLoyaltyInfoShareMarketInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CruiseGuestDetailTypeLoyaltyInfoShareSynchInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CruiseGuestDetailTypeLoyaltyInfoSingleVendorInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum CruiseProfileTypeProfileTypeIdentifier
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum GuaranteeTypeDeadlineOffsetDropTime
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum GuaranteeTypeGuaranteeType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum GuaranteeTypeRetributionType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsGolfReadRequestMembershipShareMarketInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsGolfReadRequestMembershipShareSynchInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsGolfReadRequestMembershipSingleVendorInd
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaDateType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaSelectionType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>  _
    Public Enum OTA_ReadRQReadRequestsProfileReadRequestDateType
        
        '''<remarks/>
        None
    End Enum

End Namespace
