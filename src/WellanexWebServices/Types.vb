Option Strict Off
Option Explicit On

Namespace WellanexWebServices

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AuthenticateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded outputs of the finished call exactly as the proxy passed them in.
        ''' Result reads only element 0, so any later elements are kept but never exposed through
        ''' this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. Handlers receive them
        ''' through AuthenticateCompletedEventHandler and never construct them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancel flag and the user state. Result checks
            ' these before it touches the array, and handlers can read them without any guard.
            MyBase.New(exception, cancelled, userState)
            ' The array reference itself is stored, not a copy. Any change the caller makes to
            ' that array after raising the event shows up through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthenticateResult
            Get
                ' Throws if the call failed or was cancelled. A set Error comes back wrapped in a
                ' TargetInvocationException, and a cancelled call gives an
                ' InvalidOperationException. A handler must check Error and Cancelled first or
                ' catch here, and this guard ensures the array is never indexed for a failed call.
                Me.RaiseExceptionIfNecessary
                ' Late-bound cast under Option Strict Off. A Nothing element gives Nothing, an
                ' object of another type throws InvalidCastException, and a null or empty array
                ' fails on the index. For example, results = {r}, where r is an
                ' AuthenticateResult, returns that same r.
                Return CType(Me.results(0),AuthenticateResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ChargeRoomCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetRoomdetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoomdetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetRoomdetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completed-event arguments: the proxy puts the room-details
        ''' return value at index 0, and nothing else in the array is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so instances reach a GetRoomdetailsCompletedEventHandler only from
        ''' the proxy code of this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are set here once and are read-only afterwards, so a
            ' handler sees the outcome the proxy reported.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference. The array is not checked for length or content until Result is
            ' read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RoomDetailsResult
            Get
                ' Reading Result on a failed or cancelled room-details call throws before any
                ' indexing. A handler that only wants to report the failure should read Error
                ' instead of Result.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored object itself or Nothing. A null or empty results array
                ' raises an exception here, not in the constructor.
                Return CType(Me.results(0),RoomDetailsResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the version call's output at index 0. Like the other argument classes, it keeps
        ''' the whole array but reads only that slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can create these arguments. A GetVersionCompletedEventHandler
        ''' receives them after the call ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception, the cancel flag and the caller's user state go to the base class,
            ' which is what RaiseExceptionIfNecessary inspects.
            MyBase.New(exception, cancelled, userState)
            ' No copy and no validation. An empty array is accepted here and only fails later,
            ' when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VersionResult
            Get
                ' Guards the read below: with Error set or Cancelled true this throws, so Result
                ' never hands back a stale or missing value for a call that did not complete.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to VersionResult. Nothing passes through unchanged, and a value
                ' of any other type throws InvalidCastException at this point.
                Return CType(Me.results(0),VersionResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RegisterPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterPaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub VerifyRoomCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VerifyRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outputs of the verify-room call as given by the proxy. Index 0 is the VerifyRoomResult
        ''' that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, matching the other argument classes, so VerifyRoomCompletedEventHandler
        ''' subscribers can read but not build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the outcome to AsyncCompletedEventArgs. UserState lets a handler tell apart
            ' several verify calls that are in flight on one proxy.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference. Result reads it lazily, so its contents at read
            ' time are what count.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VerifyRoomResult
            Get
                ' Throws instead of returning when the call failed or was cancelled. Check
                ' Cancelled and Error in the handler before reading Result, or catch the exception
                ' here.
                Me.RaiseExceptionIfNecessary
                ' For example, results = {v} returns v, while results = {Nothing} returns Nothing.
                ' A result of a different type throws InvalidCastException, because Option Strict
                ' Off defers the check to run time.
                Return CType(Me.results(0),VerifyRoomResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class AuthenticateRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class AuthenticateResult
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class Authentication
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class ChargeRoomRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class ChargeRoomResult
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class RegisterPaymentRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class RoomDetailsRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class RoomDetailsResult
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class VerifyRoomRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class VerifyRoomResult
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://hotelconcepts.com/")>  _
    Partial Public Class VersionResult
    End Class
    
End Namespace
