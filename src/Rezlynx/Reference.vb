' Defines the data-transfer classes that the .NET XmlSerializer reads and writes for a SOAP-style
' service. They cover function bookings, events, group room blocks with their daily allotments,
' and profile feedback. Every class is a plain bag of private fields behind pass-through
' properties, with no validation or logic, so whatever a caller sets is exactly what goes on the
' wire. Each item class has a companion class that holds an array of it, and GroupRoomBlockHeader
' nests a GroupRoomBlockAllotments wrapper, giving a header → wrapper → items tree. XML element
' names come from the property names as spelled, so renaming a property changes the message
' format. Option Strict rejects implicit narrowing conversions and late binding, so any value
' copied into these Integer, Decimal and Date properties must be converted explicitly.
Option Strict On
Option Explicit On


Namespace Rezlynx
	''' <summary>
	''' Holds one function booking. The XmlType attribute puts the type in the service's schema
	''' namespace, so a renamed namespace would stop matching incoming messages. Serializable allows
	''' field-based runtime serialization in addition to XML. DebuggerStepThrough makes the debugger
	''' step over the trivial accessors, and DesignerCategory("code") opens the file in the code
	''' editor rather than a designer. Some properties are Nullable and some are plain value types,
	''' so "absent" can only be expressed for the Nullable ones.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class CNBFunctionItem
		
		''' <summary>
		''' String fields default to Nothing. Without IsNullable, XmlSerializer omits a Nothing
		''' string from the output but writes an empty string as an empty element, so on reading
		''' back a missing element gives Nothing while an empty one gives "".
		''' </summary>
		Private linkedEventRefField As String
		
		''' <summary>
		''' Nullable so a booking can lack this timestamp. The matching property is marked
		''' IsNullable, so Nothing travels as an element flagged xsi:nil rather than as a fake date.
		''' </summary>
		Private createdTimestampField As System.Nullable(Of Date)
		
		Private editTimestampField As System.Nullable(Of Date)
		
		Private bookRefField As String
		
		''' <summary>
		''' A plain Integer, so it is always written and an unset value goes out as 0. Zero is
		''' indistinguishable from "not chosen" on the receiving side.
		''' </summary>
		Private roomPickIdField As Integer
		
		Private createdOperatorField As String
		
		Private editOperatorField As String
		
		Private functionNameField As String
		
		Private functionTypeField As String
		
		''' <summary>
		''' A bare Integer code. This class defines no mapping or range check, so any Int32 value is
		''' accepted and sent as is.
		''' </summary>
		Private statusField As Integer
		
		Private roomIdField As String
		
		Private startTimestampField As System.Nullable(Of Date)
		
		Private endTimestampField As System.Nullable(Of Date)
		
		''' <summary>
		''' Setup and the following Breakdown are plain integers with no unit or sign check here.
		''' Negative values pass straight through.
		''' </summary>
		Private setupField As Integer
		
		Private breakdownField As Integer
		
		Private readerBoardField As String
		
		''' <summary>
		''' This head count is Nullable, whereas minGDelegateField two lines down is a plain
		''' Integer. An unknown estimate can be sent as nil, but the minimum always carries a
		''' number, 0 when unset.
		''' </summary>
		Private estDelegatesField As System.Nullable(Of Integer)
		
		Private minGDelegateField As Integer
		
		Private roomHireAnalCodeField As String
		
		Private chargeModeField As Integer
		
		Private ratePlanField As String
		
		''' <summary>
		''' Gross and net rates are separate Nullable decimals. Nothing here derives one from the
		''' other or checks that net does not exceed gross.
		''' </summary>
		Private grossRateField As System.Nullable(Of Decimal)
		
		Private netRateField As System.Nullable(Of Decimal)
		
		''' <summary>
		''' A plain Boolean, so False is sent when the caller never set it. XmlSerializer writes
		''' "true"/"false" and also accepts "1"/"0" when reading.
		''' </summary>
		Private isNoisyField As Boolean
		
		''' <summary>
		''' Typed as a Nullable Integer, not a Boolean, so the wire value is a number or nil.
		''' </summary>
		Private allowRoomMovesField As System.Nullable(Of Integer)
		
		Private isExclusiveField As Boolean
		
		Private layoutField As String
		
		Private creditLimitField As System.Nullable(Of Decimal)
		
		Private billingInstructionsField As String
		
		Private accomodationNotesField As String
		
		Private roomSetupNotesField As String
		
		Private equipmentNotesField As String
		
		Private foodAndBevNotesField As String
		
		''' <summary>
		''' A plain pass-through. Nothing in this class links this value to any CNBEventItem or
		''' checks that it refers to one.
		''' </summary>
		Public Property LinkedEventRef() As String
			Get
				Return Me.linkedEventRefField
			End Get
			Set
				Me.linkedEventRefField = value
			End Set
		End Property
		
		''' <summary>
		''' IsNullable=True on a Nullable(Of Date) makes XmlSerializer emit the element with
		''' xsi:nil="true" when the value is Nothing, instead of dropping it. When reading, nil
		''' becomes Nothing, while an empty element without nil cannot be parsed as a date and fails
		''' deserialization.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property CreatedTimestamp() As System.Nullable(Of Date)
			Get
				Return Me.createdTimestampField
			End Get
			Set
				Me.createdTimestampField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property EditTimestamp() As System.Nullable(Of Date)
			Get
				Return Me.editTimestampField
			End Get
			Set
				Me.editTimestampField = value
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
		
		Public Property RoomPickId() As Integer
			Get
				Return Me.roomPickIdField
			End Get
			Set
				Me.roomPickIdField = value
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
		
		Public Property EditOperator() As String
			Get
				Return Me.editOperatorField
			End Get
			Set
				Me.editOperatorField = value
			End Set
		End Property
		
		Public Property FunctionName() As String
			Get
				Return Me.functionNameField
			End Get
			Set
				Me.functionNameField = value
			End Set
		End Property
		
		Public Property FunctionType() As String
			Get
				Return Me.functionTypeField
			End Get
			Set
				Me.functionTypeField = value
			End Set
		End Property
		
		Public Property Status() As Integer
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property RoomId() As String
			Get
				Return Me.roomIdField
			End Get
			Set
				Me.roomIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The start and end timestamps are independent. No check enforces that EndTimestamp is
		''' after StartTimestamp, or that both are set together.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property StartTimestamp() As System.Nullable(Of Date)
			Get
				Return Me.startTimestampField
			End Get
			Set
				Me.startTimestampField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property EndTimestamp() As System.Nullable(Of Date)
			Get
				Return Me.endTimestampField
			End Get
			Set
				Me.endTimestampField = value
			End Set
		End Property
		
		Public Property Setup() As Integer
			Get
				Return Me.setupField
			End Get
			Set
				Me.setupField = value
			End Set
		End Property
		
		Public Property Breakdown() As Integer
			Get
				Return Me.breakdownField
			End Get
			Set
				Me.breakdownField = value
			End Set
		End Property
		
		Public Property ReaderBoard() As String
			Get
				Return Me.readerBoardField
			End Get
			Set
				Me.readerBoardField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property EstDelegates() As System.Nullable(Of Integer)
			Get
				Return Me.estDelegatesField
			End Get
			Set
				Me.estDelegatesField = value
			End Set
		End Property
		
		''' <summary>
		''' Being non-Nullable, this is always serialized. A message that omits the element leaves
		''' it at 0 after reading.
		''' </summary>
		Public Property MinGDelegate() As Integer
			Get
				Return Me.minGDelegateField
			End Get
			Set
				Me.minGDelegateField = value
			End Set
		End Property
		
		''' <summary>
		''' The element name is taken verbatim from this property name, so the exact spelling must
		''' be kept for the receiving side to match.
		''' </summary>
		Public Property RoomHireAnalCode() As String
			Get
				Return Me.roomHireAnalCodeField
			End Get
			Set
				Me.roomHireAnalCodeField = value
			End Set
		End Property
		
		Public Property ChargeMode() As Integer
			Get
				Return Me.chargeModeField
			End Get
			Set
				Me.chargeModeField = value
			End Set
		End Property
		
		Public Property RatePlan() As String
			Get
				Return Me.ratePlanField
			End Get
			Set
				Me.ratePlanField = value
			End Set
		End Property
		
		''' <summary>
		''' Nothing is sent as a nil element. A rate of 0D is a real value and is written as 0, so
		''' callers must use Nothing, not zero, to mean "no rate".
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property GrossRate() As System.Nullable(Of Decimal)
			Get
				Return Me.grossRateField
			End Get
			Set
				Me.grossRateField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property NetRate() As System.Nullable(Of Decimal)
			Get
				Return Me.netRateField
			End Get
			Set
				Me.netRateField = value
			End Set
		End Property
		
		Public Property IsNoisy() As Boolean
			Get
				Return Me.isNoisyField
			End Get
			Set
				Me.isNoisyField = value
			End Set
		End Property
		
		''' <summary>
		''' Nullable with IsNullable: three states reach the receiver, namely nil, 0 and any other
		''' integer.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property AllowRoomMoves() As System.Nullable(Of Integer)
			Get
				Return Me.allowRoomMovesField
			End Get
			Set
				Me.allowRoomMovesField = value
			End Set
		End Property
		
		Public Property IsExclusive() As Boolean
			Get
				Return Me.isExclusiveField
			End Get
			Set
				Me.isExclusiveField = value
			End Set
		End Property
		
		Public Property Layout() As String
			Get
				Return Me.layoutField
			End Get
			Set
				Me.layoutField = value
			End Set
		End Property
		
		''' <summary>
		''' As with the rates, Nothing and 0 are distinct on the wire. A limit of 0 is sent as a
		''' number, and Nothing as a nil element.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property CreditLimit() As System.Nullable(Of Decimal)
			Get
				Return Me.creditLimitField
			End Get
			Set
				Me.creditLimitField = value
			End Set
		End Property
		
		Public Property BillingInstructions() As String
			Get
				Return Me.billingInstructionsField
			End Get
			Set
				Me.billingInstructionsField = value
			End Set
		End Property
		
		''' <summary>
		''' The element name is this property name spelled exactly as here. Correcting the spelling
		''' would change the XML and break matching with the other side.
		''' </summary>
		Public Property AccomodationNotes() As String
			Get
				Return Me.accomodationNotesField
			End Get
			Set
				Me.accomodationNotesField = value
			End Set
		End Property
		
		Public Property RoomSetupNotes() As String
			Get
				Return Me.roomSetupNotesField
			End Get
			Set
				Me.roomSetupNotesField = value
			End Set
		End Property
		
		Public Property EquipmentNotes() As String
			Get
				Return Me.equipmentNotesField
			End Get
			Set
				Me.equipmentNotesField = value
			End Set
		End Property
		
		Public Property FoodAndBevNotes() As String
			Get
				Return Me.foodAndBevNotesField
			End Get
			Set
				Me.foodAndBevNotesField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Wrapper holding a list of function bookings. It exists so that a list can be a named XML
	''' type of its own.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class CNBFunctionItems
		
		Private functionItemsField() As CNBFunctionItem
		
		''' <summary>
		''' XmlSerializer writes this as a FunctionItems element containing one CNBFunctionItem
		''' element per entry. A Nothing array omits the wrapper element and an empty array writes
		''' it empty. The getter hands back the stored array itself, so editing its elements changes
		''' this object.
		''' </summary>
		Public Property FunctionItems() As CNBFunctionItem()
			Get
				Return Me.functionItemsField
			End Get
			Set
				Me.functionItemsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Holds one event record. Unlike CNBFunctionItem, its dates and money amounts are
	''' non-Nullable, so every one of them is always written even when never set.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class CNBEventItem
		
		''' <summary>
		''' A plain Date defaults to Date.MinValue. An event built without setting it serializes as
		''' 0001-01-01T00:00:00 rather than being left out.
		''' </summary>
		Private dateCreatedField As Date
		
		Private dateUpdatedField As Date
		
		Private createdByField As String
		
		Private updatedByField As String
		
		Private eventRefField As String
		
		Private eventNameField As String
		
		''' <summary>
		''' StartDate and EndDate are independent fields. Nothing here orders them or requires
		''' EndDate to be on or after StartDate.
		''' </summary>
		Private startDateField As Date
		
		Private endDateField As Date
		
		Private eventTypeCodeField As String
		
		''' <summary>
		''' A bare integer code with no mapping defined here. The default is 0.
		''' </summary>
		Private eventStatusCodeField As Integer
		
		Private contactRefField As String
		
		Private contactOnSiteField As String
		
		Private coordinatorRefField As String
		
		Private ledgerRefField As String
		
		Private companyRefField As String
		
		Private agentRefField As String
		
		Private sourceRefField As String
		
		Private agentCommissionRuleField As String
		
		''' <summary>
		''' The only Nullable field in this class, so an unknown head count can be sent as nil while
		''' every other value type always carries a value.
		''' </summary>
		Private delegatesField As System.Nullable(Of Integer)
		
		''' <summary>
		''' This and the next two decimals default to 0 and are always serialized. They are stored
		''' independently, and nothing here computes one from the others or keeps them consistent.
		''' </summary>
		Private forecastRevenueField As Decimal
		
		Private priceField As Decimal
		
		Private bookedToDateField As Decimal
		
		Private marketSourceCodeField As String
		
		Private mediaSourceCodeField As String
		
		Private readerBoardField As String
		
		Private internalNotesField As String
		
		Private customNotes1Field As String
		
		Private customNotes2Field As String
		
		Private customNotes3Field As String
		
		Private eventNotesField As String
		
		''' <summary>
		''' Because the type is Date and not Nullable, a missing or empty element on input cannot
		''' represent "no date". An empty element fails to parse, and an absent one leaves
		''' Date.MinValue.
		''' </summary>
		Public Property DateCreated() As Date
			Get
				Return Me.dateCreatedField
			End Get
			Set
				Me.dateCreatedField = value
			End Set
		End Property
		
		Public Property DateUpdated() As Date
			Get
				Return Me.dateUpdatedField
			End Get
			Set
				Me.dateUpdatedField = value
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
		
		Public Property UpdatedBy() As String
			Get
				Return Me.updatedByField
			End Get
			Set
				Me.updatedByField = value
			End Set
		End Property
		
		Public Property EventRef() As String
			Get
				Return Me.eventRefField
			End Get
			Set
				Me.eventRefField = value
			End Set
		End Property
		
		Public Property EventName() As String
			Get
				Return Me.eventNameField
			End Get
			Set
				Me.eventNameField = value
			End Set
		End Property
		
		Public Property StartDate() As Date
			Get
				Return Me.startDateField
			End Get
			Set
				Me.startDateField = value
			End Set
		End Property
		
		Public Property EndDate() As Date
			Get
				Return Me.endDateField
			End Get
			Set
				Me.endDateField = value
			End Set
		End Property
		
		Public Property EventTypeCode() As String
			Get
				Return Me.eventTypeCodeField
			End Get
			Set
				Me.eventTypeCodeField = value
			End Set
		End Property
		
		Public Property EventStatusCode() As Integer
			Get
				Return Me.eventStatusCodeField
			End Get
			Set
				Me.eventStatusCodeField = value
			End Set
		End Property
		
		Public Property ContactRef() As String
			Get
				Return Me.contactRefField
			End Get
			Set
				Me.contactRefField = value
			End Set
		End Property
		
		Public Property ContactOnSite() As String
			Get
				Return Me.contactOnSiteField
			End Get
			Set
				Me.contactOnSiteField = value
			End Set
		End Property
		
		Public Property CoordinatorRef() As String
			Get
				Return Me.coordinatorRefField
			End Get
			Set
				Me.coordinatorRefField = value
			End Set
		End Property
		
		Public Property LedgerRef() As String
			Get
				Return Me.ledgerRefField
			End Get
			Set
				Me.ledgerRefField = value
			End Set
		End Property
		
		Public Property CompanyRef() As String
			Get
				Return Me.companyRefField
			End Get
			Set
				Me.companyRefField = value
			End Set
		End Property
		
		Public Property AgentRef() As String
			Get
				Return Me.agentRefField
			End Get
			Set
				Me.agentRefField = value
			End Set
		End Property
		
		Public Property SourceRef() As String
			Get
				Return Me.sourceRefField
			End Get
			Set
				Me.sourceRefField = value
			End Set
		End Property
		
		Public Property AgentCommissionRule() As String
			Get
				Return Me.agentCommissionRuleField
			End Get
			Set
				Me.agentCommissionRuleField = value
			End Set
		End Property
		
		''' <summary>
		''' IsNullable makes Nothing go out as an xsi:nil element, matching the nullable fields of
		''' CNBFunctionItem.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Delegates() As System.Nullable(Of Integer)
			Get
				Return Me.delegatesField
			End Get
			Set
				Me.delegatesField = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal values are written culture-invariantly with a '.' separator and keep their
		''' scale. For example, 1234.50D is written as 1234.50 regardless of the machine's regional
		''' settings.
		''' </summary>
		Public Property ForecastRevenue() As Decimal
			Get
				Return Me.forecastRevenueField
			End Get
			Set
				Me.forecastRevenueField = value
			End Set
		End Property
		
		Public Property Price() As Decimal
			Get
				Return Me.priceField
			End Get
			Set
				Me.priceField = value
			End Set
		End Property
		
		Public Property BookedToDate() As Decimal
			Get
				Return Me.bookedToDateField
			End Get
			Set
				Me.bookedToDateField = value
			End Set
		End Property
		
		Public Property MarketSourceCode() As String
			Get
				Return Me.marketSourceCodeField
			End Get
			Set
				Me.marketSourceCodeField = value
			End Set
		End Property
		
		Public Property MediaSourceCode() As String
			Get
				Return Me.mediaSourceCodeField
			End Get
			Set
				Me.mediaSourceCodeField = value
			End Set
		End Property
		
		''' <summary>
		''' Both this class and CNBFunctionItem have a ReaderBoard string. They are separate values,
		''' and nothing here copies one into the other.
		''' </summary>
		Public Property ReaderBoard() As String
			Get
				Return Me.readerBoardField
			End Get
			Set
				Me.readerBoardField = value
			End Set
		End Property
		
		Public Property InternalNotes() As String
			Get
				Return Me.internalNotesField
			End Get
			Set
				Me.internalNotesField = value
			End Set
		End Property
		
		Public Property CustomNotes1() As String
			Get
				Return Me.customNotes1Field
			End Get
			Set
				Me.customNotes1Field = value
			End Set
		End Property
		
		Public Property CustomNotes2() As String
			Get
				Return Me.customNotes2Field
			End Get
			Set
				Me.customNotes2Field = value
			End Set
		End Property
		
		Public Property CustomNotes3() As String
			Get
				Return Me.customNotes3Field
			End Get
			Set
				Me.customNotes3Field = value
			End Set
		End Property
		
		Public Property EventNotes() As String
			Get
				Return Me.eventNotesField
			End Get
			Set
				Me.eventNotesField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Wrapper holding a list of CNBEventItem records, with the same array conventions as
	''' CNBFunctionItems.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class CNBEventItems
		
		Private eventItemsField() As CNBEventItem
		
		''' <summary>
		''' The element is named EventItems, and each entry becomes a CNBEventItem child. The array
		''' is returned by reference, not copied.
		''' </summary>
		Public Property EventItems() As CNBEventItem()
			Get
				Return Me.eventItemsField
			End Get
			Set
				Me.eventItemsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Holds one dated row of a group room block: a room type on one BlockDate with guest counts
	''' and projected revenue. Every value-type field is non-Nullable, so each row always carries
	''' all numbers and dates.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class GroupRoomBlockAllotment
		
		''' <summary>
		''' Nothing in this class checks that this GroupRef equals the GroupRef of the
		''' GroupRoomBlockHeader whose allotments contain it. Callers filling both must keep them in
		''' step themselves.
		''' </summary>
		Private groupRefField As String
		
		Private blockRefField As String
		
		Private blockIdField As Integer
		
		Private blockRoomTypeField As String
		
		Private blockCreatedTimestampField As Date
		
		Private blockCreatedOperatorField As String
		
		Private blockEditTimestampField As Date
		
		Private blockEditOperatorField As String
		
		''' <summary>
		''' A plain Date, so an unset row goes out dated 0001-01-01. The class does not check that
		''' the date lies inside the header's BeginDate–EndDate range.
		''' </summary>
		Private blockDateField As Date
		
		''' <summary>
		''' Adult, child and infant counts are separate integers with no non-negative check.
		''' BlockValue is not computed from them here.
		''' </summary>
		Private blockAdultsField As Integer
		
		Private blockChildrenField As Integer
		
		Private blockInfantsField As Integer
		
		Private blockValueField As Integer
		
		''' <summary>
		''' Revenue is kept as gross/nett pairs for accommodation, food and beverage, and other.
		''' Each is set independently, so, for example, AccomGross 100 with AccomNett 120 is stored
		''' without complaint.
		''' </summary>
		Private projectedRevenueAccomGrossField As Decimal
		
		Private projectedRevenueAccomNettField As Decimal
		
		Private projectedRevenueFBGrossField As Decimal
		
		Private projectedRevenueFBNettField As Decimal
		
		Private projectedRevenueOtherGrossField As Decimal
		
		Private projectedRevenueOtherNettField As Decimal
		
		Public Property GroupRef() As String
			Get
				Return Me.groupRefField
			End Get
			Set
				Me.groupRefField = value
			End Set
		End Property
		
		Public Property BlockRef() As String
			Get
				Return Me.blockRefField
			End Get
			Set
				Me.blockRefField = value
			End Set
		End Property
		
		Public Property BlockId() As Integer
			Get
				Return Me.blockIdField
			End Get
			Set
				Me.blockIdField = value
			End Set
		End Property
		
		Public Property BlockRoomType() As String
			Get
				Return Me.blockRoomTypeField
			End Get
			Set
				Me.blockRoomTypeField = value
			End Set
		End Property
		
		Public Property BlockCreatedTimestamp() As Date
			Get
				Return Me.blockCreatedTimestampField
			End Get
			Set
				Me.blockCreatedTimestampField = value
			End Set
		End Property
		
		Public Property BlockCreatedOperator() As String
			Get
				Return Me.blockCreatedOperatorField
			End Get
			Set
				Me.blockCreatedOperatorField = value
			End Set
		End Property
		
		Public Property BlockEditTimestamp() As Date
			Get
				Return Me.blockEditTimestampField
			End Get
			Set
				Me.blockEditTimestampField = value
			End Set
		End Property
		
		Public Property BlockEditOperator() As String
			Get
				Return Me.blockEditOperatorField
			End Get
			Set
				Me.blockEditOperatorField = value
			End Set
		End Property
		
		Public Property BlockDate() As Date
			Get
				Return Me.blockDateField
			End Get
			Set
				Me.blockDateField = value
			End Set
		End Property
		
		Public Property BlockAdults() As Integer
			Get
				Return Me.blockAdultsField
			End Get
			Set
				Me.blockAdultsField = value
			End Set
		End Property
		
		Public Property BlockChildren() As Integer
			Get
				Return Me.blockChildrenField
			End Get
			Set
				Me.blockChildrenField = value
			End Set
		End Property
		
		Public Property BlockInfants() As Integer
			Get
				Return Me.blockInfantsField
			End Get
			Set
				Me.blockInfantsField = value
			End Set
		End Property
		
		Public Property BlockValue() As Integer
			Get
				Return Me.blockValueField
			End Get
			Set
				Me.blockValueField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueAccomGross() As Decimal
			Get
				Return Me.projectedRevenueAccomGrossField
			End Get
			Set
				Me.projectedRevenueAccomGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueAccomNett() As Decimal
			Get
				Return Me.projectedRevenueAccomNettField
			End Get
			Set
				Me.projectedRevenueAccomNettField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueFBGross() As Decimal
			Get
				Return Me.projectedRevenueFBGrossField
			End Get
			Set
				Me.projectedRevenueFBGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueFBNett() As Decimal
			Get
				Return Me.projectedRevenueFBNettField
			End Get
			Set
				Me.projectedRevenueFBNettField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueOtherGross() As Decimal
			Get
				Return Me.projectedRevenueOtherGrossField
			End Get
			Set
				Me.projectedRevenueOtherGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueOtherNett() As Decimal
			Get
				Return Me.projectedRevenueOtherNettField
			End Get
			Set
				Me.projectedRevenueOtherNettField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Wrapper holding the allotment rows of one group block. GroupRoomBlockHeader owns one of
	''' these through its GroupRoomBlockAllotments property.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class GroupRoomBlockAllotments
		
		Private itemsField() As GroupRoomBlockAllotment
		
		''' <summary>
		''' Serialized as an Items element containing GroupRoomBlockAllotment children. Under a
		''' header, the path is GroupRoomBlockAllotments → Items → GroupRoomBlockAllotment.
		''' </summary>
		Public Property Items() As GroupRoomBlockAllotment()
			Get
				Return Me.itemsField
			End Get
			Set
				Me.itemsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Holds one group room block: its audit trail, cancellation data, linked profile references,
	''' date range, package/rate fields, revenue totals, and the nested per-date allotments. The
	''' header totals are not summed from the allotment rows here; both are stored as given.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class GroupRoomBlockHeader
		
		Private groupRefField As String
		
		Private createdTimestampField As Date
		
		Private createdOperatorField As String
		
		''' <summary>
		''' The field and its property use the lower-case "t" spelling, and the XML element name
		''' follows the property exactly. Since XML names are case-sensitive, this element differs
		''' from the EditTimestamp elements of the other classes.
		''' </summary>
		Private edittimestampField As Date
		
		Private editOperatorField As String
		
		''' <summary>
		''' Non-Nullable like the other dates here, so a block that was never cancelled still
		''' serializes a CancelTimestamp, as 0001-01-01T00:00:00 unless set.
		''' </summary>
		Private cancelTimestampField As Date
		
		Private cancelOperatorField As String
		
		Private cancelRefField As String
		
		Private cRSTag1Field As String
		
		Private cRSTag2Field As Integer
		
		Private gATypeField As Integer
		
		Private gAStatusField As Integer
		
		Private gADescriptionField As String
		
		Private contactProfileRefField As String
		
		Private companyRefField As String
		
		Private agentRefField As String
		
		Private sourceRefField As String
		
		Private defMarketSegmentCodeField As String
		
		Private defMediaSourceCodeField As String
		
		''' <summary>
		''' BeginDate and EndDate are not validated against each other or against the BlockDate of
		''' the allotment rows.
		''' </summary>
		Private beginDateField As Date
		
		Private endDateField As Date
		
		Private packageCodeField As String
		
		Private bWIdField As String
		
		Private bWNameField As String
		
		Private bWTypeField As Integer
		
		Private bWRatePlanCodeField As String
		
		Private bWLeadIdField As String
		
		''' <summary>
		''' The element name keeps this exact casing, with a lower-case "c" in "channel".
		''' </summary>
		Private bWBookingchannelField As Integer
		
		Private projectedRevenueAccomGrossField As Decimal
		
		Private projectedRevenueAccomNettField As Decimal
		
		Private projectedRevenueFBGrossField As Decimal
		
		Private projectedRevenueFBNettField As Decimal
		
		Private projectedRevenueOtherGrossField As Decimal
		
		Private projectedRevenueOtherNettField As Decimal
		
		''' <summary>
		''' Starts as Nothing. If it is never assigned, the header serializes with no allotments
		''' element at all, and a reader gets Nothing rather than an empty wrapper.
		''' </summary>
		Private groupRoomBlockAllotmentsField As GroupRoomBlockAllotments
		
		Public Property GroupRef() As String
			Get
				Return Me.groupRefField
			End Get
			Set
				Me.groupRefField = value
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
		
		Public Property CreatedOperator() As String
			Get
				Return Me.createdOperatorField
			End Get
			Set
				Me.createdOperatorField = value
			End Set
		End Property
		
		''' <summary>
		''' The lower-case "t" must stay, or the element name on the wire changes.
		''' </summary>
		Public Property Edittimestamp() As Date
			Get
				Return Me.edittimestampField
			End Get
			Set
				Me.edittimestampField = value
			End Set
		End Property
		
		Public Property EditOperator() As String
			Get
				Return Me.editOperatorField
			End Get
			Set
				Me.editOperatorField = value
			End Set
		End Property
		
		Public Property CancelTimestamp() As Date
			Get
				Return Me.cancelTimestampField
			End Get
			Set
				Me.cancelTimestampField = value
			End Set
		End Property
		
		Public Property CancelOperator() As String
			Get
				Return Me.cancelOperatorField
			End Get
			Set
				Me.cancelOperatorField = value
			End Set
		End Property
		
		Public Property CancelRef() As String
			Get
				Return Me.cancelRefField
			End Get
			Set
				Me.cancelRefField = value
			End Set
		End Property
		
		Public Property CRSTag1() As String
			Get
				Return Me.cRSTag1Field
			End Get
			Set
				Me.cRSTag1Field = value
			End Set
		End Property
		
		Public Property CRSTag2() As Integer
			Get
				Return Me.cRSTag2Field
			End Get
			Set
				Me.cRSTag2Field = value
			End Set
		End Property
		
		Public Property GAType() As Integer
			Get
				Return Me.gATypeField
			End Get
			Set
				Me.gATypeField = value
			End Set
		End Property
		
		Public Property GAStatus() As Integer
			Get
				Return Me.gAStatusField
			End Get
			Set
				Me.gAStatusField = value
			End Set
		End Property
		
		Public Property GADescription() As String
			Get
				Return Me.gADescriptionField
			End Get
			Set
				Me.gADescriptionField = value
			End Set
		End Property
		
		Public Property ContactProfileRef() As String
			Get
				Return Me.contactProfileRefField
			End Get
			Set
				Me.contactProfileRefField = value
			End Set
		End Property
		
		Public Property CompanyRef() As String
			Get
				Return Me.companyRefField
			End Get
			Set
				Me.companyRefField = value
			End Set
		End Property
		
		Public Property AgentRef() As String
			Get
				Return Me.agentRefField
			End Get
			Set
				Me.agentRefField = value
			End Set
		End Property
		
		Public Property SourceRef() As String
			Get
				Return Me.sourceRefField
			End Get
			Set
				Me.sourceRefField = value
			End Set
		End Property
		
		Public Property DefMarketSegmentCode() As String
			Get
				Return Me.defMarketSegmentCodeField
			End Get
			Set
				Me.defMarketSegmentCodeField = value
			End Set
		End Property
		
		Public Property DefMediaSourceCode() As String
			Get
				Return Me.defMediaSourceCodeField
			End Get
			Set
				Me.defMediaSourceCodeField = value
			End Set
		End Property
		
		Public Property BeginDate() As Date
			Get
				Return Me.beginDateField
			End Get
			Set
				Me.beginDateField = value
			End Set
		End Property
		
		Public Property EndDate() As Date
			Get
				Return Me.endDateField
			End Get
			Set
				Me.endDateField = value
			End Set
		End Property
		
		Public Property PackageCode() As String
			Get
				Return Me.packageCodeField
			End Get
			Set
				Me.packageCodeField = value
			End Set
		End Property
		
		Public Property BWId() As String
			Get
				Return Me.bWIdField
			End Get
			Set
				Me.bWIdField = value
			End Set
		End Property
		
		Public Property BWName() As String
			Get
				Return Me.bWNameField
			End Get
			Set
				Me.bWNameField = value
			End Set
		End Property
		
		Public Property BWType() As Integer
			Get
				Return Me.bWTypeField
			End Get
			Set
				Me.bWTypeField = value
			End Set
		End Property
		
		Public Property BWRatePlanCode() As String
			Get
				Return Me.bWRatePlanCodeField
			End Get
			Set
				Me.bWRatePlanCodeField = value
			End Set
		End Property
		
		Public Property BWLeadId() As String
			Get
				Return Me.bWLeadIdField
			End Get
			Set
				Me.bWLeadIdField = value
			End Set
		End Property
		
		Public Property BWBookingchannel() As Integer
			Get
				Return Me.bWBookingchannelField
			End Get
			Set
				Me.bWBookingchannelField = value
			End Set
		End Property
		
		''' <summary>
		''' These header totals sit alongside the same-named fields on each GroupRoomBlockAllotment.
		''' For example, two rows of AccomGross 50 do not make this 100 unless the caller sets it.
		''' </summary>
		Public Property ProjectedRevenueAccomGross() As Decimal
			Get
				Return Me.projectedRevenueAccomGrossField
			End Get
			Set
				Me.projectedRevenueAccomGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueAccomNett() As Decimal
			Get
				Return Me.projectedRevenueAccomNettField
			End Get
			Set
				Me.projectedRevenueAccomNettField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueFBGross() As Decimal
			Get
				Return Me.projectedRevenueFBGrossField
			End Get
			Set
				Me.projectedRevenueFBGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueFBNett() As Decimal
			Get
				Return Me.projectedRevenueFBNettField
			End Get
			Set
				Me.projectedRevenueFBNettField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueOtherGross() As Decimal
			Get
				Return Me.projectedRevenueOtherGrossField
			End Get
			Set
				Me.projectedRevenueOtherGrossField = value
			End Set
		End Property
		
		Public Property ProjectedRevenueOtherNett() As Decimal
			Get
				Return Me.projectedRevenueOtherNettField
			End Get
			Set
				Me.projectedRevenueOtherNettField = value
			End Set
		End Property
		
		''' <summary>
		''' The property shares its name with its type, which Visual Basic permits. The element is
		''' written as GroupRoomBlockAllotments, containing an Items element.
		''' </summary>
		Public Property GroupRoomBlockAllotments() As GroupRoomBlockAllotments
			Get
				Return Me.groupRoomBlockAllotmentsField
			End Get
			Set
				Me.groupRoomBlockAllotmentsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Wrapper holding a list of group block headers, serialized as an Items element of
	''' GroupRoomBlockHeader children. Each header in turn nests its own allotments.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class GroupRoomBlockHeaders
		
		Private itemsField() As GroupRoomBlockHeader
		
		Public Property Items() As GroupRoomBlockHeader()
			Get
				Return Me.itemsField
			End Get
			Set
				Me.itemsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Holds one feedback entry attached to a profile. It has an integer id, a link triple
	''' (LinkedTo, LinkRef, LinkSubRef), classification integers, free-text description and
	''' resolution, two flags, and create/edit audit fields.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class ProfilesFeedbackItem
		
		''' <summary>
		''' Defaults to 0. Nothing here assigns or checks uniqueness, so two entries built without
		''' an id both serialize as 0.
		''' </summary>
		Private idField As Integer
		
		Private profileRefField As String
		
		''' <summary>
		''' LinkedTo, linkRefField and linkSubRefField are stored independently. No check requires
		''' LinkRef to be set when LinkedTo is non-zero.
		''' </summary>
		Private linkedToField As Integer
		
		Private linkRefField As String
		
		Private linkSubRefField As Integer
		
		Private typeField As Integer
		
		Private priorityField As Integer
		
		Private severityField As Integer
		
		Private descriptionField As String
		
		Private resolutionField As String
		
		''' <summary>
		''' Resolved is a plain Boolean and not tied to Resolution. An entry can be Resolved=True
		''' with Resolution Nothing, or the reverse.
		''' </summary>
		Private resolvedField As Boolean
		
		Private rFlagField As Boolean
		
		''' <summary>
		''' Plain Date fields, so both audit timestamps are always written, as Date.MinValue when
		''' unset, unlike the Nullable timestamps of CNBFunctionItem.
		''' </summary>
		Private createdTimestampField As Date
		
		Private createdOperatorField As String
		
		Private editTimestampField As Date
		
		Private editOperatorField As String
		
		Public Property Id() As Integer
			Get
				Return Me.idField
			End Get
			Set
				Me.idField = value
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
		
		Public Property LinkedTo() As Integer
			Get
				Return Me.linkedToField
			End Get
			Set
				Me.linkedToField = value
			End Set
		End Property
		
		Public Property LinkRef() As String
			Get
				Return Me.linkRefField
			End Get
			Set
				Me.linkRefField = value
			End Set
		End Property
		
		Public Property LinkSubRef() As Integer
			Get
				Return Me.linkSubRefField
			End Get
			Set
				Me.linkSubRefField = value
			End Set
		End Property
		
		''' <summary>
		''' A property named Type is allowed in Visual Basic and serializes as a Type element
		''' holding an integer.
		''' </summary>
		Public Property Type() As Integer
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		Public Property Priority() As Integer
			Get
				Return Me.priorityField
			End Get
			Set
				Me.priorityField = value
			End Set
		End Property
		
		Public Property Severity() As Integer
			Get
				Return Me.severityField
			End Get
			Set
				Me.severityField = value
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
		
		Public Property Resolution() As String
			Get
				Return Me.resolutionField
			End Get
			Set
				Me.resolutionField = value
			End Set
		End Property
		
		Public Property Resolved() As Boolean
			Get
				Return Me.resolvedField
			End Get
			Set
				Me.resolvedField = value
			End Set
		End Property
		
		Public Property RFlag() As Boolean
			Get
				Return Me.rFlagField
			End Get
			Set
				Me.rFlagField = value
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
		
		Public Property CreatedOperator() As String
			Get
				Return Me.createdOperatorField
			End Get
			Set
				Me.createdOperatorField = value
			End Set
		End Property
		
		Public Property EditTimestamp() As Date
			Get
				Return Me.editTimestampField
			End Get
			Set
				Me.editTimestampField = value
			End Set
		End Property
		
		Public Property EditOperator() As String
			Get
				Return Me.editOperatorField
			End Get
			Set
				Me.editOperatorField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Wrapper holding a list of profile feedback entries.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
	Public Class ProfilesFeedbackItems
		
		''' <summary>
		''' The field and property carry a "1" suffix so their name differs from the class name,
		''' while the XmlArray attribute below restores the element name.
		''' </summary>
		Private profilesFeedbackItems1Field() As ProfilesFeedbackItem
		
		''' <summary>
		''' XmlArray fixes the wrapper element name as ProfilesFeedbackItems, so renaming the
		''' property leaves the XML unchanged and only editing this attribute alters it. Entries are
		''' written as ProfilesFeedbackItem children.
		''' </summary>
		<System.Xml.Serialization.XmlArrayAttribute("ProfilesFeedbackItems")>  _
		Public Property ProfilesFeedbackItems1() As ProfilesFeedbackItem()
			Get
				Return Me.profilesFeedbackItems1Field
			End Get
			Set
				Me.profilesFeedbackItems1Field = value
			End Set
		End Property
	End Class
	
End Namespace
