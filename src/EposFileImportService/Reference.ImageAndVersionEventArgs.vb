Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckForImageUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values the call returned, in order; this class reads only the first. No check
        ''' is made at construction that an element exists.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. Handlers receive them
        ''' and never construct them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState. RaiseExceptionIfNecessary
            ' checks them on every read of Result.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied. Later changes to that array by whoever
            ' built it show up in Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached. Every read repeats the error check and the cast, so each read on a
        ''' failed call throws again.
        ''' </summary>
        Public ReadOnly Property Result() As cCheckForImagesUpdatesResult
            Get
                ' Called before results is indexed so a failed or cancelled call raises its own
                ' error: a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. If the index came first, a
                ' results array of Nothing would fail with a NullReferenceException and hide the
                ' real cause.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is read, and a zero-length array throws IndexOutOfRangeException.
                ' A Nothing element stays Nothing after the cast, but an element of any other type
                ' throws InvalidCastException.
                Return CType(Me.results(0),cCheckForImagesUpdatesResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPosLinkImageFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This array matters only when the call succeeded. Result reads element 0 after
        ''' RaiseExceptionIfNecessary has passed, so an array of Nothing is acceptable when Error is
        ''' set or Cancelled is True.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments map one to one onto Result and the base class's Error, Cancelled and
        ''' UserState. Error and Cancelled can be read without throwing, so a handler that tests
        ''' them first never triggers the exceptions Result would raise.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                ' When Error is set and Cancelled is also True, the error wins. The base check
                ' tests Error first, so the handler gets a TargetInvocationException whose
                ' InnerException is that error, not the cancellation's InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Shares cGetUpdateFileResult with GetImageFile, GetBioTemplateFile, GetUpdateFile
                ' and GetUpdateFileV2.
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetPosLinkImageFileUpdatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is read. The constructor does not check the array, so a wrong length
        ''' shows up on the first read of Result and not when the arguments are built.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' UserState is returned unchanged through the base class. A caller can pass a distinct
        ''' object with each call and use it here to tell apart two calls that complete through the
        ''' same event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value comes back as a Boolean copy on each read. Unlike the class-typed results in
        ''' this namespace, one handler cannot change what another handler of the same completion
        ''' reads.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off makes this a run-time conversion, and a Nothing element comes
                ' back as False rather than throwing. A False result therefore cannot tell a
                ' missing value from a real answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetImageFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Several Result properties here share cGetUpdateFileResult. So the only thing that ties
        ''' this array to the image call is which completion event delivered these arguments.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' As in every class here, the constructor only stores its arguments. An empty or
            ' missing array is found only when Result is read.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The object stored in element 0 is returned as is, not copied. Every handler of one
        ''' completion therefore gets the same cGetUpdateFileResult instance and sees changes made
        ''' by earlier handlers.
        ''' </summary>
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The class carries DebuggerStepThrough, so the debugger steps over this getter.
                ' An exception thrown here appears at the handler line that read Result.
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetImageFileV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the only slot read. Any further elements the array holds are ignored by
        ''' this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns cGetImageFileResult, not the cGetUpdateFileResult used by GetImageFile and
        ''' GetPosLinkImageFile. Handlers for the two image calls are not interchangeable.
        ''' </summary>
        Public ReadOnly Property Result() As cGetImageFileResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The target type here is cGetImageFileResult. A result object built for
                ' GetImageFile's completion cannot be fed through this property by handler code
                ' written for the other image call.
                Return CType(Me.results(0),cGetImageFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RequestBioTemplatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This array, like every results field here, is held as Object(). The typed view exists
        ''' only in the cast inside Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Handler code that tests Cancelled before reading this property avoids the
        ''' InvalidOperationException. Testing Error first avoids the TargetInvocationException, and
        ''' the original exception is then available unwrapped in Error.
        ''' </summary>
        Public ReadOnly Property Result() As RequestBioTemplatesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The bio template calls return three different types: RequestBioTemplatesResult
                ' here, GetBioTemplateFilesV2Result for the V2 file call and cGetUpdateFileResult
                ' for GetBioTemplateFile.
                Return CType(Me.results(0),RequestBioTemplatesResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBioTemplateFilesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBioTemplateFilesV2Result
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {someRequestBioTemplatesResult} this line throws
                ' InvalidCastException, because the target here is GetBioTemplateFilesV2Result.
                ' Completions of the template request and of the V2 file call cannot be routed to
                ' one another's handlers.
                Return CType(Me.results(0),GetBioTemplateFilesV2Result)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBioTemplateFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked. results, exception and userState may each be Nothing, and the
        ''' object is still built. The only check happens later, in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUpdateFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the check and the cast. A handler that uses several members should
        ''' read Result once into a local, and on a failed call that single read is also the one
        ''' place that needs a Try block.
        ''' </summary>
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUpdateFileV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class supplies Error, Cancelled and UserState. This constructor adds only the
        ''' results slot, so the class holds no state of its own beyond one array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same result type as GetUpdateFile, so a single handler body can take either
                ' call's result.
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LocationUpdateToVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This array is read at index 0 as a single release object, never as an array of them.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler written for GetPosLinkReleases loops over an array. It cannot take this single
        ''' result without first wrapping it in a one-element array.
        ''' </summary>
        Public ReadOnly Property Result() As cPosLinkReleaseResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A single cPosLinkReleaseResult here, while GetPosLinkReleases and GetReleases
                ' return an array of the same type.
                Return CType(Me.results(0),cPosLinkReleaseResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LocationUpdateToVersionV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The type is the same as in the unnumbered LocationUpdateToVersion. A V2 completion can
        ''' go down the same code path that reads a cPosLinkReleaseResult from the first version.
        ''' </summary>
        Public ReadOnly Property Result() As cPosLinkReleaseResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPosLinkReleaseResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UnflagRepatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Nothing in the class reads this field except Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cUnflagRepatch
            Get
                Me.RaiseExceptionIfNecessary
                ' The element's static type is Object, so no user-defined conversion operator
                ' takes part here. The cast succeeds only when element 0 is Nothing or a
                ' cUnflagRepatch, including any type that derives from it.
                Return CType(Me.results(0),cUnflagRepatch)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PosLinkVersionValidv2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does no enum validation. A value outside the enum's members is
            ' stored as is and reaches the caller through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The v2 and v3 checks return eNumPosLinkVersionValid, but the unnumbered
        ''' PosLinkVersionValid returns only a Boolean. Code moved between them has to map one form
        ''' to the other.
        ''' </summary>
        Public ReadOnly Property Result() As eNumPosLinkVersionValid
            Get
                ' For example, results = {Nothing} does not throw. The run-time conversion turns
                ' Nothing into zero, so Result equals the member declared as zero, or an unnamed
                ' zero value if none is declared.
                Me.RaiseExceptionIfNecessary
                ' A cast to an enum does not check the value against the declared members, so an
                ' undeclared number passes through unchanged. Any Select Case over this result
                ' needs a Case Else.
                Return CType(Me.results(0),eNumPosLinkVersionValid)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PosLinkVersionValidv3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The return type is the same enum as PosLinkVersionValidv2, so answers from the two calls
        ''' can be compared directly without any mapping.
        ''' </summary>
        Public ReadOnly Property Result() As eNumPosLinkVersionValid
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion goes through the enum's underlying number. A boxed number of
                ' another numeric type, such as a Long 1, becomes the enum value 1 instead of
                ' throwing, as long as it fits the underlying type; a value too large for that
                ' type throws OverflowException.
                Return CType(Me.results(0),eNumPosLinkVersionValid)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PosLinkVersionValidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Some cases traced through the conversion: a boxed True gives True, a boxed Integer 0
        ''' gives False, 5 gives True, the String "False" gives False, and a String such as "yes"
        ''' throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Only True or False here. A Nothing element also reads as False under the same
                ' run-time conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProxyRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A handler can cast UserState back to whatever it passed in to match this response to its
        ''' request. This class neither reads nor checks that object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cProxyRequestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Once the check has passed, any exception from this line comes from the array's
                ' length or the element's type, never from the call's own failure.
                Return CType(Me.results(0),cProxyRequestResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateStockNetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Boolean value type cannot be Nothing, so no null check is needed before using the
        ''' result in an If. The ambiguity lies in what a False means, not in whether a value is
        ''' present.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class StockNetLicenceRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception passed here comes back unchanged through the base Error property, while
        ''' Result throws it only wrapped. Logging code should read Error to see the original
        ''' exception type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cStockNetLicenceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the same cast as in StockNetUpDateRec. A handler body shared between the
                ' two completions has to tell them apart by UserState or by the event it was
                ' attached to.
                Return CType(Me.results(0),cStockNetLicenceResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateAPIAccessCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as Object, unlike every other Result in this namespace.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' The error check still runs even though no cast follows, so a failed or cancelled
                ' call throws here just as in the typed classes. Only a successful call whose
                ' element 0 is Nothing gives Nothing without an error.
                Me.RaiseExceptionIfNecessary
                ' The element is returned without a cast. The caller gets a plain Object that may
                ' be Nothing and must cast it itself.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetStockNetURLDiscoveryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class copies no state from results, so a results argument that is Nothing does
        ''' not stop the object from being built.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cSetStockNetURLDiscoveryResult
            Get
                Me.RaiseExceptionIfNecessary
                ' After RaiseExceptionIfNecessary returns, the call neither failed nor was
                ' cancelled. Any exception from this line comes from the array or the cast, not
                ' from the call itself.
                Return CType(Me.results(0),cSetStockNetURLDiscoveryResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetStockNetLicenseInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A cancelled call still makes Result throw InvalidOperationException even when a filled
        ''' results array was passed. Those results can then no longer be read through this
        ''' property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cStockNetLicenseInfoResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cStockNetLicenseInfoResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SetLastUpdateDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler that only needs to know the call completed can check Error and Cancelled and
        ''' skip this property, which avoids both the repeated check and the cast.
        ''' </summary>
        Public ReadOnly Property Result() As cSetUpdateDateResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSetUpdateDateResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class StockNetUpDateRecCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares cStockNetLicenceResult with StockNetLicenceRequest. GetStockNetLicenseInfo uses
        ''' the separately spelled cStockNetLicenseInfoResult, which is a different type.
        ''' </summary>
        Public ReadOnly Property Result() As cStockNetLicenceResult
            Get
                ' The name differs from GetStockNetLicenseInfo's result type by one letter, so an
                ' assignment into a variable of that other type will not convert.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cStockNetLicenceResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPosLinkReleasesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array returned is the same instance held in element 0. Sorting or overwriting its
        ''' entries in one handler changes what every later read of Result returns.
        ''' </summary>
        Public ReadOnly Property Result() As cPosLinkReleaseResult()
            Get
                Me.RaiseExceptionIfNecessary
                ' The whole array travels in element 0. It can be Nothing as well as zero length,
                ' so callers must check for both before looping over it.
                Return CType(Me.results(0),cPosLinkReleaseResult())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetReleasesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For example, results = {New cPosLinkReleaseResult(){}} gives a zero-length array and a
        ''' For Each over it runs zero times. With results = {Nothing}, Result is Nothing and a For
        ''' Each over it throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property Result() As cPosLinkReleaseResult()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same array shape as GetPosLinkReleases. A Nothing element gives Nothing, not an
                ' empty array.
                Return CType(Me.results(0),cPosLinkReleaseResult())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' AddTemplate, SetPosLinkImageFileUpdated, PosLinkVersionValid and UpdateStockNetVersion
        ''' all convert element 0 to Boolean the same way. The rule that Nothing becomes False
        ''' applies to each of them.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {True} and no error or cancellation, this returns True. With
                ' results = {0}, it returns False, the same as a Nothing element.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
