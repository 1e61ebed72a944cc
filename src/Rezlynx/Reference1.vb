' Defines plain data holders that XmlSerializer reads from and writes to XML elements, all in one
' shared XML namespace. Each class keeps one private backing field for each public read/write
' property. None of them validates, calculates or cross-checks anything, so whatever the XML or a
' caller supplies is stored exactly as given. Several single-record classes are paired with a
' plural class whose only member is an Items array of that record; lists travel in the XML this
' way. When an element is missing from the XML, a value-type member keeps its default (zero, False
' or Date.MinValue), whereas a nullable integer is written as an explicit nil element.
Namespace Rezlynx
    
    ''' <summary>
    ''' The attribute block repeated on every class does several jobs. Serializable allows runtime
    ''' serialization of the private fields. DebuggerStepThrough makes the debugger step over the
    ''' trivial accessors. DesignerCategory("code") opens the file in code view. XmlTypeAttribute
    ''' puts the type and its elements into the shared XML namespace, and XML from another namespace
    ''' will not bind. This class reports the outcome of a token add with a GARef and a Success
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AddGATokenResponse
        
        ''' <summary>
        ''' Reference-type field, so it stays Nothing until set. When it is Nothing, XmlSerializer
        ''' writes no GARef element at all rather than an empty one.
        ''' </summary>
        Private gARefField As String
        
        ''' <summary>
        ''' Boolean cannot be absent. If the XML carries no Success element, deserialization leaves
        ''' it False, so a response that lacks the flag reads the same as an explicit failure.
        ''' </summary>
        Private successField As Boolean
        
        Public Property GARef() As String
            Get
                Return Me.gARefField
            End Get
            Set
                Me.gARefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes public properties as child elements in declaration order: GARef
        ''' first, then Success. Moving properties around changes that order, and a strict reader of
        ''' the XML may then reject it.
        ''' </summary>
        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set
                Me.successField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for an event payment token add. It echoes an EventRef and a BookRef next to the
    ''' same Success flag. Both references are strings, so either can be missing independently, and
    ''' the class does not require one when the other is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AddEventPaymentTokenResponse
        
        ''' <summary>
        ''' A string field defaults to Nothing. A caller reading EventRef after a response in which
        ''' it was omitted gets Nothing, not an empty string, and should test for both.
        ''' </summary>
        Private eventRefField As String
        
        Private bookRefField As String
        
        Private successField As Boolean
        
        Public Property EventRef() As String
            Get
                Return Me.eventRefField
            End Get
            Set
                Me.eventRefField = value
            End Set
        End Property
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same False-on-absence behaviour as the other Success members: a missing element and an
        ''' explicit false cannot be told apart after deserialization.
        ''' </summary>
        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set
                Me.successField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response for a payment token add. It identifies a booking by BookRef and a room pick by
    ''' RoomPickId, plus the Success flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AddPaymentTokenResponse
        
        Private bookRefField As String
        
        ''' <summary>
        ''' Integer field: an absent RoomPickId element deserializes as 0. Zero is therefore also
        ''' the value a caller sees when the service did not identify a room pick, and the class
        ''' offers no separate "not supplied" state.
        ''' </summary>
        Private roomPickIdField As Integer
        
        Private successField As Boolean
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared between BookRef and Success, so RoomPickId is written as the second element of
        ''' the response.
        ''' </summary>
        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set
                Me.roomPickIdField = value
            End Set
        End Property
        
        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set
                Me.successField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One denial record with its audit fields (operator, timestamp), a code and reason, stay
    ''' details (arrival, nights, rate plan, market segment, guest counts, room type), profile
    ''' references and availability figures. DenialsCRS has the same first eight members in the same
    ''' order, but the two classes are unrelated types and cannot be assigned to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DenialsPMS
        
        ''' <summary>
        ''' The field name is entriIDField and it serializes as element EntriID. The XML element
        ''' name comes from the property name, so renaming the property renames the element.
        ''' </summary>
        Private entriIDField As Integer
        
        Private createdOperatorField As String
        
        ''' <summary>
        ''' Date value type: a missing element leaves Date.MinValue, and XmlSerializer writes Date
        ''' values in xs:dateTime form.
        ''' </summary>
        Private createdTimeStampField As Date
        
        Private denialCodeField As String
        
        Private denialReasonField As String
        
        Private arrivalDateField As Date
        
        Private nightsNoField As Integer
        
        Private ratePlanCodeField As String
        
        Private marketSegmentField As String
        
        ''' <summary>
        ''' Adults, Children and Infants are three separate integers with no total and no range
        ''' check. Negative or zero counts are stored as given.
        ''' </summary>
        Private adultsField As Integer
        
        Private childrenField As Integer
        
        Private infantsField As Integer
        
        Private roomTypeCodeField As String
        
        Private companyProfileRefField As String
        
        Private profileRefField As String
        
        ''' <summary>
        ''' RoomTypeAvailability and TotalAvailability are Double, unlike the Integer guest counts.
        ''' Fractional values round-trip through XML as decimal text, and nothing constrains room
        ''' type availability to be at most total availability.
        ''' </summary>
        Private roomTypeAvailabilityField As Double
        
        Private totalAvailabilityField As Double
        
        ''' <summary>
        ''' EstimatedLostRevenue is an Integer, so it holds only whole amounts. A fractional figure
        ''' in the XML would not fit this type, and deserialization would not keep the fraction.
        ''' </summary>
        Private estimatedLostRevenueField As Integer
        
        Public Property EntriID() As Integer
            Get
                Return Me.entriIDField
            End Get
            Set
                Me.entriIDField = value
            End Set
        End Property
        
        Public Property CreatedOperator() As String
            Get
                Return Me.createdOperatorField
            End Get
            Set
                Me.createdOperatorField = value
            End Set
        End Property
        
        Public Property CreatedTimeStamp() As Date
            Get
                Return Me.createdTimeStampField
            End Get
            Set
                Me.createdTimeStampField = value
            End Set
        End Property
        
        Public Property DenialCode() As String
            Get
                Return Me.denialCodeField
            End Get
            Set
                Me.denialCodeField = value
            End Set
        End Property
        
        Public Property DenialReason() As String
            Get
                Return Me.denialReasonField
            End Get
            Set
                Me.denialReasonField = value
            End Set
        End Property
        
        Public Property ArrivalDate() As Date
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        Public Property NightsNo() As Integer
            Get
                Return Me.nightsNoField
            End Get
            Set
                Me.nightsNoField = value
            End Set
        End Property
        
        Public Property RatePlanCode() As String
            Get
                Return Me.ratePlanCodeField
            End Get
            Set
                Me.ratePlanCodeField = value
            End Set
        End Property
        
        Public Property MarketSegment() As String
            Get
                Return Me.marketSegmentField
            End Get
            Set
                Me.marketSegmentField = value
            End Set
        End Property
        
        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set
                Me.adultsField = value
            End Set
        End Property
        
        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set
                Me.childrenField = value
            End Set
        End Property
        
        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set
                Me.infantsField = value
            End Set
        End Property
        
        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set
                Me.roomTypeCodeField = value
            End Set
        End Property
        
        Public Property CompanyProfileRef() As String
            Get
                Return Me.companyProfileRefField
            End Get
            Set
                Me.companyProfileRefField = value
            End Set
        End Property
        
        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set
                Me.profileRefField = value
            End Set
        End Property
        
        Public Property RoomTypeAvailability() As Double
            Get
                Return Me.roomTypeAvailabilityField
            End Get
            Set
                Me.roomTypeAvailabilityField = value
            End Set
        End Property
        
        Public Property TotalAvailability() As Double
            Get
                Return Me.totalAvailabilityField
            End Get
            Set
                Me.totalAvailabilityField = value
            End Set
        End Property
        
        Public Property EstimatedLostRevenue() As Integer
            Get
                Return Me.estimatedLostRevenueField
            End Get
            Set
                Me.estimatedLostRevenueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper that carries a list of DenialsPMS records. XmlSerializer writes Items as an Items
    ''' element, with one child element named after the record type per array entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DenialsPMSs
        
        ''' <summary>
        ''' The array is exposed directly by the property with no copy. A caller that edits elements
        ''' of the returned array changes this object's contents. When the array is Nothing, no
        ''' Items element is written; an empty array gives an empty Items element.
        ''' </summary>
        Private itemsField() As DenialsPMS
        
        Public Property Items() As DenialsPMS()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shorter denial record with the audit, code, reason, arrival, nights and rate plan fields
    ''' only. It has no guest counts, room type, profile references or availability.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DenialsCRS
        
        ''' <summary>
        ''' Integer key named EntriID, as in DenialsPMS. When not supplied it defaults to 0.
        ''' </summary>
        Private entriIDField As Integer
        
        Private createdOperatorField As String
        
        Private createdTimeStampField As Date
        
        Private denialCodeField As String
        
        Private denialReasonField As String
        
        Private arrivalDateField As Date
        
        ''' <summary>
        ''' NightsNo is a plain Integer. Nothing ties it to ArrivalDate, and no departure date is
        ''' derived here.
        ''' </summary>
        Private nightsNoField As Integer
        
        Private ratePlanCodeField As String
        
        Public Property EntriID() As Integer
            Get
                Return Me.entriIDField
            End Get
            Set
                Me.entriIDField = value
            End Set
        End Property
        
        Public Property CreatedOperator() As String
            Get
                Return Me.createdOperatorField
            End Get
            Set
                Me.createdOperatorField = value
            End Set
        End Property
        
        Public Property CreatedTimeStamp() As Date
            Get
                Return Me.createdTimeStampField
            End Get
            Set
                Me.createdTimeStampField = value
            End Set
        End Property
        
        Public Property DenialCode() As String
            Get
                Return Me.denialCodeField
            End Get
            Set
                Me.denialCodeField = value
            End Set
        End Property
        
        Public Property DenialReason() As String
            Get
                Return Me.denialReasonField
            End Get
            Set
                Me.denialReasonField = value
            End Set
        End Property
        
        Public Property ArrivalDate() As Date
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        Public Property NightsNo() As Integer
            Get
                Return Me.nightsNoField
            End Get
            Set
                Me.nightsNoField = value
            End Set
        End Property
        
        Public Property RatePlanCode() As String
            Get
                Return Me.ratePlanCodeField
            End Get
            Set
                Me.ratePlanCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List wrapper for DenialsCRS, built the same way as DenialsPMSs: a single Items array
    ''' serialized as an Items element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DenialsCRSs
        
        ''' <summary>
        ''' Shared by reference like the other Items arrays. Replacing the property swaps the whole
        ''' array, whereas editing an element affects every holder of that array.
        ''' </summary>
        Private itemsField() As DenialsCRS
        
        Public Property Items() As DenialsCRS()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One split line of a transaction. It carries codes for sales, payment, product, rate plan and
    ''' tax rule, per-unit and total amounts, and a balance. It links to its parent only through the
    ''' TransactionId integer, not through an object reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class TransactionSplit
        
        ''' <summary>
        ''' Id identifies the split itself; TransactionId on the next field holds the owning
        ''' transaction's number. Both default to 0 when absent.
        ''' </summary>
        Private idField As Integer
        
        Private transactionIdField As Integer
        
        Private createdTimestampField As Date
        
        Private createdByField As String
        
        ''' <summary>
        ''' EntryType and ItemType are bare Integers, not enums, so any integer the XML supplies is
        ''' accepted and its meaning is not checked here.
        ''' </summary>
        Private entryTypeField As Integer
        
        Private itemContextField As String
        
        Private salesCodeField As String
        
        Private paymentCodeField As String
        
        Private productCodeField As String
        
        Private ratePlanCodeField As String
        
        Private descriptionField As String
        
        Private forDateField As Date
        
        Private taxRuleCodeField As String
        
        ''' <summary>
        ''' Money amounts use Decimal, so base-10 values such as 0.1 are kept exactly and do not
        ''' pick up binary rounding drift.
        ''' </summary>
        Private nettPerUnitField As Decimal
        
        Private grossPerUnitField As Decimal
        
        Private quantityField As Integer
        
        Private nettTotalField As Decimal
        
        ''' <summary>
        ''' Each R-suffixed total is a separate stored field next to its unsuffixed partner. Setting
        ''' NettTotal does not change NettTotalR, and no setter recomputes GrossTotal from NettTotal
        ''' plus TaxTotal, so keeping the figures consistent is the caller's job.
        ''' </summary>
        Private nettTotalRField As Decimal
        
        Private taxTotalField As Decimal
        
        Private taxTotalRField As Decimal
        
        Private grossTotalField As Decimal
        
        Private grossTotalRField As Decimal
        
        ''' <summary>
        ''' Balance is stored independently of the totals. For example, a GrossTotal of 100 with a
        ''' Balance of 40 is accepted exactly as given.
        ''' </summary>
        Private balanceField As Decimal
        
        Private itemTypeField As Integer
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property TransactionId() As Integer
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        Public Property CreatedTimestamp() As Date
            Get
                Return Me.createdTimestampField
            End Get
            Set
                Me.createdTimestampField = value
            End Set
        End Property
        
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        Public Property EntryType() As Integer
            Get
                Return Me.entryTypeField
            End Get
            Set
                Me.entryTypeField = value
            End Set
        End Property
        
        Public Property ItemContext() As String
            Get
                Return Me.itemContextField
            End Get
            Set
                Me.itemContextField = value
            End Set
        End Property
        
        Public Property SalesCode() As String
            Get
                Return Me.salesCodeField
            End Get
            Set
                Me.salesCodeField = value
            End Set
        End Property
        
        Public Property PaymentCode() As String
            Get
                Return Me.paymentCodeField
            End Get
            Set
                Me.paymentCodeField = value
            End Set
        End Property
        
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        Public Property RatePlanCode() As String
            Get
                Return Me.ratePlanCodeField
            End Get
            Set
                Me.ratePlanCodeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ForDate() As Date
            Get
                Return Me.forDateField
            End Get
            Set
                Me.forDateField = value
            End Set
        End Property
        
        Public Property TaxRuleCode() As String
            Get
                Return Me.taxRuleCodeField
            End Get
            Set
                Me.taxRuleCodeField = value
            End Set
        End Property
        
        Public Property NettPerUnit() As Decimal
            Get
                Return Me.nettPerUnitField
            End Get
            Set
                Me.nettPerUnitField = value
            End Set
        End Property
        
        Public Property GrossPerUnit() As Decimal
            Get
                Return Me.grossPerUnitField
            End Get
            Set
                Me.grossPerUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is an Integer and is not multiplied into any total here. A per-unit price of
        ''' 12.50 with quantity 2 leaves NettTotal at whatever value was set, not 25.
        ''' </summary>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        Public Property NettTotalR() As Decimal
            Get
                Return Me.nettTotalRField
            End Get
            Set
                Me.nettTotalRField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property TaxTotalR() As Decimal
            Get
                Return Me.taxTotalRField
            End Get
            Set
                Me.taxTotalRField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
        
        Public Property GrossTotalR() As Decimal
            Get
                Return Me.grossTotalRField
            End Get
            Set
                Me.grossTotalRField = value
            End Set
        End Property
        
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        Public Property ItemType() As Integer
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List wrapper for TransactionSplit records, with the same single Items array pattern as the
    ''' other plural classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class TransactionSplits
        
        ''' <summary>
        ''' A Nothing array means the XML had no Items element. Callers that loop over Items must
        ''' test for Nothing before enumerating.
        ''' </summary>
        Private itemsField() As TransactionSplit
        
        Public Property Items() As TransactionSplit()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Cross-reference row between booking identifiers of one kind (CRSBookRef with a segment
    ''' number) and another (PMSSiteId, PMSBookRef, room pick, folio and folio split), along with a
    ''' document set and a sequence within it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DocumentLinkPMS
        
        Private idField As Integer
        
        Private organisationCodeField As String
        
        Private cRSBookRefField As String
        
        ''' <summary>
        ''' CRSSegmentNo and every other Integer member here are non-nullable. An omitted identifier
        ''' reads back as 0, so 0 cannot be relied on to mean a real segment, room pick or folio.
        ''' </summary>
        Private cRSSegmentNoField As Integer
        
        Private pMSSiteIdField As String
        
        Private pMSBookRefField As String
        
        ''' <summary>
        ''' PMSRoomPickId, PMSFolioId and PMSFolioSplitId are separate integers. The class does not
        ''' check that the split belongs to the folio or the folio to the room pick.
        ''' </summary>
        Private pMSRoomPickIdField As Integer
        
        Private pMSFolioIdField As Integer
        
        Private pMSFolioSplitIdField As Integer
        
        Private documentSetIdField As Integer
        
        Private documentSetSequenceNoField As Integer
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property OrganisationCode() As String
            Get
                Return Me.organisationCodeField
            End Get
            Set
                Me.organisationCodeField = value
            End Set
        End Property
        
        Public Property CRSBookRef() As String
            Get
                Return Me.cRSBookRefField
            End Get
            Set
                Me.cRSBookRefField = value
            End Set
        End Property
        
        Public Property CRSSegmentNo() As Integer
            Get
                Return Me.cRSSegmentNoField
            End Get
            Set
                Me.cRSSegmentNoField = value
            End Set
        End Property
        
        Public Property PMSSiteId() As String
            Get
                Return Me.pMSSiteIdField
            End Get
            Set
                Me.pMSSiteIdField = value
            End Set
        End Property
        
        Public Property PMSBookRef() As String
            Get
                Return Me.pMSBookRefField
            End Get
            Set
                Me.pMSBookRefField = value
            End Set
        End Property
        
        Public Property PMSRoomPickId() As Integer
            Get
                Return Me.pMSRoomPickIdField
            End Get
            Set
                Me.pMSRoomPickIdField = value
            End Set
        End Property
        
        Public Property PMSFolioId() As Integer
            Get
                Return Me.pMSFolioIdField
            End Get
            Set
                Me.pMSFolioIdField = value
            End Set
        End Property
        
        Public Property PMSFolioSplitId() As Integer
            Get
                Return Me.pMSFolioSplitIdField
            End Get
            Set
                Me.pMSFolioSplitIdField = value
            End Set
        End Property
        
        Public Property DocumentSetId() As Integer
            Get
                Return Me.documentSetIdField
            End Get
            Set
                Me.documentSetIdField = value
            End Set
        End Property
        
        Public Property DocumentSetSequenceNo() As Integer
            Get
                Return Me.documentSetSequenceNoField
            End Get
            Set
                Me.documentSetSequenceNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List wrapper for DocumentLinkPMS rows. Its Items array serializes to an Items element
    ''' holding one child per link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DocumentLinksPMS
        
        Private itemsField() As DocumentLinkPMS
        
        Public Property Items() As DocumentLinkPMS()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Records a movement of Value from a source account to a destination account. The remaining
    ''' balance on each side is kept after the move, along with create/modify audit fields, an entry
    ''' type and a status drawn from two enum types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class TransactionTrack
        
        Private idField As Integer
        
        Private organisationCodeField As String
        
        Private trackSequenceNoField As Integer
        
        Private createdTimestampField As Date
        
        Private createdByField As String
        
        Private modifiedTimestampField As Date
        
        Private modifiedByField As String
        
        Private sourceAccountBaseIdField As Integer
        
        ''' <summary>
        ''' Unlike the account base ids, the source document item and transaction ids are
        ''' Nullable(Of Integer). The record can therefore say "no document item" or "no
        ''' transaction" explicitly, instead of reusing 0.
        ''' </summary>
        Private sourceDocumentItemIdField As System.Nullable(Of Integer)
        
        Private sourceTransactionIdField As System.Nullable(Of Integer)
        
        Private sourceBalanceRemainingField As Decimal
        
        Private destinationAccountBaseIdField As Integer
        
        Private destinationDocumentItemIdField As System.Nullable(Of Integer)
        
        Private destinationBalanceRemainingField As Decimal
        
        Private destinationTransactionIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Enum-typed field: XmlSerializer writes the enum member's name as text. An element whose
        ''' text matches no member name makes deserialization fail, rather than storing an unknown
        ''' number.
        ''' </summary>
        Private entryTypeField As TransactionMatchTrackingEntryTypes
        
        Private valueField As Decimal
        
        ''' <summary>
        ''' Status follows the same enum rules as EntryType. An absent element leaves the enum's
        ''' default value, the member equal to zero if one exists.
        ''' </summary>
        Private statusField As TransactionMatchTrackingStatusTypes
        
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property OrganisationCode() As String
            Get
                Return Me.organisationCodeField
            End Get
            Set
                Me.organisationCodeField = value
            End Set
        End Property
        
        Public Property TrackSequenceNo() As Integer
            Get
                Return Me.trackSequenceNoField
            End Get
            Set
                Me.trackSequenceNoField = value
            End Set
        End Property
        
        Public Property CreatedTimestamp() As Date
            Get
                Return Me.createdTimestampField
            End Get
            Set
                Me.createdTimestampField = value
            End Set
        End Property
        
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        Public Property ModifiedTimestamp() As Date
            Get
                Return Me.modifiedTimestampField
            End Get
            Set
                Me.modifiedTimestampField = value
            End Set
        End Property
        
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
            End Set
        End Property
        
        Public Property SourceAccountBaseId() As Integer
            Get
                Return Me.sourceAccountBaseIdField
            End Get
            Set
                Me.sourceAccountBaseIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write an element marked xsi:nil="true" when the
        ''' value is Nothing, instead of leaving the element out. A nil element reads back as
        ''' Nothing. The other nullable ids in this class are treated the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SourceDocumentItemId() As System.Nullable(Of Integer)
            Get
                Return Me.sourceDocumentItemIdField
            End Get
            Set
                Me.sourceDocumentItemIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SourceTransactionId() As System.Nullable(Of Integer)
            Get
                Return Me.sourceTransactionIdField
            End Get
            Set
                Me.sourceTransactionIdField = value
            End Set
        End Property
        
        Public Property SourceBalanceRemaining() As Decimal
            Get
                Return Me.sourceBalanceRemainingField
            End Get
            Set
                Me.sourceBalanceRemainingField = value
            End Set
        End Property
        
        Public Property DestinationAccountBaseId() As Integer
            Get
                Return Me.destinationAccountBaseIdField
            End Get
            Set
                Me.destinationAccountBaseIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DestinationDocumentItemId() As System.Nullable(Of Integer)
            Get
                Return Me.destinationDocumentItemIdField
            End Get
            Set
                Me.destinationDocumentItemIdField = value
            End Set
        End Property
        
        Public Property DestinationBalanceRemaining() As Decimal
            Get
                Return Me.destinationBalanceRemainingField
            End Get
            Set
                Me.destinationBalanceRemainingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DestinationTransactionId() As System.Nullable(Of Integer)
            Get
                Return Me.destinationTransactionIdField
            End Get
            Set
                Me.destinationTransactionIdField = value
            End Set
        End Property
        
        Public Property EntryType() As TransactionMatchTrackingEntryTypes
            Get
                Return Me.entryTypeField
            End Get
            Set
                Me.entryTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside this setter the name value refers to the setter's own parameter, not to this
        ''' Value property, so the assignment stores the incoming amount and does not recurse.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        Public Property Status() As TransactionMatchTrackingStatusTypes
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class TransactionTracks
        
        Private itemsField() As TransactionTrack
        
        Public Property Items() As TransactionTrack()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Number-series settings for one document name within an organisation: a prefix, the next
    ''' value and a pad length. The class only stores these values; it does no formatting and no
    ''' incrementing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DocumentNumber
        
        Private documentNameField As String
        
        Private organisationCodeField As String
        
        Private prefixField As String
        
        ''' <summary>
        ''' NextValue and PadLength are independent integers. The class does not check that the next
        ''' value fits within the pad length, and it does not reject negative lengths.
        ''' </summary>
        Private nextValueField As Integer
        
        Private padLengthField As Integer
        
        Public Property DocumentName() As String
            Get
                Return Me.documentNameField
            End Get
            Set
                Me.documentNameField = value
            End Set
        End Property
        
        Public Property OrganisationCode() As String
            Get
                Return Me.organisationCodeField
            End Get
            Set
                Me.organisationCodeField = value
            End Set
        End Property
        
        Public Property Prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here advances NextValue after a read. The value changes only when a caller uses
        ''' the setter, and two readers of the same object see the same number.
        ''' </summary>
        Public Property NextValue() As Integer
            Get
                Return Me.nextValueField
            End Get
            Set
                Me.nextValueField = value
            End Set
        End Property
        
        Public Property PadLength() As Integer
            Get
                Return Me.padLengthField
            End Get
            Set
                Me.padLengthField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List wrapper for DocumentNumber entries, one per document name and organisation pair as
    ''' carried in the XML. It does not enforce uniqueness.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class DocumentNumbers
        
        Private itemsField() As DocumentNumber
        
        Public Property Items() As DocumentNumber()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Transaction header with sequence number, audit fields, due date, texts, nights, link mode,
    ''' an optional link id, gross and net totals, status, account, type and a token with its
    ''' source. Its TransactionId is the value that TransactionSplit.TransactionId refers to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class Transaction
        
        Private transactionIdField As Integer
        
        Private sequenceNoField As Integer
        
        Private createdTimestampField As Date
        
        Private createdByField As String
        
        Private modifiedTimestampField As Date
        
        Private modifiedByField As String
        
        Private dueDateField As Date
        
        Private descriptionField As String
        
        Private userTextField As String
        
        Private nightsField As Integer
        
        Private linkModeField As Integer
        
        ''' <summary>
        ''' PMSLinkId is the only nullable member of Transaction. The remaining integers, including
        ''' LinkMode, Status and TransactionType, fall back to 0 when absent.
        ''' </summary>
        Private pMSLinkIdField As System.Nullable(Of Integer)
        
        Private grossTotalField As Decimal
        
        Private nettTotalField As Decimal
        
        Private statusField As Integer
        
        Private accountIdField As Integer
        
        Private transactionTypeField As Integer
        
        ''' <summary>
        ''' Token and TokenSource are plain strings, kept and serialized as given with no masking.
        ''' Anything that logs or persists a Transaction also logs or persists these values.
        ''' </summary>
        Private tokenField As String
        
        Private tokenSourceField As String
        
        Public Property TransactionId() As Integer
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        Public Property SequenceNo() As Integer
            Get
                Return Me.sequenceNoField
            End Get
            Set
                Me.sequenceNoField = value
            End Set
        End Property
        
        Public Property CreatedTimestamp() As Date
            Get
                Return Me.createdTimestampField
            End Get
            Set
                Me.createdTimestampField = value
            End Set
        End Property
        
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        Public Property ModifiedTimestamp() As Date
            Get
                Return Me.modifiedTimestampField
            End Get
            Set
                Me.modifiedTimestampField = value
            End Set
        End Property
        
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property UserText() As String
            Get
                Return Me.userTextField
            End Get
            Set
                Me.userTextField = value
            End Set
        End Property
        
        Public Property Nights() As Integer
            Get
                Return Me.nightsField
            End Get
            Set
                Me.nightsField = value
            End Set
        End Property
        
        Public Property LinkMode() As Integer
            Get
                Return Me.linkModeField
            End Get
            Set
                Me.linkModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable:=true, an unset PMSLinkId is written as a nil element, not omitted. A
        ''' reader of the XML therefore always finds a PMSLinkId element in a Transaction.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PMSLinkId() As System.Nullable(Of Integer)
            Get
                Return Me.pMSLinkIdField
            End Get
            Set
                Me.pMSLinkIdField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status and TransactionType are bare integers, not enums like those in TransactionTrack,
        ''' so XmlSerializer accepts any number here without checking it against a list of names.
        ''' </summary>
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property AccountId() As Integer
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property TransactionType() As Integer
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property TokenSource() As String
            Get
                Return Me.tokenSourceField
            End Get
            Set
                Me.tokenSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List wrapper for Transaction headers, using the same Items-array form as every other plural
    ''' class in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class Transactions
        
        ''' <summary>
        ''' The property returns and replaces this array by reference. Assigning Nothing later makes
        ''' serialization omit the Items element entirely.
        ''' </summary>
        Private itemsField() As Transaction
        
        Public Property Items() As Transaction()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
End Namespace
