Option Strict Off
Option Explicit On

Namespace Rezlynx

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_AddPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As cim_AddPaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_AllocateExistingPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As cim_AllocateExistingPaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As cim_CreateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_FinancialExportReportCompletedEventHandler(ByVal sender As Object, ByVal e As cim_FinancialExportReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_FinancialExportReportV2CompletedEventHandler(ByVal sender As Object, ByVal e As cim_FinancialExportReportV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_GetAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As cim_GetAccountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_GetTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As cim_GetTransactionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_GetUnallocatedCreditsCompletedEventHandler(ByVal sender As Object, ByVal e As cim_GetUnallocatedCreditsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_RetrievePayableInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As cim_RetrievePayableInvoicesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cim_UpdateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As cim_UpdateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_AddEventPaymentTokenCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_AddEventPaymentTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_CancelDelegateCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_CancelDelegateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_CancelDelegateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DelegateCancellationResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DelegateCancellationResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_CancelEventCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_CancelEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_CancelEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores every value the finished call produced, kept in call order; this class reads only
        ''' slot 0, as a CancellationResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build it, and the four arguments must all describe the
        ''' same completed call, or Result reports the wrong outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands exception, cancelled and userState to AsyncCompletedEventArgs, which exposes
            ' them as Error, Cancelled and UserState; UserState lets a handler tell concurrent
            ' calls apart.
            MyBase.New(exception, cancelled, userState)
            ' The field keeps the array reference itself, not a copy, so the array should not be
            ' reused for another call while handlers can still read it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CancellationResult
            Get
                ' Checks the outcome first. A cancelled call throws InvalidOperationException, and
                ' a failed call throws TargetInvocationException with the original error as
                ' InnerException; a successful call passes on to the read.
                Me.RaiseExceptionIfNecessary
                ' With results holding one CancellationResult, the getter returns that instance. A
                ' slot holding Nothing yields Nothing, and a slot of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),CancellationResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_CancelFunctionBookingCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_CancelFunctionBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_CancelFunctionBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the function-booking cancellation; slot 0 must hold a
        ''' FunctionBookingCancellationResult or Nothing for the getter below to succeed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope keeps construction inside the assembly; callers outside only receive a
        ''' finished instance through the matching event handler delegate.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class records the error, the cancel flag and the user state, and it also
            ' supplies the RaiseExceptionIfNecessary check that the property calls.
            MyBase.New(exception, cancelled, userState)
            ' Assigned once here and never changed inside the class, so every read of Result sees
            ' the same array contents unless its owner alters them.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FunctionBookingCancellationResult
            Get
                ' Every read repeats this check, so reading Result twice on a failed call throws
                ' twice; nothing is cached between reads.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {r}, Error Nothing, Cancelled False, so r comes back as a
                ' FunctionBookingCancellationResult. The same array with Cancelled True throws
                ' before slot 0 is touched.
                Return CType(Me.results(0),FunctionBookingCancellationResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_GetAllCancellationReasonsCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_GetAllCancellationReasonsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_GetAllCancellationReasonsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the whole CancellationReasonsWebResponse; the response type itself holds
        ''' any list, so this array needs only one element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameter named results shadows the field, which is why the body qualifies the field
        ''' with Me to store it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must run first in a derived constructor; it fixes Error,
            ' Cancelled and UserState, and they cannot be changed afterwards.
            MyBase.New(exception, cancelled, userState)
            ' Without Me, the assignment would copy the parameter into itself and the field would
            ' stay Nothing, making Result throw NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CancellationReasonsWebResponse
            Get
                ' This guard is what turns the error or cancellation stored by the base into an
                ' exception for the handler. Skipping it would hand back whatever slot 0 happens
                ' to hold, even after a failure.
                Me.RaiseExceptionIfNecessary
                ' Returns the response object itself. A Nothing slot becomes Nothing, so a handler
                ' should check for Nothing before using members of the response.
                Return CType(Me.results(0),CancellationReasonsWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_GetDelegateCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_GetDelegateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_GetDelegateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values from the call that fetches a CNBDelegate; only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Callers must supply a non-Nothing array with at least one element if Result is to be
        ''' read; the constructor itself does not check either condition.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The error, cancel flag and user state live on the base class; only the payload array
            ' is kept by this subclass.
            MyBase.New(exception, cancelled, userState)
            ' Kept as a private field so the only way out is the checked getter below.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CNBDelegate
            Get
                ' If the call failed, the stored error arrives wrapped in
                ' TargetInvocationException; catch it and read InnerException to see the original
                ' fault.
                Me.RaiseExceptionIfNecessary
                ' The cast from Object to CNBDelegate keeps the reference; an array of length zero
                ' throws IndexOutOfRangeException here, after the outcome check has passed.
                Return CType(Me.results(0),CNBDelegate)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_GetEventCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_GetEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_GetEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the event fetch; position 0 is expected to be a CNBEvent.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the argument object for the completed event fetch; only this assembly can call
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The order of the base arguments (exception, then cancelled, then userState) follows
            ' the AsyncCompletedEventArgs constructor, not the order of this constructor's own
            ' parameters.
            MyBase.New(exception, cancelled, userState)
            ' Later changes the array's owner makes to slot 0 are visible through Result, because
            ' only the reference is stored.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CNBEvent
            Get
                ' A cancelled call is checked before the error and wins: the base throws
                ' InvalidOperationException for it even when an error is also set.
                Me.RaiseExceptionIfNecessary
                ' Gives the CNBEvent in slot 0 directly; a Nothing slot gives Nothing and raises
                ' no exception.
                Return CType(Me.results(0),CNBEvent)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_GetFunRoomLayoutsForFunRoomIDCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_GetFunRoomLayoutsForFunRoomIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_GetFunRoomLayoutsForFunRoomIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values from the layouts lookup for a room ID; slot 0 must be a
        ''' FunctionLayoutsWebResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument contract as the other completed-event argument classes: payload
        ''' array, error, cancel flag and caller state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing Nothing as the exception and False as cancelled marks a successful call, and
            ' RaiseExceptionIfNecessary then lets the getter through.
            MyBase.New(exception, cancelled, userState)
            ' The stored array is the only source for Result; this class adds no other state.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FunctionLayoutsWebResponse
            Get
                ' Stops the read when the lookup failed or was cancelled, so a handler never sees
                ' an empty or default layout response as if it were real data.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 back to FunctionLayoutsWebResponse; an object of any other type
                ' throws InvalidCastException.
                Return CType(Me.results(0),FunctionLayoutsWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_GetFunctionBookingCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_GetFunctionBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_GetFunctionBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload of the function-booking fetch, read at index 0 as a CNBFunction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor takes the payload array as given; an empty or Nothing array is only
        ''' noticed when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' UserState passes straight through to the base unchanged, so whatever token the
            ' caller supplied when starting the call comes back to the handler.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference for later checked reads.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CNBFunction
            Get
                ' Without this guard a failed fetch would return Nothing or leftover data, and the
                ' handler could not tell it apart from a real booking that is absent.
                Me.RaiseExceptionIfNecessary
                ' The CNBFunction instance in slot 0 is returned; casting does not create a new
                ' object.
                Return CType(Me.results(0),CNBFunction)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_SaveDelegateCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_SaveDelegateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_SaveDelegateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome of the delegate save; index 0 is a DelegateSaveResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Visible only inside the assembly, so outside code cannot build a success result by hand.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and Cancelled are set here, once, and drive every later exception from the
            ' getter.
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is stored; nothing is validated at this point.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DelegateSaveResult
            Get
                ' Both failure paths throw here, so a handler that only wants the save outcome
                ' should check Error and Cancelled itself before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {s} returns s as DelegateSaveResult; results = {Nothing}
                ' returns Nothing without any exception.
                Return CType(Me.results(0),DelegateSaveResult)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_SaveEventCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_SaveEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_SaveEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values from the event save, with an EventWebResponse at position 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Argument object for the event-save completion; its arguments must come from that one
        ''' call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class owns the error and cancel state; this subclass never reads them
            ' directly and defers to RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Shadowed name again: Me selects the field, and the unqualified name is the
            ' parameter.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventWebResponse
            Get
                ' Runs on every access, so reading Result in a loop costs a check each time but
                ' can never get round a failure.
                Me.RaiseExceptionIfNecessary
                ' The EventWebResponse comes back as stored, so a handler that changes it changes
                ' the object held in the array.
                Return CType(Me.results(0),EventWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnb_SaveFunctionBookingCompletedEventHandler(ByVal sender As Object, ByVal e As cnb_SaveFunctionBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnb_SaveFunctionBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the function-booking save, with a FunctionBookingWebResponse expected in slot
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking the save's payload plus its error, cancel flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A non-Nothing exception here makes every later read of Result throw, even if slot 0
            ' holds a valid response.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed; its length is not checked.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FunctionBookingWebResponse
            Get
                ' Turns a recorded failure into an exception at the point of reading, rather than
                ' when the event args are built.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 typed as FunctionBookingWebResponse; a Nothing slot gives
                ' Nothing.
                Return CType(Me.results(0),FunctionBookingWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cnbenq_CreateWebEnquiryCompletedEventHandler(ByVal sender As Object, ByVal e As cnbenq_CreateWebEnquiryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class cnbenq_CreateWebEnquiryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response of the web enquiry creation, an EventEnquiryWebResponse at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller must keep the array in the same order the reader expects, with the response
        ''' first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records whether the enquiry call failed or was cancelled, so the getter can refuse
            ' access.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array for the checked read below.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventEnquiryWebResponse
            Get
                ' A cancelled enquiry call raises InvalidOperationException here; a failed one
                ' raises TargetInvocationException carrying the real error.
                Me.RaiseExceptionIfNecessary
                ' Gives back the EventEnquiryWebResponse, or Nothing if slot 0 is Nothing.
                Return CType(Me.results(0),EventEnquiryWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub crsenq_CreateWebEnquiryCompletedEventHandler(ByVal sender As Object, ByVal e As crsenq_CreateWebEnquiryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class crsenq_CreateWebEnquiryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots are used: index 0 holds a cResponse and index 1 holds an EnquiryWeb, so the
        ''' array needs at least two elements.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' One constructor serves both properties; the array passed must carry both values in that
        ''' order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A single outcome state covers both slots, so if the call failed, neither Result nor
            ' EnquiryWeb can be read.
            MyBase.New(exception, cancelled, userState)
            ' Stores the two-value array for the two getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The first property repeats the same outcome check as the second, so either may
                ' be read first without skipping it.
                Me.RaiseExceptionIfNecessary
                ' Reads only slot 0 as cResponse; this works even if the array has only one
                ' element, because slot 1 is not touched.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property EnquiryWeb() As EnquiryWeb
            Get
                ' Checked separately from Result, so reading EnquiryWeb alone still throws on a
                ' failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {resp, web} returns web. results = {resp} throws
                ' IndexOutOfRangeException here, since index 1 does not exist.
                Return CType(Me.results(1),EnquiryWeb)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cusrpt_GetLatestAvailableReportsCompletedEventHandler(ByVal sender As Object, ByVal e As cusrpt_GetLatestAvailableReportsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cusrpt_GetReportHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As cusrpt_GetReportHistoryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cusrpt_GetSpecificReportCompletedEventHandler(ByVal sender As Object, ByVal e As cusrpt_GetSpecificReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cusrpt_UploadReportCompletedEventHandler(ByVal sender As Object, ByVal e As cusrpt_UploadReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub diag_SleepCompletedEventHandler(ByVal sender As Object, ByVal e As diag_SleepCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub diag_TimeToLiveCompletedEventHandler(ByVal sender As Object, ByVal e As diag_TimeToLiveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsavl_AvailAndRateCompletedEventHandler(ByVal sender As Object, ByVal e As pmsavl_AvailAndRateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsavl_AvailAndRateCompositeCompletedEventHandler(ByVal sender As Object, ByVal e As pmsavl_AvailAndRateCompositeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsavl_AvailAndRateV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsavl_AvailAndRateV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsavl_CheckAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As pmsavl_CheckAvailabilityCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsavl_GetDetailedCheapestRateAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As pmsavl_GetDetailedCheapestRateAvailabilityCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_AddPaymentTokenCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_AddPaymentTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_BookingSearchCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_BookingSearchCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_CheckInCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_CheckInCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_CheckOutCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_CheckOutCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetReservationBookingLinesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetReservationBookingLinesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetReservationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetReservationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetReservationProductRulesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetReservationProductRulesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetReservationProductsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetReservationProductsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetReservationTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetReservationTransactionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetRoomFolioInfoV2AllCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetRoomFolioInfoV2AllCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_GetRoomFolioInfoV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_GetRoomFolioInfoV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_PreCheckInCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_PreCheckInCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_RemoveReservationProductCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_RemoveReservationProductCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_RemoveReservationProductRuleCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_RemoveReservationProductRuleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_RoomFolioInfoCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_RoomFolioInfoCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_RoomFolioItemsAndBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_RoomFolioItemsAndBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_SetHouseKeepingCodeCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_SetHouseKeepingCodeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_SetHouseKeepingCodev2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_SetHouseKeepingCodev2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsbkg_UpdateAlarmCallCompletedEventHandler(ByVal sender As Object, ByVal e As pmsbkg_UpdateAlarmCallCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_AnalListCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_AnalListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_GetAccessCodesCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_GetAccessCodesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmscfg_GetAccessCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-value payload of the access-code lookup: index 0 is a cResponse and index 1 is an
        ''' AccessCodeItem array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array argument must carry the response first and the code list second, matching the
        ''' indexes the two getters read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One error and cancel state guards both values; they cannot succeed or fail
            ' separately.
            MyBase.New(exception, cancelled, userState)
            ' The outer array is stored by reference, and so is the AccessCodeItem array inside
            ' it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Blocks the read of the response when the lookup failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the cResponse in slot 0, or Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property AccessCodes() As AccessCodeItem()
            Get
                ' Guards the list read the same way, so the handler gets an exception rather than
                ' an empty or Nothing list after a failure.
                Me.RaiseExceptionIfNecessary
                ' The cast to AccessCodeItem() needs slot 1 to be that array type or Nothing; an
                ' array of another element type throws InvalidCastException. An empty array comes
                ' back empty, not Nothing.
                Return CType(Me.results(1),AccessCodeItem())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_GetAttributeConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_GetAttributeConfigurationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_GetMediaCodesCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_GetMediaCodesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_GetProductUpSellListCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_GetProductUpSellListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmscfg_GetProductUpSellListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload of this up-sell list call: index 0 is a cResponse and index 1 is a
        ''' cpmscfg_GetProductUpSellList.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller supplies both values in one array, in that order, along with the shared
        ''' outcome state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and Cancelled set here apply to both SiteProducts and Result.
            MyBase.New(exception, cancelled, userState)
            ' Stored once and read by both getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The outcome check runs before slot 0 is read, exactly as it does for slot 1.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to cResponse; no length check is needed for index 0 beyond the array
                ' being non-empty.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SiteProducts() As cpmscfg_GetProductUpSellList
            Get
                ' Re-checks the outcome, because this getter may be read without Result ever being
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 1 as cpmscfg_GetProductUpSellList; an array with fewer than two
                ' elements throws IndexOutOfRangeException.
                Return CType(Me.results(1),cpmscfg_GetProductUpSellList)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_HouseKeepingCodesCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_HouseKeepingCodesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_LoadSiteIdsCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_LoadSiteIdsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_PayTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_PayTypeListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscfg_RoomTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As pmscfg_RoomTypeListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmschg_LedgerFreePostingCompletedEventHandler(ByVal sender As Object, ByVal e As pmschg_LedgerFreePostingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmschg_PostPaymentToRoomCompletedEventHandler(ByVal sender As Object, ByVal e As pmschg_PostPaymentToRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmschg_PostToRoomCompletedEventHandler(ByVal sender As Object, ByVal e As pmschg_PostToRoomCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmschg_PostToRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-value payload for the room posting call; index 0 holds a cResponse and nothing
        ''' else is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; its arguments come from one posting call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A posting that was cancelled has Cancelled True, and Result then throws
            ' InvalidOperationException instead of returning a response.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference for the getter.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Makes a failed post visible as an exception when the handler asks for the
                ' result.
                Me.RaiseExceptionIfNecessary
                ' Returns the cResponse, or Nothing when slot 0 is Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmschg_RoomFreePostingCompletedEventHandler(ByVal sender As Object, ByVal e As pmschg_RoomFreePostingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscom_CreateCompanyProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmscom_CreateCompanyProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscom_GetCompanyProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmscom_GetCompanyProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscom_UpdateCompanyAttributeCompletedEventHandler(ByVal sender As Object, ByVal e As pmscom_UpdateCompanyAttributeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmscom_UpdateCompanyProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmscom_UpdateCompanyProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsdev_HeartBeatCompletedEventHandler(ByVal sender As Object, ByVal e As pmsdev_HeartBeatCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsdoc_GetDocumentDetailCompletedEventHandler(ByVal sender As Object, ByVal e As pmsdoc_GetDocumentDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsdoc_GetDocumentSummaryListCompletedEventHandler(ByVal sender As Object, ByVal e As pmsdoc_GetDocumentSummaryListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsfoh_ClosePeriodCompletedEventHandler(ByVal sender As Object, ByVal e As pmsfoh_ClosePeriodCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsfoh_GetAllocationRoomListCompletedEventHandler(ByVal sender As Object, ByVal e As pmsfoh_GetAllocationRoomListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsfoh_GetAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As pmsfoh_GetAvailabilityCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsfoh_GetDeparturesExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As pmsfoh_GetDeparturesExtendedCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsfoh_GetMovementsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsfoh_GetMovementsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetArrivalsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetArrivalsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetAverageBookingPaceCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetAverageBookingPaceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetAverageLengthOfStayCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetAverageLengthOfStayCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetAverageOccupancyCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetAverageOccupancyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetAverageRoomRateCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetAverageRoomRateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetBookingsCreatedCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetBookingsCreatedCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetCompanyAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetCompanyAccountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetDeparturesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetDeparturesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetFinancialReportCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetFinancialReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetPeriodListCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetPeriodListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetResidentsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetResidentsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetRoomBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetRoomBalancesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetRoomStatusCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetRoomStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetRoomsByStatusCodeCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetRoomsByStatusCodeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_GetRoomsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_GetRoomsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_SendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_SendEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsint_SendProfilePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As pmsint_SendProfilePasswordCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsped_PaymentZPostingCompletedEventHandler(ByVal sender As Object, ByVal e As pmsped_PaymentZPostingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsped_PaymentZPostingV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsped_PaymentZPostingV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsped_PostZReadCompletedEventHandler(ByVal sender As Object, ByVal e As pmsped_PostZReadCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsped_SalesZPostingCompletedEventHandler(ByVal sender As Object, ByVal e As pmsped_SalesZPostingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsped_SalesZPostingV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsped_SalesZPostingV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprd_GetProductUpSellListCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprd_GetProductUpSellListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprd_GetProductUpSellListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-value payload for this up-sell list: a cResponse at index 0 and a ProductItems at
        ''' index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array must list the response before the product list, since the getters read them by
        ''' fixed position.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome recorded here gates both ProductList and Result.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checked first, so a failed call never exposes its response object.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 typed as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property ProductList() As ProductItems
            Get
                ' Needed again here because ProductList can be read alone, and each getter must
                ' enforce the outcome on its own.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ProductItems; a length-one array makes this line throw
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),ProductItems)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_CreateNewProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_CreateNewProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_CreateProfileAlternateAddressCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_CreateProfileAlternateAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_CreateProfileAlternateAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response to the alternate-address creation, a
        ''' CreateProfileAlternateAddressWebResponse at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only within this assembly; the array carries one value.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Sets Error, Cancelled and UserState for the address creation call.
            MyBase.New(exception, cancelled, userState)
            ' The single-slot array is stored for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateProfileAlternateAddressWebResponse
            Get
                ' A failed creation is reported through this throw; nothing is returned in that
                ' case.
                Me.RaiseExceptionIfNecessary
                ' Returns the response from slot 0, or Nothing.
                Return CType(Me.results(0),CreateProfileAlternateAddressWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_CreateProfileFeedBackCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_CreateProfileFeedBackCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileBillingAddressesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileBillingAddressesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_GetProfileBillingAddressesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload of the billing-address fetch; index 0 holds a
        ''' ProfileBillingAddressesWebResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the other single-result argument classes: the array plus the call's
        ''' error, cancel flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base records whether the fetch completed normally.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference for the checked getter.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProfileBillingAddressesWebResponse
            Get
                ' Throws for a cancelled or failed fetch, so the handler never sees a missing
                ' address list that only looks empty.
                Me.RaiseExceptionIfNecessary
                ' Gives the ProfileBillingAddressesWebResponse, or Nothing if slot 0 is Nothing.
                Return CType(Me.results(0),ProfileBillingAddressesWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileEventsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileEventsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileSummaryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_GetProfileSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values from the profile summary call: a cResponse at index 0 and a
        ''' cpmsint_GetProfile at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array passed in must be ordered so that the profile follows the response.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome state for both values; either property throws if it says the call
            ' failed.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference for both getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Profile() As cpmsint_GetProfile
            Get
                ' Guards the profile read on its own, since Result may never be called first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as cpmsint_GetProfile; a Nothing slot returns Nothing, and a missing slot
                ' throws IndexOutOfRangeException.
                Return CType(Me.results(1),cpmsint_GetProfile)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileSummaryV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileSummaryV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_GetProfileSummaryV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values from the V2 summary: a cResponse at index 0 and a ProfileFull at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same ordering rule as the other two-value classes: response first, payload second.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and Cancelled apply to both slots.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept for the two getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Stops a failed V2 call from handing back its response.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 typed as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Profile() As ProfileFull
            Get
                ' Re-checks before the profile is read, independent of whether Result was read.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {resp, full} returns full as ProfileFull; results = {resp,
                ' Nothing} returns Nothing with no error.
                Return CType(Me.results(1),ProfileFull)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileSummaryV3CompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileSummaryV3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_GetProfileSummaryV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The V3 summary returns everything in one ProfileSummaryV3WebResponse at index 0, so
        ''' unlike V2 there is no second slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller only needs to supply a one-element array here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome state for the V3 call.
            MyBase.New(exception, cancelled, userState)
            ' Stores the single-slot array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProfileSummaryV3WebResponse
            Get
                ' A failed or cancelled V3 call throws here before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the ProfileSummaryV3WebResponse, or Nothing.
                Return CType(Me.results(0),ProfileSummaryV3WebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileSummaryWithAttributesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileSummaryWithAttributesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsprf_GetProfileSummaryWithAttributesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a ProfileWithCustomAttributes at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array must hold both values in that order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome for both properties.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome before the response is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Profile() As ProfileWithCustomAttributes
            Get
                ' Separate check, so reading Profile alone after a failure still throws.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ProfileWithCustomAttributes; fewer than two elements throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),ProfileWithCustomAttributes)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_GetProfileSummaryWithStaysCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_GetProfileSummaryWithStaysCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_SendProfilePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_SendProfilePasswordCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_SpaProfileSyncCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_SpaProfileSyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_UpdateProfileAttributeCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_UpdateProfileAttributeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_UpdateProfileAttributeV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_UpdateProfileAttributeV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_UpdateProfileSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_UpdateProfileSummaryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_UpdateProfileSummaryV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_UpdateProfileSummaryV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsprf_UpdateProfileSummaryV3CompletedEventHandler(ByVal sender As Object, ByVal e As pmsprf_UpdateProfileSummaryV3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_AddReservationUpsellCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_AddReservationUpsellCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_CancelReservationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_CancelReservationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_CreateNewProfileV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_CreateNewProfileV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_CreateResDiaryBookingCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_CreateResDiaryBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_CreateReservationV2CompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_CreateReservationV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_CreateZonalActivityBookingCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_CreateZonalActivityBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_GetDocumentDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_GetDocumentDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_GetResBillingAddressesCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_GetResBillingAddressesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsres_GetResBillingAddressesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response of the reservation billing-address fetch, a
        ''' ReservationBillingAddressesWebResponse at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built inside the assembly from one fetch's results and outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the error, cancel flag and user state for that fetch.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReservationBillingAddressesWebResponse
            Get
                ' Raises the stored failure instead of returning data.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 typed as ReservationBillingAddressesWebResponse, or Nothing.
                Return CType(Me.results(0),ReservationBillingAddressesWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_LinkProfileCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_LinkProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_ReservationRoomAddDepositCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_ReservationRoomAddDepositCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_ReservationRoomAllocationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_ReservationRoomAllocationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_ReservationRoomUnAllocateCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_ReservationRoomUnAllocateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_RoomUpgradeCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_RoomUpgradeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsres_SetResBillingAddressCompletedEventHandler(ByVal sender As Object, ByVal e As pmsres_SetResBillingAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsres_SetResBillingAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response of the billing-address update, a SetReservationBillingAddressWebResponse at
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same one-slot contract as the fetch counterpart above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error set here means the update's response can never be read through Result.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetReservationBillingAddressWebResponse
            Get
                ' Throws for a cancelled or failed update.
                Me.RaiseExceptionIfNecessary
                ' Returns the SetReservationBillingAddressWebResponse in slot 0, or Nothing.
                Return CType(Me.results(0),SetReservationBillingAddressWebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsrga_AddGATokenCompletedEventHandler(ByVal sender As Object, ByVal e As pmsrga_AddGATokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsrpt_GetOfflineReportsCompletedEventHandler(ByVal sender As Object, ByVal e As pmsrpt_GetOfflineReportsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmssys_RemoveInterfaceMessageCompletedEventHandler(ByVal sender As Object, ByVal e As pmssys_RemoveInterfaceMessageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmssys_SetInterfaceMessageCompletedEventHandler(ByVal sender As Object, ByVal e As pmssys_SetInterfaceMessageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pmsusr_AreBiometricsEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As pmsusr_AreBiometricsEnabledCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class pmsusr_AreBiometricsEnabledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a Boolean at index 1, which the enabled property
        ''' reads back.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array must hold the flag second; a boxed Boolean, Nothing, or another value that
        ''' converts to Boolean will work there.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome state governs both the response and the flag.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the two getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property enabled() As Boolean
            Get
                ' Without this check a failed call could report False, which looks like a real
                ' "disabled" answer; the check makes failure throw instead.
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean goes through the Visual Basic conversion rules, so a Nothing
                ' slot becomes False rather than throwing, and a numeric value is True when it is
                ' non-zero.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetAttributesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetAttributesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetAvlRoomTypesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetAvlRoomTypesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMAccountAddressesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMAccountAddressesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMAccountsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMDocumentLinksPMSCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMDocumentLinksPMSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMDocumentNumbersCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMDocumentNumbersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMDocumentsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMTransactionSplitsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMTransactionSplitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMTransactionTracksCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMTransactionTracksCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCIMTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCIMTransactionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCNBEventsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCNBEventsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetCNBFunctionsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetCNBFunctionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetComProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetComProfilesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetComProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and an array of cpmsprf_CompanyProfileSummary at
        ''' index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array must carry the response first and the company list second.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome governs both getters.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference; the inner list array is shared with the caller as well.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome before the response is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncComProfileList() As cpmsprf_CompanyProfileSummary()
            Get
                ' Re-checks before the list read, so a failed sync never yields a list that looks
                ' empty.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as cpmsprf_CompanyProfileSummary(); Nothing stays Nothing, and an array
                ' of another element type throws InvalidCastException.
                Return CType(Me.results(1),cpmsprf_CompanyProfileSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetDataExtractStatisticsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetDataExtractStatisticsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetDenialsCRSCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetDenialsCRSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetDenialsPMSCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetDenialsPMSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetDocumentSummaryListCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetDocumentSummaryListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetEnquiriesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetEnquiriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetEnquiryOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetEnquiryOptionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetEnquiryWebsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetEnquiryWebsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetFinPeriodsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetFinPeriodsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetFinTransByTimestampAndIdCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetFinTransByTimestampAndIdCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetFinTransCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetFinTransCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetFinTransCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a cpmsfin_FinTransSummary array at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same two-slot construction rule: response, then list.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and Cancelled cover both values.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept for both getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncFinTransList() As cpmsfin_FinTransSummary()
            Get
                ' An independent guard on the transaction list, needed because the list may be
                ' read without Result.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {resp, arr}, where arr has three items, returns those three
                ' items; results = {resp} throws IndexOutOfRangeException.
                Return CType(Me.results(1),cpmsfin_FinTransSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetGroupRoomBlocksCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetGroupRoomBlocksCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetLedgTransCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetLedgTransCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetLedgTransCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a cpmsfin_LedgerTransSummary array at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller supplies both values in order, with the outcome of the one call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome state for the ledger sync.
            MyBase.New(exception, cancelled, userState)
            ' Stored for both getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncLedgTransList() As cpmsfin_LedgerTransSummary()
            Get
                ' Guards the ledger list separately from Result.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as cpmsfin_LedgerTransSummary(); an empty array is returned as empty, not
                ' as Nothing.
                Return CType(Me.results(1),cpmsfin_LedgerTransSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetMediaCodesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetMediaCodesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetMediaCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a MediaCodeItems at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array must hold the media codes after the response.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome for both.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncMediaCodeList() As MediaCodeItems
            Get
                ' Separate check before the code list is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as MediaCodeItems, or Nothing.
                Return CType(Me.results(1),MediaCodeItems)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetOrgSitesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetOrgSitesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetProductCodesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetProductCodesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetProductCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a ProductItems at index 1, the same types the
        ''' up-sell list class reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Response first, product list second.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome for the product-code sync.
            MyBase.New(exception, cancelled, userState)
            ' Stored for the getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome before the response is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncProductCodeList() As ProductItems
            Get
                ' Re-checks before the product list is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ProductItems; a short array throws IndexOutOfRangeException.
                Return CType(Me.results(1),ProductItems)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetProfilesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a cpmsprf_PersonProfileSummary array at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array must be ordered response, then profile list.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome state for both.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncProfileList() As cpmsprf_PersonProfileSummary()
            Get
                ' Independent guard for the profile list.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as cpmsprf_PersonProfileSummary(); Nothing stays Nothing.
                Return CType(Me.results(1),cpmsprf_PersonProfileSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetProfilesFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetProfilesFeedbackCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetReservationCancellationsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetReservationCancellationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetReservationCancellationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a ReservationCancellationSummary array at index
        ''' 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Response first, cancellation list second.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome for the cancellation sync.
            MyBase.New(exception, cancelled, userState)
            ' Stored for both getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncReservationCancellationList() As ReservationCancellationSummary()
            Get
                ' A separate check, so the list cannot be read after a failure even when Result is
                ' skipped.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ReservationCancellationSummary().
                Return CType(Me.results(1),ReservationCancellationSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetReservationCancellationsV2CompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetReservationCancellationsV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetReservationCancellationsV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The V2 cancellation sync uses the same two slots and types as the first version: a
        ''' cResponse, then a ReservationCancellationSummary array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same ordering rule applies.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome for the V2 call.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Guards the response read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncReservationCancellationList() As ReservationCancellationSummary()
            Get
                ' Guards the list read independently.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ReservationCancellationSummary(); a length-one array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),ReservationCancellationSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetReservationsCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetReservationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetReservationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two values: a cResponse at index 0 and a ReservationRoomSummary array at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Response first, reservation list second.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome for both values.
            MyBase.New(exception, cancelled, userState)
            ' Kept for the getters.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Checks the outcome before the response is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncReservationList() As ReservationRoomSummary()
            Get
                ' Separate check before the reservation list is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as ReservationRoomSummary(), or Nothing.
                Return CType(Me.results(1),ReservationRoomSummary())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub sync_GetRoomStructureCompletedEventHandler(ByVal sender As Object, ByVal e As sync_GetRoomStructureCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class sync_GetRoomStructureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The widest payload in this namespace, with four slots: a cResponse at 0, RoomTypeItems
        ''' at 1, RoomGroupItems at 2 and Attributes at 3.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The caller must pass an array with at least four elements, in that order, for every
        ''' getter to work.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' One outcome covers all four values; a single failure blocks every property.
            MyBase.New(exception, cancelled, userState)
            ' The four-slot array is stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Each of the four getters repeats this check, so they may be read in any order.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as cResponse; this works even when later slots are missing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncRoomTypes() As RoomTypeItems
            Get
                ' Guards the room-type read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as RoomTypeItems; an array shorter than two elements throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),RoomTypeItems)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncRoomStructure() As RoomGroupItems
            Get
                ' Guards the room-structure read on its own.
                Me.RaiseExceptionIfNecessary
                ' Slot 2 as RoomGroupItems. Example: results = {r, t, g, a} returns g; a
                ' three-element array still works here.
                Return CType(Me.results(2),RoomGroupItems)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property SyncRoomAttributes() As Attributes
            Get
                ' Guards the attributes read.
                Me.RaiseExceptionIfNecessary
                ' Slot 3 as Attributes; with a three-element array this line throws
                ' IndexOutOfRangeException even though the other three getters succeed.
                Return CType(Me.results(3),Attributes)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum TransactionMatchTrackingStatusTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum TransactionSourceTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum TransactionTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum cpmsres_ReservationProductChargeMode
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum cpmsres_ReservationProductPostingMode
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum eGEN_RoomStatusItem_HKStatus
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum eGEN_RoomStatusItem_Status
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enmFinancialExportTransactionTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_AnalCodeRestrictions
        
        '''<remarks/>
        acr_NoRestrictions
        
        '''<remarks/>
        acr_InternalPostingsOnly
        
        '''<remarks/>
        acr_ExternalPostingsOnly
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_AttributeType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_ChargeMode
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_PeriodStatusFlags
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_PeriodTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_ProductType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_ProfilePeopleTypes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_ResRoom_BkStatus
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_ResRoom_BookType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum enm_WebEnqStatus
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum epmsbkg_CheckOutMethod
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum epmsbkg_RoomFolioInfoReq_RetrievalMethod
        
        '''<remarks/>
        RetrievalMethod_RoomID
        
        '''<remarks/>
        RetrievalMethod_Booking_RoomRef
        
        '''<remarks/>
        RetrievalMethod_TelExtNo
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum epmsbkg_RoomFreePostingMethod
        
        '''<remarks/>
        PostingMethod_RoomID
        
        '''<remarks/>
        PostingMethod_Booking_RoomRef
        
        '''<remarks/>
        PostingMethod_TelExtNo
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum epmsbkg_SetHouseKeepingCodeMethod
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Enum epmsfoh_ClosePeriodPeriodType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class UpdateProfileSummaryResult
    End Class
End Namespace
