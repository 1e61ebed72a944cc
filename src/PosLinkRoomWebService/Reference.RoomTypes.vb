' Holds the data types a SOAP web service client exchanges with its service, and the completion
' arguments that carry those types back from asynchronous calls. Each result class keeps private
' backing fields behind plain read/write properties. The XmlSerializer maps each public property
' to an XML element of the same name, in the namespace given by XmlTypeAttribute. Booking data
' comes in two shapes: two result classes carry arrays of cRoomBookingInfo, while
' cGetRoomAccountsResult puts one booking's fields next to an array of cRoomTransactionInfo.
' Completion arguments are read through Result, which rethrows any stored error or cancellation
' before casting the first stored return value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkRoomWebService
    
    ''' <summary>
    ''' Reports a service check: a version string, a status code and text for each of company and
    ''' location, and a credentials flag. XmlSerializer binds only elements in the namespace named
    ''' here, so response elements in any other namespace are skipped and the matching properties
    ''' keep their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cServiceTestResult
        
        ''' <summary>
        ''' Nothing until the serializer or a caller sets it, so string consumers should allow for
        ''' Nothing as well as empty text.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' Paired with m_szCompanyErrorField: the enum carries the status and the string carries
        ''' its text. Neither field constrains the other, so a caller may see a status with no text.
        ''' </summary>
        Private m_eCompanyErrorField As eNumErrorStatus
        
        Private m_szCompanyErrorField As String
        
        ''' <summary>
        ''' Uses the same eNumErrorStatus type as the company status, so one handler can evaluate
        ''' both results the same way.
        ''' </summary>
        Private m_eLocationErrorField As eNumErrorStatus
        
        Private m_szLocationErrorField As String
        
        ''' <summary>
        ''' A Boolean cannot be missing, so an absent element deserializes as False and looks the
        ''' same as a reply that reports invalid credentials.
        ''' </summary>
        Private m_bWebServiceCredentialsValidField As Boolean
        
        ''' <summary>
        ''' The property name is the XML element name on the wire. Renaming it without also changing
        ''' the service contract makes that element go unread and leaves the value at its default.
        ''' </summary>
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                Me.m_szVersionField = Value
            End Set
        End Property
        
        Public Property m_eCompanyError() As eNumErrorStatus
            Get
                Return Me.m_eCompanyErrorField
            End Get
            Set
                Me.m_eCompanyErrorField = Value
            End Set
        End Property
        
        Public Property m_szCompanyError() As String
            Get
                Return Me.m_szCompanyErrorField
            End Get
            Set
                Me.m_szCompanyErrorField = Value
            End Set
        End Property
        
        Public Property m_eLocationError() As eNumErrorStatus
            Get
                Return Me.m_eLocationErrorField
            End Get
            Set
                Me.m_eLocationErrorField = Value
            End Set
        End Property
        
        Public Property m_szLocationError() As String
            Get
                Return Me.m_szLocationErrorField
            End Get
            Set
                Me.m_szLocationErrorField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Get and Set only pass the backing field through. No validation happens here, so any rule
        ''' about valid credentials is enforced elsewhere.
        ''' </summary>
        Public Property m_bWebServiceCredentialsValid() As Boolean
            Get
                Return Me.m_bWebServiceCredentialsValidField
            End Get
            Set
                Me.m_bWebServiceCredentialsValidField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of a single room lookup: a room status, error text, a room description and the
    ''' bookings on that room.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cGetRoomInfoResult
        
        ''' <summary>
        ''' Typed as eNumRoomStatus, not the eNumErrorStatus used by the service check, so
        ''' room-lookup results and service-check results need separate status handling.
        ''' </summary>
        Private m_eErrorCodeField As eNumRoomStatus
        
        Private m_szErrorField As String
        
        Private m_szRoomDescriptionField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned, so a caller must test for Nothing before looping over it.
        ''' The serializer writes the array as one wrapper element with a child element for each
        ''' booking.
        ''' </summary>
        Private m_arrBookingsField() As cRoomBookingInfo
        
        Public Property m_eErrorCode() As eNumRoomStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
        
        Public Property m_szRoomDescription() As String
            Get
                Return Me.m_szRoomDescriptionField
            End Get
            Set
                Me.m_szRoomDescriptionField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself, so changing an element through this property also
        ''' changes what this result holds.
        ''' </summary>
        Public Property m_arrBookings() As cRoomBookingInfo()
            Get
                Return Me.m_arrBookingsField
            End Get
            Set
                ' Stores the caller's array reference without copying it, so later edits to that
                ' array show through this property.
                Me.m_arrBookingsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One booking entry, shared by the room lookup and the checked-in rooms list. Both results
    ''' therefore deserialize bookings through this single type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cRoomBookingInfo
        
        ''' <summary>
        ''' A 64-bit value that defaults to 0 when its element is absent. A 0 reference cannot be
        ''' told apart from a missing one.
        ''' </summary>
        Private m_lBookingRefField As Long
        
        Private m_lCustomerNoField As Long
        
        Private m_szGuestNameField As String
        
        ''' <summary>
        ''' Decimal holds base-10 amounts exactly. For example, adding 0.10 and 0.20 gives exactly
        ''' 0.30, whereas Double gives 0.30000000000000004. That keeps balances exact through
        ''' additions.
        ''' </summary>
        Private m_dBalanceField As Decimal
        
        ''' <summary>
        ''' Defaults to False when absent, so a booking missing this element reads as one that does
        ''' not allow posting.
        ''' </summary>
        Private m_bAllowPostingField As Boolean
        
        ''' <summary>
        ''' Carried on each booking, so a list with several bookings can name a different room for
        ''' each entry without needing an outer room field.
        ''' </summary>
        Private m_lRoomNoField As Long
        
        Public Property m_lBookingRef() As Long
            Get
                Return Me.m_lBookingRefField
            End Get
            Set
                Me.m_lBookingRefField = Value
            End Set
        End Property
        
        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = Value
            End Set
        End Property
        
        Public Property m_szGuestName() As String
            Get
                Return Me.m_szGuestNameField
            End Get
            Set
                Me.m_szGuestNameField = Value
            End Set
        End Property
        
        Public Property m_dBalance() As Decimal
            Get
                Return Me.m_dBalanceField
            End Get
            Set
                Me.m_dBalanceField = Value
            End Set
        End Property
        
        Public Property m_bAllowPosting() As Boolean
            Get
                Return Me.m_bAllowPostingField
            End Get
            Set
                Me.m_bAllowPostingField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other properties, this is a direct pass-through. It exists so the
        ''' XmlSerializer, which reads and writes public properties, can see the private field.
        ''' </summary>
        Public Property m_lRoomNo() As Long
            Get
                Return Me.m_lRoomNoField
            End Get
            Set
                Me.m_lRoomNoField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same status, error text and bookings array as cGetRoomInfoResult but without a room
    ''' description, since the list can span several rooms through each booking's m_lRoomNo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cGetCheckedInRoomsResult
        
        Private m_eErrorCodeField As eNumRoomStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the reply has no bookings element. Callers iterating over checked-in rooms
        ''' need the same Nothing check as for the single-room lookup.
        ''' </summary>
        Private m_arrBookingsField() As cRoomBookingInfo
        
        Public Property m_eErrorCode() As eNumRoomStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
        
        Public Property m_arrBookings() As cRoomBookingInfo()
            Get
                Return Me.m_arrBookingsField
            End Get
            Set
                Me.m_arrBookingsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One account line for a room: when it happened, where, on which terminal, its value, a type
    ''' code and a description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cRoomTransactionInfo
        
        ''' <summary>
        ''' Date is a value type, so an absent element leaves Date.MinValue rather than Nothing.
        ''' Code that sorts or filters by date should treat that value as unset.
        ''' </summary>
        Private m_dtDateField As Date
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Declared as a 64-bit Long, so assigning a value from a 32-bit field widens it without
        ''' loss.
        ''' </summary>
        Private m_iTerminalField As Long
        
        ''' <summary>
        ''' Kept as Decimal like the booking balances, so totals summed from these lines keep their
        ''' cents exact.
        ''' </summary>
        Private m_SalValueField As Decimal
        
        ''' <summary>
        ''' Declared as Long. The type code's meanings live outside this class, so nothing here
        ''' limits its range.
        ''' </summary>
        Private m_iSaleTypeField As Long
        
        Private m_szDescField As String
        
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = Value
            End Set
        End Property
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = Value
            End Set
        End Property
        
        Public Property m_iTerminal() As Long
            Get
                Return Me.m_iTerminalField
            End Get
            Set
                Me.m_iTerminalField = Value
            End Set
        End Property
        
        Public Property m_SalValue() As Decimal
            Get
                Return Me.m_SalValueField
            End Get
            Set
                Me.m_SalValueField = Value
            End Set
        End Property
        
        Public Property m_iSaleType() As Long
            Get
                Return Me.m_iSaleTypeField
            End Get
            Set
                Me.m_iSaleTypeField = Value
            End Set
        End Property
        
        Public Property m_szDesc() As String
            Get
                Return Me.m_szDescField
            End Get
            Set
                Me.m_szDescField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account view of one room. It puts a single booking's reference, customer, guest name,
    ''' posting flag and balance at the top level, next to the room's transaction list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cGetRoomAccountsResult
        
        Private m_eErrorCodeField As eNumRoomStatus
        
        Private m_szErrorField As String
        
        Private m_szRoomDescriptionField As String
        
        ''' <summary>
        ''' Array of transaction lines, Nothing until set. The serializer writes each item as a
        ''' child element named after cRoomTransactionInfo.
        ''' </summary>
        Private m_arrTransactionsField() As cRoomTransactionInfo
        
        ''' <summary>
        ''' Same meaning and default as m_lBookingRef on cRoomBookingInfo. Here it appears once per
        ''' result instead of once per array item.
        ''' </summary>
        Private m_lBookingRefField As Long
        
        Private m_lCustomerNoField As Long
        
        Private m_szGuestNameField As String
        
        Private m_bAllowPostingField As Boolean
        
        ''' <summary>
        ''' Balance at the result level. Nothing in this class ties it to the sum of
        ''' m_arrTransactions, so the two can differ.
        ''' </summary>
        Private m_dBalanceField As Decimal
        
        Public Property m_eErrorCode() As eNumRoomStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
        
        Public Property m_szRoomDescription() As String
            Get
                Return Me.m_szRoomDescriptionField
            End Get
            Set
                Me.m_szRoomDescriptionField = Value
            End Set
        End Property
        
        Public Property m_arrTransactions() As cRoomTransactionInfo()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = Value
            End Set
        End Property
        
        Public Property m_lBookingRef() As Long
            Get
                Return Me.m_lBookingRefField
            End Get
            Set
                Me.m_lBookingRefField = Value
            End Set
        End Property
        
        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = Value
            End Set
        End Property
        
        Public Property m_szGuestName() As String
            Get
                Return Me.m_szGuestNameField
            End Get
            Set
                Me.m_szGuestNameField = Value
            End Set
        End Property
        
        Public Property m_bAllowPosting() As Boolean
            Get
                Return Me.m_bAllowPostingField
            End Get
            Set
                Me.m_bAllowPostingField = Value
            End Set
        End Property
        
        Public Property m_dBalance() As Decimal
            Get
                Return Me.m_dBalanceField
            End Get
            Set
                Me.m_dBalanceField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of posting one charge, typed with eNumRoomChargeStatus. That status type is separate
    ''' from the one used by room lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cAddRoomChargeResult
        
        ''' <summary>
        ''' Its default is the enum's zero value, which is also what the property reads when the
        ''' status element is missing from the reply.
        ''' </summary>
        Private m_eErrorCodeField As eNumRoomChargeStatus
        
        Private m_szErrorField As String
        
        Public Property m_eErrorCode() As eNumRoomChargeStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of posting several charges at once, adding the total amount that was posted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cAddRoomChargeBulkResult
        
        Private m_eErrorCodeField As eNumRoomChargeStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A single Decimal for the whole batch, so the reply does not show which items made up the
        ''' total.
        ''' </summary>
        Private m_dTotalPostedField As Decimal
        
        Public Property m_eErrorCode() As eNumRoomChargeStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
        
        Public Property m_dTotalPosted() As Decimal
            Get
                Return Me.m_dTotalPostedField
            End Get
            Set
                Me.m_dTotalPostedField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of a charge: type, offset, quantity, description, total value, line key, modifier
    ''' and price level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cRoomChargeItem
        
        ''' <summary>
        ''' Declared as a 32-bit Integer while m_lOffset and m_lLineKey are 64-bit Long, so values
        ''' moved between these fields need range checks if they can exceed Integer limits.
        ''' </summary>
        Private m_iItemTypeField As Integer
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Nothing here rejects zero or negative quantities, so any such rule must be applied
        ''' before sending.
        ''' </summary>
        Private m_iQtyField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' The total for the line is stored directly and is not derived here from quantity and
        ''' price. For example, a quantity of 2 with a total of 7.50 is kept exactly as given.
        ''' </summary>
        Private m_dTotalValField As Decimal
        
        Private m_lLineKeyField As Long
        
        Private m_iModifierField As Integer
        
        Private m_iPriceLevelField As Integer
        
        Public Property m_iItemType() As Integer
            Get
                Return Me.m_iItemTypeField
            End Get
            Set
                Me.m_iItemTypeField = Value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = Value
            End Set
        End Property
        
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = Value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = Value
            End Set
        End Property
        
        Public Property m_dTotalVal() As Decimal
            Get
                Return Me.m_dTotalValField
            End Get
            Set
                Me.m_dTotalValField = Value
            End Set
        End Property
        
        Public Property m_lLineKey() As Long
            Get
                Return Me.m_lLineKeyField
            End Get
            Set
                Me.m_lLineKeyField = Value
            End Set
        End Property
        
        Public Property m_iModifier() As Integer
            Get
                Return Me.m_iModifierField
            End Get
            Set
                Me.m_iModifierField = Value
            End Set
        End Property
        
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of a settlement: the charge status type, error text and the resulting balance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cAddRoomSettleMentResult
        
        Private m_eErrorCodeField As eNumRoomChargeStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A Decimal that reads 0 when the element is absent, so a missing balance looks the same
        ''' as a fully settled one.
        ''' </summary>
        Private m_dBalanceField As Decimal
        
        Public Property m_eErrorCode() As eNumRoomChargeStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
        
        Public Property m_dBalance() As Decimal
            Get
                Return Me.m_dBalanceField
            End Get
            Set
                Me.m_dBalanceField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of checking a room out. It carries only the charge status and its text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkroomservice.pelvivioonline.com/")>  _
    Public Class cCheckOutRoomResult
        
        Private m_eErrorCodeField As eNumRoomChargeStatus
        
        Private m_szErrorField As String
        
        Public Property m_eErrorCode() As eNumRoomChargeStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = Value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the keep-alive call, whose single return value is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values. Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancel flag and the user state, and
            ' RaiseExceptionIfNecessary checks them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed. Handlers should check
                ' Cancelled and Error before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Unboxes the stored Boolean. If element 0 holds some other type, the conversion
                ' fails and throws.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the service check. The same error check runs first, then element 0
    ''' is cast to cServiceTestResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' CType on a class passes Nothing through unchanged and throws
                ' InvalidCastException if element 0 holds a different type.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a checkout call, following the same guard-then-cast sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckOutRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only, so handlers can inspect the checkout outcome but cannot replace it.
        ''' </summary>
        Public ReadOnly Property Result() As cCheckOutRoomResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCheckOutRoomResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a settlement call, returning cAddRoomSettleMentResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddRoomSettleMentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddRoomSettleMentResult
            Get
                ' Runs before the cast, so a failed or cancelled settlement raises an exception
                ' instead of returning a result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddRoomSettleMentResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a bulk charge post, returning cAddRoomChargeBulkResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddRoomChargeBulkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddRoomChargeBulkResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored object itself, so m_dTotalPosted is read straight from the
                ' deserialized reply.
                Return CType(Me.results(0),cAddRoomChargeBulkResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a single charge post, returning cAddRoomChargeResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddRoomChargeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddRoomChargeResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddRoomChargeResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the account query. The returned result may still have a Nothing
    ''' transactions array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRoomAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetRoomAccountsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only when element 0 is a cGetRoomAccountsResult or Nothing.
                Return CType(Me.results(0),cGetRoomAccountsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the checked-in rooms list, returning cGetCheckedInRoomsResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCheckedInRoomsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetCheckedInRoomsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetCheckedInRoomsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the single room lookup, returning cGetRoomInfoResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRoomInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetRoomInfoResult
            Get
                ' Like every Result getter in this file, it throws on error or cancellation before
                ' touching the results array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetRoomInfoResult)
            End Get
        End Property
    End Class
    
End Namespace
