' Defines the argument types that carry the outcome of asynchronous web-service calls to their
' completion handlers, one type per operation, all built on AsyncCompletedEventArgs. Each type
' gets the raw results array, the error, the cancellation flag and the caller's state through a
' Friend constructor, so only code in this assembly can create one. Handlers can read Error,
' Cancelled and UserState from the base class at any time. Reading Result first re-throws any
' stored failure, and only then casts the first element of the results array to the operation's
' return type. None of these types reassigns its field after construction, so repeated reads of
' Result give the same outcome unless the array's owner changes its contents.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    ''' <summary>
    ''' Carries the outcome of the schedules-for-all-units call as a Schedule array. The same layout
    ''' recurs in each class below: a private results array plus a guarded, casting Result getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSchedulesForAllUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values as untyped objects. The getter reads only element 0, so
        ''' any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly. The base class keeps exception,
        ''' cancelled and userState and exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Schedule()
            Get
                ' Runs before the cast, so the cast is reached only for a successful call. A
                ' non-Nothing Error is re-thrown wrapped in TargetInvocationException; otherwise
                ' Cancelled True raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' With results = {Schedule(){a, b}}, Error Nothing and Cancelled False, this
                ' returns that same two-item array. A Nothing element returns Nothing rather than
                ' an empty array.
                Return CType(Me.results(0),Schedule())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the deleted-schedules call, also yielding a Schedule array.
    ''' DebuggerStepThrough makes the debugger step over these members, so inspect Result from the
    ''' handler instead. DesignerCategory("code") opens the file in the code view rather than a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetDeletedSchedulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps a reference to the caller's array, not a copy, so later changes its owner
            ' makes to that array show through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Schedule()
            Get
                ' Error is checked ahead of Cancelled, so a call that both failed and was
                ' cancelled reports the failure. The original exception is the InnerException of
                ' the thrown TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Schedule())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is one SchedulesV2Response object rather than an array, so
    ''' callers get a single response container from element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSchedulesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing and empty arrays are accepted unchanged. The failure then appears only when
            ' Result indexes element 0, as NullReferenceException or IndexOutOfRangeException.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SchedulesV2Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting from Object, CType only checks the runtime type, so an element of any
                ' other type throws InvalidCastException here even with Option Strict Off.
                Return CType(Me.results(0),SchedulesV2Response)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Counterpart for the V3 schedules call, returning a single SchedulesV3Response. It matches
    ''' the V2 class and differs only in the cast target.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSchedulesV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SchedulesV3Response
            Get
                ' Each read of Result repeats this check and the cast, and nothing is cached. A
                ' failed call therefore throws on every read, not just the first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SchedulesV3Response)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the schedule-tasks call, returning a ScheduleTask array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetScheduleTasksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does no validation, so element types are checked only later, by the
            ' Result getter.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ScheduleTask()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, so a handler that modifies the returned
                ' ScheduleTask array changes what later reads of Result return.
                Return CType(Me.results(0),ScheduleTask())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the shift-categories call, returning a ShiftCategory array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetShiftCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and assigned only in the constructor, so this class offers no way to replace the
        ''' results after the event is raised.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShiftCategory()
            Get
                ' UserState stays readable from the base class even when this line throws. That
                ' lets a handler match a failed call to the request it made.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShiftCategory())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the agreements call, returning an Agreement array. The V2
    ''' agreements class below returns a single AgreementsV2Response instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Agreement()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} with no error gives a Nothing Agreement array, so
                ' code that loops over the result should test it for Nothing first.
                Return CType(Me.results(0),Agreement())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the overtime-methods call, returning an OvertimeMethod array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetOvertimeMethodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OvertimeMethod()
            Get
                ' Because the check throws rather than returning Nothing, Result alone cannot tell
                ' a failed call from a Nothing result. Read Error, or catch the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OvertimeMethod())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the deleted-employees call, returning a DeletedEmployee array, a
    ''' different type from the Employee arrays of the employee-list classes below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetDeletedEmployeesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Parameter order (results, exception, cancelled, userState) is the same in every
        ''' constructor here. The last three pass straight to the base constructor in that order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DeletedEmployee()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeletedEmployee())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the reverse-transactions call, returning a reverseInfo array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlReverseTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As reverseInfo()
            Get
                ' A handler that reads Result without first testing Error must be ready to catch
                ' TargetInvocationException and inspect its InnerException.
                Me.RaiseExceptionIfNecessary
                ' If the property's type is ever changed, change this CType target too. With
                ' Option Strict Off a mismatched target could still compile and then fail only at
                ' run time on the implicit return conversion.
                Return CType(Me.results(0),reverseInfo())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the V2 employees call. Its Result is an Employee array, the same
    ''' type as the unversioned class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEmployeesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Employee()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the element as is; no filtering or copying happens between the stored
                ' results and the caller.
                Return CType(Me.results(0),Employee())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the employees call, returning an Employee array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEmployeesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Employee()
            Get
                ' A Cancelled call with no Error throws InvalidOperationException here, so
                ' cancellation is not reported as a Nothing result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Employee())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the employee-skills call, whose Result is a single
    ''' GetEmployeeSkillsResponse object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEmployeeSkillsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEmployeeSkillsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must already be a GetEmployeeSkillsResponse; any other runtime type
                ' fails the cast instead of being converted.
                Return CType(Me.results(0),GetEmployeeSkillsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the employee-groups call, returning a Group array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEmployeeGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored exactly as received, including any elements past index 0 that
            ' Result never reads.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Group()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Group())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the districts call, returning a District array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetDistrictsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As District()
            Get
                ' Reading Result from several handlers of the same event runs this check once per
                ' read, so each reader sees the same exception on failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),District())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the roles call, returning a Role array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Role()
            Get
                Me.RaiseExceptionIfNecessary
                ' For a successful call, e.g. results = {Role(){r}}, the one-item array comes
                ' back; reading Result twice returns the same array reference both times.
                Return CType(Me.results(0),Role())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the agreement-templates call, returning an AgreementTemplate array;
    ''' the V2 templates class further down returns a single response object instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementTemplatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AgreementTemplate()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AgreementTemplate())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the V2 agreements call, whose Result is one AgreementsV2Response
    ''' rather than an Agreement array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementsV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AgreementsV2Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the single object in element 0 is returned; any array data must be read
                ' from within that response object.
                Return CType(Me.results(0),AgreementsV2Response)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the delete-salary-compensations call, returning a
    ''' SalaryCompensation array; the update and get classes that follow share this result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlDeleteSalaryCompensationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SalaryCompensation()
            Get
                ' Because the three salary-compensation classes are distinct types, a handler for
                ' one cannot receive arguments meant for another even though their Result types
                ' match.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SalaryCompensation())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-salary-compensations call, returning a
    ''' SalaryCompensation array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateSalaryCompensationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SalaryCompensation()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SalaryCompensation())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the get-salary-compensations call, returning a SalaryCompensation
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetSalaryCompensationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SalaryCompensation()
            Get
                Me.RaiseExceptionIfNecessary
                ' The base class's Error is the only place a failure is stored; a successful call
                ' with a Nothing element still returns Nothing here.
                Return CType(Me.results(0),SalaryCompensation())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the get-eligibility-rules call, returning an EligibilityRule array;
    ''' the update and delete classes below share this result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEligibilityRulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EligibilityRule()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EligibilityRule())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-eligibility-rules call, returning an EligibilityRule
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateEligibilityRulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Like the other constructors, this one only forwards and stores; it raises nothing
            ' itself, so every failure surfaces later through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EligibilityRule()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EligibilityRule())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the delete-eligibility-rules call, returning an EligibilityRule
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlDeleteEligibilityRulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EligibilityRule()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EligibilityRule())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-standard-bank-holidays call, returning a
    ''' standardBankHoliday array shared with the get class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateStandardBankHolidaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As standardBankHoliday()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),standardBankHoliday())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the getStandardBankHolidays call, returning a standardBankHoliday
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlgetStandardBankHolidaysCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As standardBankHoliday()
            Get
                ' Runs on every access, so a handler can wrap just the Result read in a try block
                ' and still use Error and UserState outside it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),standardBankHoliday())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the V2 agreement-templates call, whose Result is one
    ''' AgreementTemplatesV2Response object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementTemplatesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AgreementTemplatesV2Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AgreementTemplatesV2Response)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the agreement-templates salary-types call, whose Result is one
    ''' AgreementTemplatesSalaryTypesResponse object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementTemplatesSalaryTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AgreementTemplatesSalaryTypesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting from Object, a Nothing element passes through as Nothing, so a
                ' successful call can still give callers a Nothing response object.
                Return CType(Me.results(0),AgreementTemplatesSalaryTypesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the process-leaves call, returning a ProcessLeavesRecord array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlProcessLeavesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProcessLeavesRecord()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns one ProcessLeavesRecord array as stored; the getter does not count or
                ' check its items.
                Return CType(Me.results(0),ProcessLeavesRecord())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-absence call, returning an AbsenceRecord array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateAbsenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AbsenceRecord()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AbsenceRecord())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the employee-portrait call, whose Result is one Portrait object
    ''' rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetEmployeePortraitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Portrait
            Get
                Me.RaiseExceptionIfNecessary
                ' A single object comes back, so there is no array to test for length; test the
                ' value for Nothing before use.
                Return CType(Me.results(0),Portrait)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the agreement-info-by-date call, returning an AgreementInfoByDate
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetAgreementInfoByDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AgreementInfoByDate()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AgreementInfoByDate())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-employees call, returning an UpdateEmployee array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateEmployeesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateEmployee()
            Get
                ' Failure reporting matches the read-style classes above: an error or a
                ' cancellation from an update call also surfaces only when Result is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateEmployee())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-employee-portraits call, returning an
    ''' UpdateEmployeePortrait array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateEmployeePortraitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateEmployeePortrait()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateEmployeePortrait())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the base-schedule rolled-out-hours call, whose Result is one
    ''' baseScheduleRolloutData object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetBaseScheduleRolledoutHoursCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As baseScheduleRolloutData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),baseScheduleRolloutData)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-shift-types call, returning an UpdateShiftType array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateShiftTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateShiftType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateShiftType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-manual-salaries call, returning an updateManualSalary
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateManualSalariesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As updateManualSalary()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),updateManualSalary())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the get-time-punches call, whose Result is one
    ''' GetTimePunchesResponse object, unlike the UpdateTimePunch array of the next class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetTimePunchesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetTimePunchesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetTimePunchesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the update-time-punches call, returning an UpdateTimePunch array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlUpdateTimePunchesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateTimePunch()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateTimePunch())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the punch call, whose Result is one PunchValidation object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlPunchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PunchValidation
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter adds no checks beyond the base class's, so any result stored in
                ' PunchValidation is returned as is for the caller to interpret.
                Return CType(Me.results(0),PunchValidation)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the active-and-absence-hours call, returning an EmployeeTime array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsdlGetActiveAndAbsenceHoursCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EmployeeTime()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: with Error set to some exception, reading Result throws before this
                ' line runs, so results is never indexed and its contents do not matter.
                Return CType(Me.results(0),EmployeeTime())
            End Get
        End Property
    End Class
    
End Namespace
