' Carries the outcome of asynchronous calls to remote service operations to completion handlers,
' with one event-argument class for each operation. Each class takes the call's positional result
' array along with its error, cancelled flag and caller state. It hands the last three to
' AsyncCompletedEventArgs and keeps the array for its own properties. In every class, Result reads
' slot 0 as a cResponse, and many classes add one typed property over slot 1, so whoever fills the
' array must keep that slot order. Every getter calls RaiseExceptionIfNecessary before reading, so
' a failed or cancelled call throws on property access instead of returning data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    ''' <summary>
    ''' DebuggerStepThroughAttribute makes the debugger step over these members instead of into
    ''' them, so a breakpoint must be placed inside a getter to stop there.
    ''' DesignerCategoryAttribute("code") keeps a designer-aware IDE treating the class as plain
    ''' code. The same three attributes sit on every class in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positional outputs of the LogIn call: slot 0 is read as the cResponse and slot 1 as the
        ''' session identifier. The constructor stores the caller's array itself, not a copy, so
        ''' anything that later writes into that array changes what these properties return.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in this assembly can build the object. Exception, cancelled
        ''' and userState go straight to the base class, which exposes them as Error, Cancelled and
        ''' UserState. The array is not checked here for Nothing or for length, so a short or
        ''' missing array fails only later, when a property indexes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, and otherwise an InvalidOperationException when Cancelled is True;
                ' only a successful completion reaches the array read below. A handler that wants
                ' to inspect failures without catching should test Error and Cancelled before
                ' touching this property.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing, and an object of another type raises
                ' InvalidCastException. A Nothing array raises NullReferenceException here, not in
                ' the constructor.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SessionID() As String
            Get
                ' SessionID runs the success check on its own, so reading it alone is enough to
                ' surface a failure. Each read checks and casts again; nothing is cached between
                ' reads.
                Me.RaiseExceptionIfNecessary
                ' CType to String follows Visual Basic conversion rules, so a boxed number in slot
                ' 1 would come back as its text, and Nothing stays Nothing. With results =
                ' {response, "abc"} this returns "abc"; with a one-element array it throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' LogOut reads only slot 0, so any further elements the array carries are kept but can't
        ''' be reached through this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same parameter order as every constructor in this file: results first, then exception,
        ''' cancelled and userState, matching the base constructor's order for the last three.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The check runs before indexing, so a cancelled call with no error raises
                ' InvalidOperationException even when slot 0 holds a response.
                Me.RaiseExceptionIfNecessary
                ' Result is the only output here, so a caller that needs only success or failure
                ' can read Error and Cancelled and avoid the exception path entirely.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class diag_SleepCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' diag_Sleep keeps one meaningful slot, and like the other classes it shares the array
        ''' reference with whoever created it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here comes back unchanged through the base class's UserState;
        ''' nothing in this class reads or changes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to cResponse is a reference conversion, so the object handed out is the
                ' instance stored in the array. A handler that modifies it changes what any later
                ' reader of Result sees from the same event arguments.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class diag_TimeToLiveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' diag_TimeToLive keeps slot 1 as a number, unlike the other two-slot classes here, whose
        ''' slot 1 is an object or a string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing about the value types in slots 0 and 1 is enforced at construction; mismatches
        ''' surface only when the matching property is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property TimeToLive() As Long
            Get
                ' TimeToLive applies the same success check as Result, so the number is never
                ' handed out for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType to Long uses Visual Basic conversion, not a plain unboxing: Nothing gives
                ' 0, a boxed Integer 300 widens to 300, the string "300" parses to 300, and "abc"
                ' raises InvalidCastException. A returned 0 therefore can't be told apart from an
                ' empty slot.
                Return CType(Me.results(1),Long)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_RoomFolioInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for RoomFolioInfo: slot 0 holds the cResponse and slot 1 a cpmsbkg_RoomFolioInfo.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor shape matches every other class in this file; only the slot types read by
        ''' the properties differ.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property RoomFolioInfo() As cpmsbkg_RoomFolioInfo
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must hold a cpmsbkg_RoomFolioInfo or a type derived from it, or
                ' InvalidCastException is raised. Nothing is returned as Nothing, so a handler
                ' should still check for it after a successful completion.
                Return CType(Me.results(1),cpmsbkg_RoomFolioInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetRoomFolioInfoV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 1 here is a single cpmsbkg_RoomFolioInfoV2Item, while the next class reads a
        ''' cpmsbkg_RoomFolioInfoV2All from the same slot, so arrays built for one are not valid for
        ''' the other.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property RoomFolioInfoItem() As cpmsbkg_RoomFolioInfoV2Item
            Get
                ' RoomFolioInfoItem and Result each call the check on their own, so on a failed
                ' call whichever is read first throws.
                Me.RaiseExceptionIfNecessary
                ' With results = {response, item}, Result returns response and RoomFolioInfoItem
                ' returns item; with {response} alone, only Result works.
                Return CType(Me.results(1),cpmsbkg_RoomFolioInfoV2Item)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetRoomFolioInfoV2AllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for the V2All operation: slot 0 is the cResponse and slot 1 the
        ''' cpmsbkg_RoomFolioInfoV2All container.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property RoomFolioInfoItems() As cpmsbkg_RoomFolioInfoV2All
            Get
                Me.RaiseExceptionIfNecessary
                ' The whole slot-1 object is returned as one value; reaching single items depends
                ' on the members of cpmsbkg_RoomFolioInfoV2All, which this class never touches.
                Return CType(Me.results(1),cpmsbkg_RoomFolioInfoV2All)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsint_GetProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetProfile: slot 0 is the cResponse and slot 1 a cpmsint_GetProfile.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GetProfile() As cpmsint_GetProfile
            Get
                Me.RaiseExceptionIfNecessary
                ' On a successful call, results = {response, Nothing} gives Result = response and
                ' GetProfile = Nothing without throwing. Only Error or Cancelled make these
                ' getters throw before the cast.
                Return CType(Me.results(1),cpmsint_GetProfile)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_SendProfilePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class and pmsint_SendProfilePasswordCompletedEventArgs below have the same shape:
        ''' one slot, read as cResponse. They stay separate types, so a handler for one won't accept
        ''' the other.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Any outcome detail for this call can only come through the cResponse, since no
                ' second slot is read.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsint_SendProfilePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same one-slot layout as the class above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' An array holding something other than a cResponse in slot 0 raises
                ' InvalidCastException here, after the success check has passed.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_CancelReservationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for CancelReservation: slot 0 is the cResponse and slot 1 a
        ''' cpmsres_CancelReservation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CancelReservation() As cpmsres_CancelReservation
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is cast, not converted, so a value of an unrelated type raises
                ' InvalidCastException instead of being adapted.
                Return CType(Me.results(1),cpmsres_CancelReservation)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_CreateReservationV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The property CreateReservation reads slot 1 as the V2 type cpmsres_CreateReservationV2,
        ''' so an array filled with any other type fails on access.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CreateReservation() As cpmsres_CreateReservationV2
            Get
                Me.RaiseExceptionIfNecessary
                ' For a successful call with results = {response, created}, CreateReservation
                ' returns created as the same instance, not a copy.
                Return CType(Me.results(1),cpmsres_CreateReservationV2)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsfoh_GetAllocationRoomListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetAllocationRoomList: slot 1 is exposed as AllocatableList, typed
        ''' RoomSummaryShortItems.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AllocatableList() As RoomSummaryShortItems
            Get
                Me.RaiseExceptionIfNecessary
                ' The property name differs from its type name, but the slot and cast rules are
                ' the same as for every other slot-1 property here.
                Return CType(Me.results(1),RoomSummaryShortItems)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_ReservationRoomAddDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ReservationRoomAddDeposit reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' For a call that completed with an error, this line is never reached, because the
                ' check above throws first.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_GetProfileSummaryWithStaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetProfileSummaryWithStays: slot 0 is the cResponse and slot 1 a
        ''' ProfileShortAndStays.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ProfileSummaryWithStays() As ProfileShortAndStays
            Get
                Me.RaiseExceptionIfNecessary
                ' ProfileSummaryWithStays returns Nothing when slot 1 is Nothing, and throws
                ' InvalidCastException when it holds another type.
                Return CType(Me.results(1),ProfileShortAndStays)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_ReservationRoomAllocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ReservationRoomAllocation reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_ReservationRoomUnAllocateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The UnAllocate counterpart has the same single-slot layout as the allocation class
        ''' above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_CheckInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' CheckIn reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_CreateNewProfileV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for CreateNewProfileV2: slot 0 is the cResponse and slot 1 the created profile
        ''' reference as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CreatedProfileRef() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Visual Basic string conversion applies here: with results = {response, 1042},
                ' CreatedProfileRef returns "1042"; with {response, Nothing} it returns Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_CreateNewProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot layout and property names as the V2 class above, so code that reads one
        ''' can read the other the same way.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CreatedProfileRef() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' String conversion rules match the V2 class: Nothing stays Nothing and a boxed
                ' number becomes its text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsavl_AvailAndRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for AvailAndRate: slot 0 is the cResponse and slot 1 a cpmsavl_AvailAndRate.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AvailAndRate() As cpmsavl_AvailAndRate
            Get
                Me.RaiseExceptionIfNecessary
                ' The slot-1 object is returned as one value, so any per-date or per-rate detail
                ' is read from cpmsavl_AvailAndRate itself.
                Return CType(Me.results(1),cpmsavl_AvailAndRate)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsavl_AvailAndRateV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The V2 class reads the same cpmsavl_AvailAndRate type from slot 1 as the class above;
        ''' the two differ only as event-argument types.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AvailAndRate() As cpmsavl_AvailAndRate
            Get
                Me.RaiseExceptionIfNecessary
                ' An array built for either AvailAndRate class would cast the same way here, since
                ' both read identical types from identical slots.
                Return CType(Me.results(1),cpmsavl_AvailAndRate)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsavl_AvailAndRateCompositeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for the composite call: slot 1 holds a cpmsavl_AvailAndRateComposite, a different
        ''' type from the other two availability classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AvailAndRateComposite() As cpmsavl_AvailAndRateComposite
            Get
                Me.RaiseExceptionIfNecessary
                ' A cpmsavl_AvailAndRate in slot 1 raises InvalidCastException here unless it
                ' derives from cpmsavl_AvailAndRateComposite.
                Return CType(Me.results(1),cpmsavl_AvailAndRateComposite)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsint_GetCompanyAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetCompanyAccounts: slot 1 is read as cpmsint_GetCompanyAccounts through the
        ''' CompanyAccounts property.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property CompanyAccounts() As cpmsint_GetCompanyAccounts
            Get
                Me.RaiseExceptionIfNecessary
                ' CompanyAccounts returns the stored instance itself, so changes a handler makes
                ' are visible to any other handler reading the same event arguments.
                Return CType(Me.results(1),cpmsint_GetCompanyAccounts)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmschg_LedgerFreePostingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' LedgerFreePosting reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_GetDocumentDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetDocumentDetails: slot 1 holds an array of FinancialDocumentSummaryItem,
        ''' the only array-typed payload in this file.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DocumentDetails() As FinancialDocumentSummaryItem()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast needs the slot to hold a real FinancialDocumentSummaryItem array, or an
                ' array of a derived type; an Object array raises InvalidCastException even if
                ' every element is a FinancialDocumentSummaryItem. The returned array is the
                ' stored one, so writes to its elements are shared.
                Return CType(Me.results(1),FinancialDocumentSummaryItem())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmschg_RoomFreePostingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' RoomFreePosting reads only slot 0, like LedgerFreePosting above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_CheckOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' CheckOut reads only slot 0, like CheckIn.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled CheckOut with no error throws InvalidOperationException here, even
                ' when a response was stored in slot 0.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsfoh_ClosePeriodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for ClosePeriod: slot 0 is the cResponse and slot 1 a cpmsfoh_ClosePeriod.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ClosePeriod() As cpmsfoh_ClosePeriod
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 1 gives Nothing, and any other type raises InvalidCastException.
                Return CType(Me.results(1),cpmsfoh_ClosePeriod)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsfoh_GetMovementsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetMovements: slot 1 is read as cpmsfoh_GetMovements.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GetMovements() As cpmsfoh_GetMovements
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read of GetMovements checks and casts again, so reading it twice returns
                ' the same instance both times.
                Return CType(Me.results(1),cpmsfoh_GetMovements)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_GetProfileEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetProfileEvents: slot 1 is exposed as EventResults, typed
        ''' GuestProfileEventItems.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property EventResults() As GuestProfileEventItems
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {response, items}, EventResults returns items; with a one-element
                ' array it throws IndexOutOfRangeException.
                Return CType(Me.results(1),GuestProfileEventItems)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_UpdateProfileAttributeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdateProfileAttribute reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_UpdateProfileAttributeV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The V2 class has the same single-slot layout as the class above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscom_UpdateCompanyAttributeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdateCompanyAttribute reads only slot 0, like the profile attribute classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_SpaProfileSyncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for SpaProfileSync: slot 1 is exposed as Profiles, typed cpmsprf_SpaProfileSync.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Profiles() As cpmsprf_SpaProfileSync
            Get
                Me.RaiseExceptionIfNecessary
                ' The plural property name does not change the cast: slot 1 must hold one
                ' cpmsprf_SpaProfileSync object, not an array.
                Return CType(Me.results(1),cpmsprf_SpaProfileSync)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsfoh_GetAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Layout for GetAvailability: slot 0 is the cResponse and slot 1 a
        ''' cpmsfoh_GetAvailability.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Result reads the same slot as in every other class, so a handler can read Result
                ' the same way across all of them.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property GetAvailability() As cpmsfoh_GetAvailability
            Get
                Me.RaiseExceptionIfNecessary
                ' A failed or cancelled call never reaches this cast; a successful one returns
                ' slot 1, or Nothing if it is empty.
                Return CType(Me.results(1),cpmsfoh_GetAvailability)
            End Get
        End Property
    End Class
End Namespace
