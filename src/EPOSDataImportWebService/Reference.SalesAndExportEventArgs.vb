' Packages the outcome of each asynchronous web-service operation for the handler of its Completed
' event. Every class here stores the reply values handed to its Friend constructor and passes the
' error, cancelled flag and caller state on to AsyncCompletedEventArgs. The read-only Result
' property is the only way to reach the stored reply. It first calls RaiseExceptionIfNecessary,
' which throws when the operation failed or was cancelled, and only then casts slot 0 of the
' stored array to the operation's return type. Handlers should therefore test Error and Cancelled
' before reading Result. Several operations share a result type, so one handler routine can serve
' more than one of them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' Carries the outcome of the asynchronous ReceivePosLinkFile call to its completed-event
    ''' handlers. DebuggerStepThrough makes the debugger step over these members, and
    ''' DesignerCategory("code") keeps the IDE from opening the class in a designer view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply values exactly as the caller passed them; only slot 0 is ever read,
        ''' so any further entries are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build one. The error, cancellation flag
        ''' and user state go to the base class, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, not a copy, so later changes to that array by the
            ' caller show through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before any cast: a TargetInvocationException wrapping Error when the call
                ' failed, or an InvalidOperationException when it was cancelled. Check Error and
                ' Cancelled first to avoid this.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Boolean goes through the VB conversion helpers, so a
                ' Nothing slot reads as False and a boxed string such as "True" is converted. A
                ' Nothing or empty results array throws instead.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Reports DeductSalesFromTill completion. Its Result type, cAddSalesFromJournalResult, is the
    ''' same one AddSalesFromJournalCompletedEventArgs uses, so both replies can feed one handler
    ''' routine.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeductSalesFromTillCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once by the constructor and never reassigned here, so Result returns the same reply
        ''' object on every read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddSalesFromJournalResult
            Get
                ' Reading Result on a failed call rethrows the wrapped error from this line, so
                ' guard the read with Try or an Error check when a failure must not escape the
                ' event handler.
                Me.RaiseExceptionIfNecessary
                ' For a class-typed result, a Nothing in slot 0 comes back as Nothing rather than
                ' as an exception, while an object of an unrelated type raises
                ' InvalidCastException.
                Return CType(Me.results(0),cAddSalesFromJournalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as DeductSalesFromTillCompletedEventArgs; only the operation whose completion it
    ''' reports differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSalesFromJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps userState unchanged, so the token supplied when the call was
        ''' started comes back on UserState and can tell concurrent calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddSalesFromJournalResult
            Get
                ' When Cancelled is True this throws InvalidOperationException even if Error is
                ' Nothing, so a cancelled call never yields a Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddSalesFromJournalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the cKVStatsPollResult of a KVStatsPoll call; no other class here uses that result
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KVStatsPollCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Takes its arguments in the order results, exception, cancelled, userState, and hands the
        ''' last three to the base constructor in that same order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cKVStatsPollResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The error check and the cast run on every read rather than once at construction,
                ' so each read of a failed result throws again.
                Return CType(Me.results(0),cKVStatsPollResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result here is the eNumReturnStatus enumeration rather than a result class, the same as in
    ''' AddKVStatsCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddKVStatsDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Being a value type, this Result can never be Nothing; a failed or cancelled call shows
        ''' up only as the exception from RaiseExceptionIfNecessary.
        ''' </summary>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs with AddKVStatsDetailCompletedEventArgs: both return eNumReturnStatus, so one
    ''' status-handling routine can serve both completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddKVStatsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                Me.RaiseExceptionIfNecessary
                ' Raises InvalidCastException if slot 0 holds a value that cannot be converted to
                ' the enumeration.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One of five Boolean-result classes, alongside the ReceivePosLinkFile, SaveWastageRow,
    ''' SaveOrderDetRow and KeepAlive completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceiveCustomerSalesFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in every class here, the results array is not checked, so a Nothing or empty array
        ''' only fails later, when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 reads as False, so a False Result does not on its own show
                ' that the service itself returned False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cPosLinkWastageResult with SaveKVWastageCompletedEventArgs, so both wastage replies
    ''' arrive in the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SavePosLinkWastageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception given here is the one RaiseExceptionIfNecessary wraps and rethrows when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPosLinkWastageResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The reference in slot 0 is returned as it is, so handlers that change the
                ' returned object change the one held in this instance too.
                Return CType(Me.results(0),cPosLinkWastageResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Behaves the same as SavePosLinkWastageCompletedEventArgs; the two differ only in name and in
    ''' the operation they report.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveKVWastageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancellation and user state live in the base class; this class adds only the
        ''' reply array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPosLinkWastageResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPosLinkWastageResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Reports SaveWastageRow completion with a Boolean reply, using the same conversion rules as
    ''' ReceivePosLinkFileCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveWastageRowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' ReadOnly with no setter, so handlers can read the reply but cannot replace it.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-result completion for SaveOrderDetRow. A Nothing reply and a real False both read as
    ''' False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveOrderDetRowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing stops both an exception and cancelled = True from being passed. In that case the
        ''' error is raised first, because RaiseExceptionIfNecessary checks Error before Cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns cGetInstalledFontsResult, the same type as GetInstalledFontsCompletedEventArgs, so
    ''' both completions can be handled by code written for that one result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddFontCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler for this event can read Result only after checking that the call neither
        ''' failed nor was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As cGetInstalledFontsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetInstalledFontsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Counterpart of AddFontCompletedEventArgs, with the same result type and the same error and
    ''' cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInstalledFontsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The user state passed here is whatever object the caller supplied when starting the
        ''' call; it is not inspected by this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetInstalledFontsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetInstalledFontsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cAddMediaVoucherResult with AddMediaVoucherCompletedEventArgs, so a roll-back reply
    ''' and an add reply arrive in the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RollBackMediaVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddMediaVoucherResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled roll-back raises InvalidOperationException here rather than
                ' returning any result.
                Return CType(Me.results(0),cAddMediaVoucherResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The add counterpart of RollBackMediaVoucherCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddMediaVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddMediaVoucherResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to cAddMediaVoucherResult succeeds only when slot 0 holds that type, or
                ' Nothing.
                Return CType(Me.results(0),cAddMediaVoucherResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Its result type, cGetNutritionForPLUSResult, is distinct from the cGetNutritionResult of
    ''' GetNutritionCompletedEventArgs, so the two nutrition completions need separate handling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNutritionForPLUSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetNutritionForPLUSResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading this on a failed call throws TargetInvocationException; the original
                ' fault is its InnerException, which is the same object as Error.
                Return CType(Me.results(0),cGetNutritionForPLUSResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The only class here that returns cGetNutritionResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNutritionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetNutritionResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetNutritionResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' First of six classes whose Result is cPopulateJournalTransactionTableResult: the
    ''' ReprocessJournalTransactionToBillData, ValidateTXNData, FindTransactionGUID,
    ''' AddSalesFromTXNDatabase, ReprocessMISFiles and ReprocessFailedJournalFile completions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReprocessJournalTransactionToBillDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only this constructor sets the reply, so an instance's Result is fixed for its whole
        ''' lifetime.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ValidateTXNData; it uses the shared journal-transaction result type, so
    ''' validation and reprocessing replies can be handled alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateTXNDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                ' Failure and cancellation surface here as exceptions, not as a Nothing result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of FindTransactionGUID, reported through the same journal-transaction result type
    ''' as the reprocessing calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindTransactionGUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing reply in slot 0 gives Nothing here, so handlers must null-check Result
                ' even when Error is Nothing.
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of AddSalesFromTXNDatabase, using the shared journal-transaction result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSalesFromTXNDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept by reference; the caller must not reuse or clear it while handlers may
        ''' still read Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ReprocessMISFiles, using the shared journal-transaction result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReprocessMISFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the error check and the cast; caching the value in a local avoids
        ''' doing this work more than once.
        ''' </summary>
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ReprocessFailedJournalFile, the last of the six classes sharing
    ''' cPopulateJournalTransactionTableResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReprocessFailedJournalFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPopulateJournalTransactionTableResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Like its five siblings, this returns slot 0 only and ignores any later entries
                ' in the array.
                Return CType(Me.results(0),cPopulateJournalTransactionTableResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean-result completion for KeepAlive, with the same Nothing-to-False conversion as the
    ''' other Boolean classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' On a failed or cancelled call this throws rather than returning False, so a
                ' False Result always comes from a call that neither failed nor was cancelled.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of GetReceipt, returning a cGetReceiptResult that no other class here uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetReceiptResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a cGetReceiptResult or Nothing; anything else raises
                ' InvalidCastException.
                Return CType(Me.results(0),cGetReceiptResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cGetReceiptsListResult with GetTransactionListCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetReceiptsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Its getter behaves exactly as in GetTransactionListCompletedEventArgs, so one
        ''' list-handling routine can take the result from either event.
        ''' </summary>
        Public ReadOnly Property Result() As cGetReceiptsListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetReceiptsListResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of GetTransactionList, returning the same list type as GetReceiptsList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read only after Error and Cancelled are checked, or inside a Try block.
        ''' </summary>
        Public ReadOnly Property Result() As cGetReceiptsListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetReceiptsListResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ExportSelima, whose result type is cExportSelimaRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportSelimaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cExportSelimaRes
            Get
                Me.RaiseExceptionIfNecessary
                ' As with every reference-typed Result here, a Nothing slot returns Nothing
                ' instead of throwing.
                Return CType(Me.results(0),cExportSelimaRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ExportCaterNetSales, returning cExportSalesResult, which no other class here
    ''' uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportCaterNetSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Cancellation is recorded only through the cancelled flag given here; this class never
        ''' sets it itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cExportSalesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cExportSalesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cGenericSalesExportResult with TriggerGenericImportCompletedEventArgs, so both
    ''' trigger completions carry the same result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TriggerGenericExportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGenericSalesExportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast needs slot 0 to hold a cGenericSalesExportResult or Nothing.
                Return CType(Me.results(0),cGenericSalesExportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of TriggerGenericImport, whose Result uses the same cGenericSalesExportResult
    ''' type as the export trigger.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TriggerGenericImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGenericSalesExportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Handlers written for TriggerGenericExport's result can take this value
                ' unchanged, since the type is identical.
                Return CType(Me.results(0),cGenericSalesExportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of TriggerFourthTransactionExport, returning cDoExportResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TriggerFourthTransactionExportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cDoExportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws on failure or cancellation before this cast is reached.
                Return CType(Me.results(0),cDoExportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of TriggerTransactionExport, returning cTransactionExportResult, a different type
    ''' from the cDoExportResult of TriggerFourthTransactionExportCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TriggerTransactionExportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cTransactionExportResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing reply gives Nothing here, not an exception.
                Return CType(Me.results(0),cTransactionExportResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ImportFourthEmployees, returning cImportEmployeesResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportFourthEmployeesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A Nothing results array is accepted here, but reading Result later throws
        ''' NullReferenceException unless Error or Cancelled already caused an earlier throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cImportEmployeesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cImportEmployeesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of ExportQuinyxSales, returning cExportQuinyxSalesResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportQuinyxSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cExportQuinyxSalesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold that result type or Nothing for the cast to succeed.
                Return CType(Me.results(0),cExportQuinyxSalesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cValidateSalesResult with ValidateSalesCompletedEventArgs, so journal and sales
    ''' validation replies arrive in the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cValidateSalesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Only a call that neither failed nor was cancelled reaches this cast.
                Return CType(Me.results(0),cValidateSalesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Sales-validation counterpart of ValidateJournalCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidateSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here lets a handler match this reply to the validation request that
        ''' started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cValidateSalesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cValidateSalesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion of GetPreSalesHeader, returning cGetPreSalesHeaderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPreSalesHeaderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetPreSalesHeaderResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing reply gives Nothing; check for it before using the header result.
                Return CType(Me.results(0),cGetPreSalesHeaderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares cPreSalesBookingResult with UpdatePreSalesBookingCompletedEventArgs, so delete and
    ''' update replies can be handled by one routine.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeletePreSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPreSalesBookingResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled delete throws InvalidOperationException here rather than returning a
                ' result.
                Return CType(Me.results(0),cPreSalesBookingResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other pre-sales completions, Result here is cPreSalesBooking itself rather than a
    ''' result wrapper type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPreSalesBookingTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPreSalesBooking
            Get
                Me.RaiseExceptionIfNecessary
                ' The booking object in slot 0 is returned as it is, not copied, so changes made
                ' to it by a handler affect the instance held here.
                Return CType(Me.results(0),cPreSalesBooking)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The update counterpart of DeletePreSalesCompletedEventArgs, returning the same
    ''' cPreSalesBookingResult type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePreSalesBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in every class here, the constructor only stores its arguments; checks and conversion
        ''' are left until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cPreSalesBookingResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first if the update failed or was cancelled, and otherwise returns slot 0
                ' cast to cPreSalesBookingResult.
                Return CType(Me.results(0),cPreSalesBookingResult)
            End Get
        End Property
    End Class
    
End Namespace
