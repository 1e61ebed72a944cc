' Holds the completion arguments for asynchronous service calls, one class per operation, each
' keeping the call's output values in an Object array. The base AsyncCompletedEventArgs stores the
' error, the cancel flag and the caller's user state. Each Result getter reads a slot of the array
' only after RaiseExceptionIfNecessary has confirmed the call neither failed nor was cancelled.
' Option Strict On forbids implicit narrowing from Object, so every getter converts its slot with
' an explicit CType. An instance is built once with the full output array and is then only read.
Option Strict On
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them.
    ''' DesignerCategory("code") makes Visual Studio open the file as plain code instead of in the
    ''' component designer. Every class in the file carries the same three attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockTaker_GetRecipesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Output values of the completed call, in the order the operation returned them; slot 0 is
        ''' the return value. The array reference is kept as passed and is never copied or resized
        ''' here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The exception and
        ''' cancel flag describe how the call ended, and userState is the object the caller supplied
        ''' when starting it, handed back through UserState so that concurrent completions can be
        ''' matched to their requests.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class must receive the error and cancel flag first, because
            ' RaiseExceptionIfNecessary reads them back from there.
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is stored, so any later change to the caller's array shows
            ' through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetRecipesResult
            Get
                ' If Error is set, this throws a TargetInvocationException that wraps it;
                ' otherwise, if Cancelled is true, it throws an InvalidOperationException. Result
                ' therefore returns a value only for a call that succeeded, and handlers should
                ' test e.Error and e.Cancelled before reading it.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing, and an object of another type raises
                ' InvalidCastException. A Nothing array gives NullReferenceException and an empty
                ' one gives IndexOutOfRangeException.
                Return CType(Me.results(0),cStockTaker_GetRecipesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockTaker_LogoffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same one-slot layout as above; only slot 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed like every other class here, so the rules stated for the first constructor
        ''' hold for it unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before any cast is attempted, so an unfinished cast never hides a failed
                ' or cancelled logoff.
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Boolean goes through the Visual Basic runtime conversion. A
                ' Nothing slot yields False, so a missing value looks the same as a False reply. A
                ' boxed string such as "True" is parsed rather than rejected.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportRezDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Output array for the import call; slot 0 holds a cRezDataImportResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the same four values as every constructor in this file, in the same order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRezDataImportResult
            Get
                ' The guard runs on every read, so reading Result twice on a failed call throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' A reference-type cast: a Nothing slot passes through unchanged, and any other
                ' type throws InvalidCastException.
                Return CType(Me.results(0),cRezDataImportResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReCalcBusSheetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a numeric value that converts to Long.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation is performed, so a results array of the wrong length is only noticed when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Long
            Get
                ' The getter fails on error or cancellation before the numeric conversion is
                ' reached.
                Me.RaiseExceptionIfNecessary
                ' CType to Long uses the Visual Basic conversion. A Nothing slot gives 0, a boxed
                ' Integer widens without loss, and a boxed Double is rounded to the nearest even
                ' value, so 2.5 becomes 2 and 3.5 becomes 4.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetClerkDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Output array whose slot 0 holds a cGetClerkDetailsResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As with every class in the file, the Friend constructor keeps creation within this
        ''' assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetClerkDetailsResult
            Get
                ' Confirms success before the clerk-details value is exposed.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot comes back as Nothing, so callers still need a null check after a
                ' successful call.
                Return CType(Me.results(0),cGetClerkDetailsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTARecordsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cGetTARecordsResult; GetTAListV2CompletedEventArgs below reads the same
        ''' type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outputs without copying them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetTARecordsResult
            Get
                ' Raises for a failed or cancelled call before the value is cast.
                Me.RaiseExceptionIfNecessary
                ' Any other type in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),cGetTARecordsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClockOffByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cClockOffByIDResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Follows the shared constructor pattern: the base gets the exception, cancel flag and
        ''' user state, and this class keeps only the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cClockOffByIDResult
            Get
                ' Guard before the cast, as in every getter here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is returned as Nothing rather than raising an exception.
                Return CType(Me.results(0),cClockOffByIDResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTAListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The only class in the file that reads two slots: slot 0 holds the record array and slot
        ''' 1 the szError string. The array must therefore have at least two elements for szError to
        ''' be readable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Slot order comes from whoever builds the array, and both getters depend on that order
        ''' being kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTimeAttendanceRec()
            Get
                ' Each getter runs the guard on its own, so reading Result or szError after a
                ' failure or cancellation throws either way.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to an array of cTimeAttendanceRec. A Nothing slot gives Nothing
                ' rather than an empty array, so callers must check for Nothing before looping.
                Return CType(Me.results(0),cTimeAttendanceRec())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szError() As String
            Get
                ' The guard runs here too, so szError cannot be used to read an error text on a
                ' call that failed at the transport level; that failure is only available through
                ' Error.
                Me.RaiseExceptionIfNecessary
                ' Reads the second slot. A Nothing slot stays Nothing, and a non-string value such
                ' as a boxed Integer 5 is converted to its text, "5".
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTAListV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the same cGetTARecordsResult type as GetTARecordsCompletedEventArgs, not
        ''' the array and error pair returned by GetTAList.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern; the array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetTARecordsResult
            Get
                ' Fails on error or cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is passed through as Nothing.
                Return CType(Me.results(0),cGetTARecordsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to convert to Long.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outputs unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Long
            Get
                ' Guard before the numeric conversion.
                Me.RaiseExceptionIfNecessary
                ' Uses the same Long conversion as ReCalcBusSheets: a Nothing slot gives 0 and a
                ' fractional value is rounded to the nearest even number.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemovePaidInPaidOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cRemovePaidInPaidOutResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class owns the error, cancel flag and user state; this class keeps only the
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRemovePaidInPaidOutResult
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Any other type in slot 0 raises InvalidCastException.
                Return CType(Me.results(0),cRemovePaidInPaidOutResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkCommandFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus, the return type shared by most of the PosLink receive
        ''' operations in this file.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-value constructor as the rest of the file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' The guard comes first, so a status is only read from a call that completed.
                Me.RaiseExceptionIfNecessary
                ' The explicit CType is required because Option Strict forbids narrowing from
                ' Object implicitly.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to eNumReturnStatus in the same way as the other
                ' status-returning classes.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceiveKVDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReceiveKVDataResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReceiveKVDataResult
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is returned as Nothing.
                Return CType(Me.results(0),cReceiveKVDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendBillTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cSendBillTransactionResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor; only the reference to the outputs is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cSendBillTransactionResult
            Get
                ' Fails on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Any other type in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),cSendBillTransactionResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerFeedBackIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cGetCustomerFeedBackIDResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs without copying them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetCustomerFeedBackIDResult
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot passes through as Nothing.
                Return CType(Me.results(0),cGetCustomerFeedBackIDResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkFilev2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Status conversion identical to the other eNumReturnStatus getters.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportFishBowlMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cExportMenuResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cExportMenuResult
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is returned as Nothing, so callers still check for it.
                Return CType(Me.results(0),cExportMenuResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResendSalesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Guard before the status is read.
                Me.RaiseExceptionIfNecessary
                ' Explicit conversion from Object to eNumReturnStatus.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResendSalesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus, the same return type as ResendSalesCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Fails on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to the status type.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProcessBadTransCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Throws before the cast for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Same status conversion as the other receive and resend results.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Explicit status conversion, required by Option Strict.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FixClerkVatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a String, the only String-typed Result in this file.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot stays Nothing rather than becoming an empty string, and a
                ' non-string value is converted to its text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPosLinkJournalToDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cPosLinkJournalResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cPosLinkJournalResult
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' Any other type in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),cPosLinkJournalResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthTillCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cAuthTillResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cAuthTillResult
            Get
                ' Fails on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is passed through as Nothing.
                Return CType(Me.results(0),cAuthTillResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cServiceTestResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Reference-type cast; a mismatched type throws InvalidCastException.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkJournalv2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Status conversion as elsewhere in the file.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkOpenTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Explicit conversion of slot 0 to the status type.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceiveClerkFingerPrintCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to eNumReturnStatus.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindSalesDifferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReProcessJournalFileResult, a type shared with FixVatArea,
        ''' FindSalesDifference2, FixDoubleJournal and ReProcessJournalFile.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReProcessJournalFileResult
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot is returned as Nothing.
                Return CType(Me.results(0),cReProcessJournalFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuildTxnFromJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cBuildTXNFromJNLResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cBuildTXNFromJNLResult
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Any other type in slot 0 raises InvalidCastException.
                Return CType(Me.results(0),cBuildTXNFromJNLResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompareMediaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cCompareMediaResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cCompareMediaResult
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Reference-type cast; a Nothing slot passes through.
                Return CType(Me.results(0),cCompareMediaResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ComparePluSeatAreaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cComparePluSeatAreaResult, the same type as
        ''' MakePLUSeatingAreaFromTransaction returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cComparePluSeatAreaResult
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' A mismatched type throws InvalidCastException.
                Return CType(Me.results(0),cComparePluSeatAreaResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MakePLUSeatingAreaFromTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reuses cComparePluSeatAreaResult as its slot 0 type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cComparePluSeatAreaResult
            Get
                ' Fails on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot comes back as Nothing.
                Return CType(Me.results(0),cComparePluSeatAreaResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FixVatAreaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReProcessJournalFileResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReProcessJournalFileResult
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the other journal-reprocessing results.
                Return CType(Me.results(0),cReProcessJournalFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindSalesDifference2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReProcessJournalFileResult, as in FindSalesDifference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReProcessJournalFileResult
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot passes through unchanged.
                Return CType(Me.results(0),cReProcessJournalFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FixDoubleJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReProcessJournalFileResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReProcessJournalFileResult
            Get
                ' Raises before the cast.
                Me.RaiseExceptionIfNecessary
                ' A mismatched type throws InvalidCastException.
                Return CType(Me.results(0),cReProcessJournalFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReProcessJournalFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a cReProcessJournalFileResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cReProcessJournalFileResult
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Reference-type cast of slot 0.
                Return CType(Me.results(0),cReProcessJournalFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkJournalv3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As eNumReturnStatus
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Status conversion as in the other journal receive classes.
                Return CType(Me.results(0),eNumReturnStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceivePosLinkJournalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Boolean here, unlike the v2 and v3 journal results, which return
        ''' eNumReturnStatus.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outputs by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guard before the conversion.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to False, so a missing value reads the same as a False
                ' reply.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReprocessPosLinkFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Shared constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion through the Visual Basic runtime: a Nothing slot gives False,
                ' and a string such as "True" is parsed.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
