' Carries the outcome of each asynchronous web service operation from the completed call to the
' event handlers that receive it, with one class per operation. Every class inherits
' AsyncCompletedEventArgs and is built with the raw result array, any exception, a cancellation
' flag and the caller's state object. The first three go straight to the base class, and the array
' is kept privately. Reading Result first lets the base class throw if the call failed or was
' cancelled, and only then converts element 0 of the array to the operation's declared return
' type. Handlers should check Error and Cancelled before reading Result, or expect it to throw.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListUsersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values returned by the operation. Only element 0 is ever read, and any further
        ''' elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in the same assembly can build these arguments. Handlers
        ''' receive them but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor call to come first. It fills the inherited Error,
            ' Cancelled and UserState that RaiseExceptionIfNecessary consults later.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this keeps the caller's array rather than a copy. If
            ' the array is changed after construction, Result reflects the change.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cListUsersResult
            Get
                ' If Error is set, this throws TargetInvocationException with that error as the
                ' inner exception. If Cancelled is True, it throws InvalidOperationException.
                ' Either way the cast below never runs.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing for this reference result. An element of
                ' another type throws InvalidCastException. A Nothing or empty array throws before
                ' any cast.
                Return CType(Me.results(0),cListUsersResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values for the add-user call. Result looks only at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four inputs as every sibling class, in the same order: results,
        ''' exception, cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array is accepted here without complaint. The failure only shows up later,
            ' when Result indexes into it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cAddUserResult
            Get
                ' The error and cancel check must stay ahead of the index. Otherwise a failed call
                ' with an empty array would raise IndexOutOfRangeException and hide the real
                ' Error.
                Me.RaiseExceptionIfNecessary
                ' For example, with results = {r}, Error = Nothing and Cancelled = False, this
                ' returns r viewed as cAddUserResult.
                Return CType(Me.results(0),cAddUserResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStockNetUserListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response array for the user-list request. Only the first slot carries the typed
        ''' result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState come from the base class. This class adds only the stored
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetStockNetUserListResult
            Get
                ' A handler that reads Result on a cancelled call gets InvalidOperationException
                ' here, so handlers should test Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' The conversion happens every time Result is read, so repeated reads repeat the
                ' check and the cast but return the same element.
                Return CType(Me.results(0),cGetStockNetUserListResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RecieveClerkMessageFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the values returned by the clerk-message upload call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception and cancelled arguments decide whether Result can later be read at all.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cWebServiceCallResult
            Get
                ' Rethrows the stored failure. The original exception is reached through
                ' InnerException of the TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' The element is expected to be a cWebServiceCallResult. Any other non-Nothing
                ' object throws InvalidCastException.
                Return CType(Me.results(0),cWebServiceCallResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPlusBarCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response slots for the barcode query. Element 0 holds the typed result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction never validates the array. Length and element type are only tested
        ''' implicitly when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetPlusBarCodeResult
            Get
                ' Throws before indexing when the call carried an error or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the same object instance that sits in element 0, not a copy, because
                ' this is a reference conversion.
                Return CType(Me.results(0),cGetPlusBarCodeResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPlusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result storage for the product query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes userState through unchanged so a handler can match this completion to the call
        ''' that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetPlusResult
            Get
                ' Success means Error is Nothing and Cancelled is False, and only in that case
                ' does execution reach the cast.
                Me.RaiseExceptionIfNecessary
                ' An empty array would throw IndexOutOfRangeException here even on a successful
                ' call.
                Return CType(Me.results(0),cGetPlusResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSalesGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned values for the sales-groups query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors every other constructor in this namespace. Changing the parameter order here
        ''' would break whatever code builds these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetSalesGroupsResult
            Get
                ' Raises the recorded exception or the cancellation before any data is exposed.
                Me.RaiseExceptionIfNecessary
                ' Converts the first element to cGetSalesGroupsResult. Nothing passes through as
                ' Nothing.
                Return CType(Me.results(0),cGetSalesGroupsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCallSys_CustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result storage for the customer update call. Its type is shared with the head-office and
        ''' dealer-code classes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three calls that return cUpdateCallSystemResult each get their own argument class,
        ''' even though the stored data has the same shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cUpdateCallSystemResult
            Get
                ' Keeps a failed update from looking like a Nothing result: the handler gets an
                ' exception instead.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as cUpdateCallSystemResult, the same type the two classes that
                ' follow return.
                Return CType(Me.results(0),cUpdateCallSystemResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCallSys_HeadOfficeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values from the head-office update call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancelled = True here makes every later read of Result throw InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cUpdateCallSystemResult
            Get
                ' Exceptions from the base class surface here and not in the constructor.
                Me.RaiseExceptionIfNecessary
                ' The conversion matches the customer and dealer-code variants, so code handling
                ' cUpdateCallSystemResult can serve all three.
                Return CType(Me.results(0),cUpdateCallSystemResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCallSys_DealerCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values for the dealer-code update.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the base class keeps exception and cancelled. This class adds the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cUpdateCallSystemResult
            Get
                ' Guards the cast below: it throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' An element of a different class throws InvalidCastException rather than
                ' returning Nothing.
                Return CType(Me.results(0),cUpdateCallSystemResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ShrinkDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values returned by the database shrink call. The typed result is the same class the
        ''' backup call uses.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards failure and state details to AsyncCompletedEventArgs unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cBackUpResult
            Get
                ' A shrink that failed remotely or was cancelled throws here instead of returning
                ' a result.
                Me.RaiseExceptionIfNecessary
                ' Shares cBackUpResult with BackupDatabaseCompletedEventArgs, so one handler
                ' routine can read either outcome.
                Return CType(Me.results(0),cBackUpResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckColsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response slots for the column-check call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As elsewhere, a Nothing results array is stored as is, and Result later throws
        ''' NullReferenceException if the call succeeded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cCheckColResult
            Get
                ' Checks the base-class state before touching the array.
                Me.RaiseExceptionIfNecessary
                ' Hands back element 0 as cCheckColResult.
                Return CType(Me.results(0),cCheckColResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BackupDatabaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for the database backup call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the same arguments as the shrink variant, and its Result has the same type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cBackUpResult
            Get
                ' A backup that raised an error reports it through this throw, wrapped in
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Element 0 converted to cBackUpResult. Nothing stays Nothing.
                Return CType(Me.results(0),cBackUpResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores what the error-logging call sent back.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base-class construction records whether the logging call itself failed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cLogErrorResult
            Get
                ' If the logging call failed, reading Result rethrows that failure, so handlers
                ' should check Error first.
                Me.RaiseExceptionIfNecessary
                ' Returns the typed logging outcome from the first slot.
                Return CType(Me.results(0),cLogErrorResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePosCmdStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the command-status update. Its typed result is shared with the
        ''' delete-file call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array reference passed here is the one Result reads later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRemoveUpdateFileResult
            Get
                ' Throws on error or cancellation before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Uses cRemoveUpdateFileResult, the same type DeleteFileCompletedEventArgs
                ' returns.
                Return CType(Me.results(0),cRemoveUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for the file delete call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the caller's userState so a handler can identify which delete finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cRemoveUpdateFileResult
            Get
                ' Makes a failed delete visible as an exception instead of a Nothing result.
                Me.RaiseExceptionIfNecessary
                ' Element 0 converted to cRemoveUpdateFileResult.
                Return CType(Me.results(0),cRemoveUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values returned when fetching one update file.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument contract as the other classes here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetUpdateFileResult
            Get
                ' Reading Result on a cancelled fetch throws InvalidOperationException at this
                ' point.
                Me.RaiseExceptionIfNecessary
                ' Returns the fetched file result from the first slot as cGetUpdateFileResult.
                Return CType(Me.results(0),cGetUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFileListFromServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values returned by the server file-list request.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copying or checking happens at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cServerFilesResult
            Get
                ' A failed list request surfaces here and not when the event is raised.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to cServerFilesResult. An element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),cServerFilesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFileFromServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for fetching a file from the server. It shares its result type with the
        ''' support-file and StockNet-data fetches.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetWebUpdateFileResult
            Get
                ' Ensures a handler never reads file data from a call that failed.
                Me.RaiseExceptionIfNecessary
                ' The same conversion appears in the support-file and StockNet-data classes below.
                Return CType(Me.results(0),cGetWebUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the application-file fetch.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Identical in shape to every sibling constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetApplicationFileResult
            Get
                ' Throws on a recorded error or a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as cGetApplicationFileResult. This result type is
                ' unlike the other file fetches, which use cGetWebUpdateFileResult.
                Return CType(Me.results(0),cGetApplicationFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSupportFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds what the support-file call returned.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The stored array is read only by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetWebUpdateFileResult
            Get
                ' Rethrows before data access, so cancellation is never mistaken for an empty
                ' result.
                Me.RaiseExceptionIfNecessary
                ' Shares the cGetWebUpdateFileResult conversion with GetFileFromServer.
                Return CType(Me.results(0),cGetWebUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFileFromStockNetDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response slots for the StockNet data file fetch.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the two other cGetWebUpdateFileResult classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetWebUpdateFileResult
            Get
                ' Throws if the fetch failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Element 0 viewed as cGetWebUpdateFileResult. Nothing is returned unchanged.
                Return CType(Me.results(0),cGetWebUpdateFileResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogOffSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values returned by the log-off call, typed like the log-on result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error and Cancelled from this call are kept in the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cLoginResult
            Get
                ' A log-off that failed throws here, so code reading Result only runs on success.
                Me.RaiseExceptionIfNecessary
                ' Uses cLoginResult, the same type LogonSessionCompletedEventArgs returns.
                Return CType(Me.results(0),cLoginResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogonSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the log-on call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes userState through so a handler can correlate this completion with the log-on that
        ''' started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cLoginResult
            Get
                ' Blocks access to a login result when the call errored or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts the first element to cLoginResult.
                Return CType(Me.results(0),cLoginResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the keep-alive reply. Element 0 carries a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the rest. The stored value is boxed inside the Object array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on error or cancellation, so the False below can never stand for a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' The value type changes the Nothing case: CType(Nothing, Boolean) yields False. A
                ' boxed True comes back as True, and a string like "True" is converted rather than
                ' rejected.
                Return CType(Me.results(0),Boolean)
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
        ''' Response values for the service test call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards failure details unchanged to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                ' Throws before exposing the test result if the call failed.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as cServiceTestResult.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmailFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores what the email-file call returned.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cResult
            Get
                ' A failed send raises TargetInvocationException here.
                Me.RaiseExceptionIfNecessary
                ' Converts to the plain cResult type. Nothing stays Nothing.
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the category query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor as every sibling.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CategoryReturnStruct
            Get
                ' Throws on error or cancellation ahead of the conversion.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as CategoryReturnStruct. An element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),CategoryReturnStruct)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStockItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for the stock-items query.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base-class arguments decide whether Result is readable.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProductReturnStruct
            Get
                ' Prevents reading product data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Converts the first slot to ProductReturnStruct.
                Return CType(Me.results(0),ProductReturnStruct)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpDateCompleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the update-complete reply as a boxed Boolean in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Matches the V2 class exactly apart from its name.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Because a Nothing element converts to False, this check is what separates a
                ' failure from a plain False reply.
                Me.RaiseExceptionIfNecessary
                ' For example, with results = {True}, Result returns True. With results =
                ' {Nothing}, it returns False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpDateCompleteV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the V2 update-complete call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as UpDateCompleteCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on error or cancellation before the Boolean conversion.
                Me.RaiseExceptionIfNecessary
                ' The same Boolean rules apply as in the non-V2 class: Nothing gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EncryptStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the string returned by the encryption call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored unchecked, like all the others.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call throws here instead of returning an empty or Nothing string.
                Me.RaiseExceptionIfNecessary
                ' CType to String converts rather than only casting. A boxed number 12 in element
                ' 0 would come back as "12", and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TestEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values from the email test call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTestEmailResult
            Get
                ' Throws if the test call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as cTestEmailResult.
                Return CType(Me.results(0),cTestEmailResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListRequestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the request list. Element 0 is expected to hold a whole array, not a single item.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The outer results array and the inner request array are separate objects. Only the outer
        ''' one is passed in here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cSentUpdateRequest()
            Get
                ' Throws on error or cancellation before the inner array is reached.
                Me.RaiseExceptionIfNecessary
                ' Returns the inner array itself, so changes a handler makes to its items are
                ' visible to every other reader of this Result.
                Return CType(Me.results(0),cSentUpdateRequest())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CurrentRequestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the current-request count as a boxed numeric value in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the sibling constructors.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Long
            Get
                ' The check must come first: a failed call would otherwise read as a count of 0.
                Me.RaiseExceptionIfNecessary
                ' CType to Long widens other numeric types. A boxed Integer 5 returns 5, and
                ' Nothing returns 0.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckDefragCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the defrag check results. Element 0 is itself an array of cCheckDefragResult.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation runs here. Length and type problems appear only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cCheckDefragResult()
            Get
                ' Throws on error or cancellation before the array is returned.
                Me.RaiseExceptionIfNecessary
                ' Returns the inner array by reference. An element 0 of a different array type
                ' throws InvalidCastException.
                Return CType(Me.results(0),cCheckDefragResult())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HeartBeatv3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for the v3 heartbeat. Its result type is shared with v2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the other heartbeat classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HeartBearResult_Result2
            Get
                ' A failed heartbeat throws here instead of looking like an empty reply.
                Me.RaiseExceptionIfNecessary
                ' Converts to HeartBearResult_Result2, the same type HeartBeatv2 returns.
                Return CType(Me.results(0),HeartBearResult_Result2)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PollReceiptVouchersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values returned by the receipt-voucher poll.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps userState so overlapping polls can be told apart by whoever handles the event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cPollReceiptVouchersResult
            Get
                ' Throws if the poll failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as cPollReceiptVouchersResult.
                Return CType(Me.results(0),cPollReceiptVouchersResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckSuspendedStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the suspended-status check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base-class arguments hold the call's failure state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cCheckSuspendedStatusResult
            Get
                ' Ensures a suspended status is never read from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to cCheckSuspendedStatusResult.
                Return CType(Me.results(0),cCheckSuspendedStatusResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HeartBeatv4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response storage for the v4 heartbeat, which has its own result type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument constructor as its siblings.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cHeartBeatv4Result
            Get
                ' Throws on error or cancellation before any conversion.
                Me.RaiseExceptionIfNecessary
                ' Returns cHeartBeatv4Result, unlike the Result2 type the v2 and v3 heartbeats
                ' use.
                Return CType(Me.results(0),cHeartBeatv4Result)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HeartBeatv2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the v2 heartbeat.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction is identical to HeartBeatv3CompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HeartBearResult_Result2
            Get
                ' Rethrows a recorded failure wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Shares HeartBearResult_Result2 with v3.
                Return CType(Me.results(0),HeartBearResult_Result2)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HeartBeatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply from the original heartbeat call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HeartBearResult_Result
            Get
                ' Throws before the cast if the heartbeat errored or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Uses HeartBearResult_Result, which differs from the Result2 type of v2 and v3,
                ' so handlers cannot be shared across these versions without a conversion.
                Return CType(Me.results(0),HeartBearResult_Result)
            End Get
        End Property
    End Class
    
End Namespace
