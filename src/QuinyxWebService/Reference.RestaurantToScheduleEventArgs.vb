' Carries the outcome of asynchronous web service calls to the handlers of their completion
' events, one class per operation. Every class passes the error, the cancelled flag and the
' caller's user state to AsyncCompletedEventArgs and keeps the raw results array itself. Its
' Result property first lets the base class throw when the call failed or was cancelled, and only
' then casts the first array element to the operation's return type. A handler should therefore
' check Error and Cancelled before reading Result, or be ready to catch what Result throws.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetRestaurantsAPIKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call; only element 0 is ever read, and any further elements are
        ''' kept but ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; when exception is set
        ''' or cancelled is True, Result throws before results is touched, so the array then need
        ''' not hold anything.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState, and its Error, Cancelled
            ' and UserState properties read them back.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RestaurantKey()
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled; the array is read only after
                ' both checks pass.
                Me.RaiseExceptionIfNecessary
                ' A cast, not a conversion: element 0 must be a RestaurantKey array or Nothing,
                ' otherwise InvalidCastException; a Nothing element yields Nothing, and an empty
                ' results array yields IndexOutOfRangeException.
                Return CType(Me.results(0),RestaurantKey())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetRestaurantsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the caller's array by reference, so any later change the owner makes to that array
        ''' shows through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Results arrive untyped as Object and are only given their type when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Restaurant()
            Get
                ' On a failed call this rethrows instead of returning Nothing, so a handler that
                ' wants to tolerate errors must test Error first.
                Me.RaiseExceptionIfNecessary
                ' Example: if results is {arr} and arr holds three Restaurant objects, Result
                ' returns arr itself with length 3, and every later read returns that same array.
                Return CType(Me.results(0),Restaurant())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetRestaurantCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same storage as the other completion types; element 0 is expected to be the typed
        ''' payload.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is what lets a handler tell apart several overlapping calls of
        ''' this operation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Restaurant()
            Get
                ' Cancellation wins over data: with cancelled True, Result throws even when
                ' results holds an array.
                Me.RaiseExceptionIfNecessary
                ' Although the operation returns a single restaurant, the payload is typed as a
                ' Restaurant array, so callers must index into it and allow for an empty array or
                ' Nothing.
                Return CType(Me.results(0),Restaurant())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateUnitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 matters for Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated here; a malformed results array surfaces only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Unit()
            Get
                ' Guards the read so a faulted update never hands back a stale or partial array.
                Me.RaiseExceptionIfNecessary
                ' Returns the Unit array exactly as stored; for {arr} holding two units, Result is
                ' arr with length 2.
                Return CType(Me.results(0),Unit())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlCreateUnitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a single createUnitInfo rather than an array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed once per completed call; the arguments keep no further state after
        ''' construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As createUnitInfo
            Get
                ' Error takes precedence: if Error is set, this throws before the cancelled flag
                ' or the data are considered.
                Me.RaiseExceptionIfNecessary
                ' Single-object cast: a Nothing element gives Nothing, and any other type in
                ' element 0 raises InvalidCastException.
                Return CType(Me.results(0),createUnitInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetUnitsAPIKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed payload sits in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base call must come first in a Visual Basic constructor, so the error and cancel
        ''' state are fixed before results is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnitKey()
            Get
                ' Makes Result unusable on failure; read Error directly to inspect the cause.
                Me.RaiseExceptionIfNecessary
                ' Yields the UnitKey array at index 0; a results array of length 0 throws
                ' IndexOutOfRangeException rather than returning Nothing.
                Return CType(Me.results(0),UnitKey())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetUnitsAPIKeyV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the earlier key lookup, but element 0 is expected to hold UnitKeyV2
        ''' items.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend visibility keeps construction inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnitKeyV2()
            Get
                ' Throws on fault or cancel before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' A UnitKey array in element 0 would not satisfy this cast, because arrays of
                ' different element types are not interchangeable here.
                Return CType(Me.results(0),UnitKeyV2())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the raw reply for the unit list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results reference is stored as passed, not validated or copied element by element.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Unit()
            Get
                ' Wraps a server or transport error in TargetInvocationException; the original
                ' error is its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the Unit array from index 0, or Nothing when that slot is Nothing.
                Return CType(Me.results(0),Unit())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetUnitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is consumed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other completion types, so every handler can rely on
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Unit()
            Get
                ' Ensures callers never read data from a cancelled lookup.
                Me.RaiseExceptionIfNecessary
                ' Even a single-unit lookup is typed as a Unit array, so the handler must check
                ' the length before taking item 0.
                Return CType(Me.results(0),Unit())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply for the customer list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception may be Nothing for a successful call, in which case Error is Nothing and
        ''' Result can be read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Customer()
            Get
                ' Throws InvalidOperationException if the call was cancelled, even if data
                ' arrived.
                Me.RaiseExceptionIfNecessary
                ' Example: results {arr} where arr holds five Customer objects gives Result of
                ' length 5; results {Nothing} gives Nothing.
                Return CType(Me.results(0),Customer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetResultTransferToPayrollCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds one ResultTransfer object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No defaults are applied; whatever the caller passes is what the properties report.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResultTransfer
            Get
                ' The fault check runs on every read, not once, so each access to Result throws
                ' again while Error is set.
                Me.RaiseExceptionIfNecessary
                ' Single-object cast; the wrong type in element 0 gives InvalidCastException.
                Return CType(Me.results(0),ResultTransfer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlInitiateTransferToPayrollCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds one TransferStatus value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the state of the initiating call exactly as reported.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransferStatus
            Get
                ' A failed initiation surfaces here as a thrown exception rather than as a status
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Cast of element 0 to TransferStatus; any other type there raises
                ' InvalidCastException.
                Return CType(Me.results(0),TransferStatus)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetPayrollCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payroll reply storage; index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction performs no checks on the payload shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Payroll()
            Get
                ' Prevents returning payroll data from a faulted or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Payroll array unchanged; its length is whatever the reply
                ' held, possibly 0.
                Return CType(Me.results(0),Payroll())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSalaryPeriodLockStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be the lock status text.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern, with a scalar payload.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on fault or cancel before the text is read.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict On, CType from Object to String goes through the Visual Basic
                ' runtime conversion, so a non-string value is converted to text rather than
                ' rejected, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetPayrollV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply for the second payroll form.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are fixed at construction; there are no setters.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PayrollV2()
            Get
                ' Guards the read exactly as in the first payroll form.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a PayrollV2 array; a Payroll array there raises
                ' InvalidCastException.
                Return CType(Me.results(0),PayrollV2())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetPayrollRawCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw payroll reply, index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The error and cancel state go to the base class, and the payload stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PayrollRaw()
            Get
                ' Rethrows a stored error on each access.
                Me.RaiseExceptionIfNecessary
                ' Returns the PayrollRaw array as stored.
                Return CType(Me.results(0),PayrollRaw())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateSectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Section array returned by the update.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor shape as every other completion type here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Section()
            Get
                ' A failed update throws here, so callers cannot mistake a failure for an empty
                ' section list.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to a Section array; a Nothing element returns Nothing.
                Return CType(Me.results(0),Section())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply for the section list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the results reference for a later Result read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Section()
            Get
                ' Cancellation is reported by throwing, not by returning an empty array.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Section array type as the update operation, so both replies can
                ' be handled alike.
                Return CType(Me.results(0),Section())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateDistrictsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the UpdateDistrict array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No transformation of the results occurs at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateDistrict()
            Get
                ' Error check first, then the cancel check, then the read.
                Me.RaiseExceptionIfNecessary
                ' Cast to an UpdateDistrict array; any other element type throws
                ' InvalidCastException.
                Return CType(Me.results(0),UpdateDistrict())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Category list reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; userState is passed through untouched.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Category()
            Get
                ' Throws on fault or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a Category array.
                Return CType(Me.results(0),Category())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetLeaveReasonsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Leave reason reply, index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the raw reply for typed access later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LeaveReason()
            Get
                ' Ensures a cancelled request yields an exception, not data.
                Me.RaiseExceptionIfNecessary
                ' Returns the LeaveReason array or Nothing.
                Return CType(Me.results(0),LeaveReason())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetLeaveApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the leave application list.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the deleted-applications variant below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LeaveApplication()
            Get
                ' Throws on fault or cancel before reading.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to a LeaveApplication array.
                Return CType(Me.results(0),LeaveApplication())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetDeletedLeaveApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the deleted leave applications, which share the LeaveApplication type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The shape matches the active list, so one handler can process both replies.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LeaveApplication()
            Get
                ' Guards the read as in every Result accessor here.
                Me.RaiseExceptionIfNecessary
                ' Returns the LeaveApplication array from element 0.
                Return CType(Me.results(0),LeaveApplication())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetLeaveApplicationsV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a single response object rather than an array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply for typed access.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetLeaveApplicationsV2Response
            Get
                ' Throws on fault or cancel.
                Me.RaiseExceptionIfNecessary
                ' A single-object cast to GetLeaveApplicationsV2Response; the wrong type gives
                ' InvalidCastException.
                Return CType(Me.results(0),GetLeaveApplicationsV2Response)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSchedulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Schedule list reply, index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Last of the completion types, built the same way as the others.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Schedule()
            Get
                ' Throws TargetInvocationException or InvalidOperationException before any data is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a Schedule array; an empty results array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),Schedule())
            End Get
        End Property
    End Class
    
End Namespace
