' Declares reply shapes for reservation operations. Each one derives from GeneralResponse and adds
' at most one payload member, which XmlSerializer writes as a child element in the XML namespace
' set by XmlType. RemoveReservationProductResponse adds nothing, so its reply carries only what it
' inherits; each other class adds either one array or one Reservation. No class here validates,
' copies or computes anything, and values pass straight through the properties to private backing
' fields. With Option Strict Off, implicit narrowing conversions and late binding compile in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RemoveReservationProductResponse
        Inherits GeneralResponse
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GetReservationProductRulesResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' Backing store for ReservationProductRules. It stays Nothing until a setter or the
        ''' deserializer assigns it. XmlSerializer omits the element while it is Nothing, whereas an
        ''' empty array still produces an empty wrapper element.
        ''' </summary>
        Private reservationProductRulesField() As ReservationProductRule

        '''<remarks/>
        Public Property ReservationProductRules() As ReservationProductRule()
            Get
                Return Me.reservationProductRulesField
            End Get
            Set(value As ReservationProductRule())
                ' Keeps the caller's array itself rather than a copy, so later edits to its
                ' elements show through the getter.
                Me.reservationProductRulesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GetReservationProductsResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' A reply with no products element leaves this Nothing, so callers must test for Nothing
        ''' before reading Length or looping.
        ''' </summary>
        Private reservationProductsField() As ReservationProduct

        '''<remarks/>
        Public Property ReservationProducts() As ReservationProduct()
            Get
                Return Me.reservationProductsField
            End Get
            Set(value As ReservationProduct())
                Me.reservationProductsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GetReservationTransactionsResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' Serialized under the property name Transactions, with one ReservationTransaction child
        ''' per entry, because XmlSerializer reads the public property and ignores this private
        ''' field.
        ''' </summary>
        Private transactionsField() As ReservationTransaction

        '''<remarks/>
        Public Property Transactions() As ReservationTransaction()
            Get
                Return Me.transactionsField
            End Get
            Set(value As ReservationTransaction())
                Me.transactionsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GetReservationBookingLinesResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' Entries keep the order of the BookingLine children in the XML they were read from.
        ''' </summary>
        Private bookingLinesField() As BookingLine

        '''<remarks/>
        Public Property BookingLines() As BookingLine()
            Get
                Return Me.bookingLinesField
            End Get
            Set(value As BookingLine())
                Me.bookingLinesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GetReservationResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' A single object rather than an array; if the reply has no Reservation element this stays
        ''' Nothing.
        ''' </summary>
        Private reservationField As Reservation

        '''<remarks/>
        Public Property Reservation() As Reservation
            Get
                Return Me.reservationField
            End Get
            Set(value As Reservation)
                Me.reservationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBillingAddressesWebResponse
        Inherits GeneralResponse

        ''' <summary>
        ''' Like the other arrays in these replies, this may be Nothing or empty, and the two
        ''' serialize differently: the element is omitted in the first case and written empty in the
        ''' second.
        ''' </summary>
        Private reservationBillingAddressesField() As ReservationBillingAddress

        '''<remarks/>
        Public Property ReservationBillingAddresses() As ReservationBillingAddress()
            Get
                Return Me.reservationBillingAddressesField
            End Get
            Set(value As ReservationBillingAddress())
                Me.reservationBillingAddressesField = value
            End Set
        End Property
    End Class

End Namespace
