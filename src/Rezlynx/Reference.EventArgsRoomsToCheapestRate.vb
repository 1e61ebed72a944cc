' Carries the outcome of asynchronous web-service calls back to completion handlers. Each class
' wraps one object array of returned values, alongside the error, cancellation flag and user state
' that AsyncCompletedEventArgs keeps. Code in the same assembly builds an instance through the
' Friend constructor once a call ends. Handlers then read typed properties, each of which first
' calls RaiseExceptionIfNecessary and then casts one array slot: slot 0 is always read as a
' cResponse, and any later slots hold the operation's own values in the order the properties index
' them. Option Strict Off makes the value-typed properties convert slot contents loosely rather
' than only unbox them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetRoomsByStatusCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values received for the finished call. Result reads slot 0 and GetStatusCodes
        ''' reads slot 1, so both reads need an array of at least two elements.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one. The last three arguments go to the
        ''' base class, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference as given, not a copy, so later changes to that
            ' array by its owner show through the properties.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' Throws before any slot is touched. A failed call raises a
                ' TargetInvocationException wrapping Error, and a cancelled one raises an
                ' InvalidOperationException. Error is checked first, so a call that both failed
                ' and was cancelled reports the failure.
                Me.RaiseExceptionIfNecessary
                ' A slot holding a type other than cResponse raises InvalidCastException, while a
                ' Nothing slot is returned as Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetStatusCodes() As cpmsint_GetRoomsByStatusCode
            Get
                ' Repeats the guard used by Result, so reading this property on its own still
                ' refuses a failed or cancelled outcome.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),cpmsint_GetRoomsByStatusCode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetRoomStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor and never replaced, so every read during the object's
        ''' life indexes the same array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' If the stored array is Nothing, indexing throws NullReferenceException, but only
                ' after the guard has passed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1 independently of Result, so a handler can take this value without first
        ''' reading the response object.
        ''' </summary>
        Public ReadOnly Property GetRoomStatus() As cpmsint_GetRoomStatus
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),cpmsint_GetRoomStatus)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetRoomsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps the exception, flag and state unchanged. This class adds only the
        ''' typed access to the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' Reading e.Error and e.Cancelled does not throw, so testing them first lets a
                ' handler avoid the exception this guard raises.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetRooms() As cpmsint_GetRooms
            Get
                Me.RaiseExceptionIfNecessary
                ' With a one-element array this line throws IndexOutOfRangeException, while Result
                ' still returns slot 0.
                Return CType(Me.results(1),cpmsint_GetRooms)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetArrivalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' UserState is how a shared handler tells calls apart. For example, if one handler starts
        ''' two calls with states "A" and "B", each completion carries its own value back.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is cached between reads, so two reads of Result return the same slot
                ' object rather than fresh copies.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetArrivals() As cpmsint_GetArrivals
            Get
                ' Like Result, the guard and the cast run again on every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),cpmsint_GetArrivals)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetAverageLengthOfStayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 is expected to hold a number here, not an object, since the property below
        ''' converts it to Decimal.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal is a value type, so this property never returns Nothing; a Nothing slot comes
        ''' back as 0D.
        ''' </summary>
        Public ReadOnly Property AverageLengthOfStay() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off this CType converts rather than only unboxing. A boxed
                ' Decimal 12.5 passes through, a Double 12.5 becomes 12.5D, a String "12.5" is
                ' parsed under the current culture, and Nothing yields 0D.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetAverageBookingPaceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other classes; the Decimal property below puts no extra
        ''' requirement on the array beyond its length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' The guard runs before the cast, so a failed call throws here even if slot 0
                ' happens to hold a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a copy of the Decimal, so a caller cannot change what later reads see.
        ''' </summary>
        Public ReadOnly Property AverageBookingPace() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot value that cannot be converted, such as a non-numeric String, throws
                ' InvalidCastException only when this property is read, not when the object is
                ' built.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetBookingsCreatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array length decides which properties work: reading BookingsCreated needs index 1 to
        ''' exist.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property BookingsCreated() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Conversion to Integer rounds fractional values to the nearest even number, so a
                ' Double 2.5 gives 2 and 3.5 gives 4. A boxed Long outside the Integer range, such
                ' as 3000000000, throws OverflowException, and Nothing gives 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetAverageOccupancyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The response object is read the same way in every class here, so code handling cResponse
        ''' can be shared across these completions.
        ''' </summary>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property AverageOccupancy() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot reads as 0D, the same value as a genuine zero, so zero alone does
                ' not show whether a value arrived.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetAverageRoomRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is not checked for length or content here; problems surface only when
        ''' a property indexes or casts it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' When the call was cancelled, the InvalidOperationException from this guard is
                ' what a caller sees, since slot 0 is never read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property AverageRoomRate() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' Loose conversion as for the other Decimal properties: the slot may hold any
                ' value the runtime can convert to Decimal.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetDeparturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Holds the array for the lifetime of this object; the base class does not read it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Read through the same guard as every other property, so a failed call cannot
                ' hand back a partial response.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetDepartures() As cpmsint_GetDepartures
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only if slot 1 is a cpmsint_GetDepartures or a type derived
                ' from it.
                Return CType(Me.results(1),cpmsint_GetDepartures)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsfoh_GetDeparturesExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 here holds an array, not a single object, read by GetDeparturesListExtended
        ''' below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is independent of the list below, so a handler can inspect the response
                ' even when slot 1 is Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same array object held in slot 1, so changing an element changes it for
        ''' every later read.
        ''' </summary>
        Public ReadOnly Property GetDeparturesListExtended() As ReservationDepartureItemExtended()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty array passes through as empty and a Nothing slot as Nothing, so callers
                ' looping over it must test for Nothing first. Array covariance also lets an array
                ' whose element type derives from ReservationDepartureItemExtended pass this cast.
                Return CType(Me.results(1),ReservationDepartureItemExtended())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetResidentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in the other classes, the exception passed in is exposed unchanged by the base class
        ''' as Error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetResidents() As cpmsint_GetResidents
            Get
                Me.RaiseExceptionIfNecessary
                ' A wrong type in slot 1 raises InvalidCastException here, after the guard has
                ' already passed.
                Return CType(Me.results(1),cpmsint_GetResidents)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetRoomBalancesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No copy of the array is taken, so the instance shares the array with whoever built it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetRoomBalances() As cpmsint_GetRoomBalances
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read repeats both the guard and the cast; callers reading it often may keep
                ' the returned object instead.
                Return CType(Me.results(1),cpmsint_GetRoomBalances)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetFinancialReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction never throws on a failed call; the failure is stored and raised only when a
        ''' property is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 as cResponse; this class also exposes slot 1 below.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetFinancialReport() As cpmsint_GetFinancialReport
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must be a cpmsint_GetFinancialReport or Nothing, otherwise
                ' InvalidCastException follows.
                Return CType(Me.results(1),cpmsint_GetFinancialReport)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_SendEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read by this class, so a one-element array is enough.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The sole typed property here; anything else in the array is not exposed by this class.
        ''' </summary>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsint_GetPeriodListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the two-property classes: slot 0 is the response, slot 1 the period list.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws before the cast when Error is set, so the exception reaches the handler
                ' wrapped in TargetInvocationException with the original as InnerException.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property GetPeriodList() As cpmsint_GetPeriodList
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the slot object by reference; changes made through it are seen by every
                ' later read.
                Return CType(Me.results(1),cpmsint_GetPeriodList)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmscfg_HouseKeepingCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState argument is stored by the base class and returned unchanged through
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property HouseKeepingCodes() As cpmscfg_HouseKeepingCodes
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is cast to cpmscfg_HouseKeepingCodes; a Nothing slot gives Nothing rather
                ' than an empty object.
                Return CType(Me.results(1),cpmscfg_HouseKeepingCodes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmscfg_AnalListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Built like the other classes; what AnalysisCodeList returns depends only on slot 1 of
        ''' this array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property AnalysisCodeList() As cpmscfg_AnalList
            Get
                Me.RaiseExceptionIfNecessary
                ' The property name differs from the type name, but it simply casts slot 1 to
                ' cpmscfg_AnalList.
                Return CType(Me.results(1),cpmscfg_AnalList)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmscfg_PayTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Holds the array reference for the PayTypeList and Result reads below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property PayTypeList() As cpmscfg_PayTypeList
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot passes through, so callers should test the returned object before
                ' using its members.
                Return CType(Me.results(1),cpmscfg_PayTypeList)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsped_SalesZPostingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 is expected to hold a value convertible to Boolean, read by bSuccess.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Read through the same guard as Result, so a failed call throws here rather than
        ''' returning False.
        ''' </summary>
        Public ReadOnly Property bSuccess() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts loosely: a boxed True passes through, Nothing gives False, a nonzero
                ' number gives True, and a String must read True or False in any case, or be
                ' numeric, or InvalidCastException follows.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsped_PaymentZPostingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same two-slot layout as the sales posting class: response first, then the Boolean.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The response in slot 0 and the Boolean in slot 1 are read separately, and each
                ' read runs the guard.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property bSuccess() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot reads as False, the same as an explicit False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsdev_HeartBeatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Assigns the array after the base constructor has stored exception, flag and state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property objHeartBeat() As cpmsdev_HeartBeat
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is cast to cpmsdev_HeartBeat; the guard above means this runs only for a
                ' call that neither failed nor was cancelled.
                Return CType(Me.results(1),cpmsdev_HeartBeat)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsbkg_RoomFolioItemsAndBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern; the object in slot 1 is exposed as RoomFolioItemsAndBalance.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property RoomFolioItemsAndBalance() As cpmsbkg_RoomFolioItemsAndBalance
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the slot object without copying, so changing its members affects later
                ' reads of this property.
                Return CType(Me.results(1),cpmsbkg_RoomFolioItemsAndBalance)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsbkg_UpdateAlarmCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read by this class, so a one-element array is enough.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The guard makes a failed or cancelled call throw here instead of returning
                ' Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsbkg_SetHouseKeepingCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Like the alarm-call class, this exposes only the response in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast accepts cResponse or a derived type; any other object raises
                ' InvalidCastException.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsbkg_SetHouseKeepingCodev2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as the class above it, kept as its own type for its own
        ''' completion event.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that reads nothing but Result still gets the guard, so the error
                ' surfaces here.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsped_SalesZPostingV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Exposes only slot 0, unlike the earlier sales posting class, which also reads a Boolean
        ''' from slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' When the call succeeded, this returns whatever slot 0 holds, including Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsped_PaymentZPostingV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Exposes only slot 0, unlike the earlier payment posting class, which also reads a
        ''' Boolean from slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidOperationException if the call was cancelled and no error was
                ' recorded.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsped_PostZReadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot layout: the response is the only value exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' If the array is empty, this line throws IndexOutOfRangeException after the guard
                ' passes.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cusrpt_GetSpecificReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Slot 1 holds the report object read by Report below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property Report() As CustomReport
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast requires slot 1 to be a CustomReport; Nothing is returned as is.
                Return CType(Me.results(1),CustomReport)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cusrpt_GetLatestAvailableReportsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same two-slot layout; the reports object sits at slot 1.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property Reports() As LatestAvailableReports
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the slot object itself, so its contents are shared with every other
                ' reader of this instance.
                Return CType(Me.results(1),LatestAvailableReports)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cusrpt_UploadReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Slot 1 holds a number read as newVersion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property newVersion() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Integer conversion follows the same rules as BookingsCreated: Nothing gives 0,
                ' 2.5 gives 2, and a value beyond the Integer range throws OverflowException.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cusrpt_GetReportHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction; slot 1 feeds reportHistory below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property reportHistory() As ReportHistory
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to ReportHistory, with a Nothing slot passing through unchanged.
                Return CType(Me.results(1),ReportHistory)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsavl_CheckAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots here: 0 for Result, 1 for Nights, 2 for Availability. Reading Availability
        ''' needs at least three elements, while Result and Nights work with two.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading the response does not depend on the later slots, so a short array still
                ' allows this read.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Integer value from slot 1, separate from the object in slot 2.
        ''' </summary>
        Public ReadOnly Property Nights() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted loosely to Integer, so a String "3" gives 3 and Nothing gives 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Availability() As cpmsavl_CheckAvailability
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2, not slot 1, holds the availability object; mixing the indexes up would
                ' raise InvalidCastException.
                Return CType(Me.results(2),cpmsavl_CheckAvailability)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsavl_GetDetailedCheapestRateAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot layout as the availability class above: response, nights, then the
        ''' detailed object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The guard runs first here too, so a cancelled call throws before slot 0 is read.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1 under the same loose Integer conversion as the Nights property above.
        ''' </summary>
        Public ReadOnly Property Nights() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Double 1.5 in this slot would round to 2, the nearest even integer.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 2, so it needs a results array of length three or more.
        ''' </summary>
        Public ReadOnly Property DetailedAvailability() As cpmsavl_GetDetailedCheapestRateAvailability
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to cpmsavl_GetDetailedCheapestRateAvailability; a Nothing slot is returned
                ' as Nothing.
                Return CType(Me.results(2),cpmsavl_GetDetailedCheapestRateAvailability)
            End Get
        End Property
    End Class
    
End Namespace
