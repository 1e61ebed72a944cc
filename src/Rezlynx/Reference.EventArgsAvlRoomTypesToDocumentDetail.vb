' Carries the outcome of each asynchronous web service call to its completion handler, with one
' event-argument class per operation. Each class keeps the raw object array passed to its Friend
' constructor and hands the error, cancellation flag and caller state to AsyncCompletedEventArgs.
' Typed read-only properties then cast fixed slots of that array. Result always reads slot 0, and
' in the classes that have a second property it reads slot 1. Every getter calls
' RaiseExceptionIfNecessary first, so reading a result after a failed or cancelled call throws
' instead of returning a value. Nothing here copies or validates the array, so its length and
' element types must match what the getters expect.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    ''' <summary>
    ''' Two-value shape: slot 0 is read as cResponse and slot 1 as AvlRoomTypeItems. A one-element
    ''' array is accepted at construction and only fails, with IndexOutOfRangeException, when
    ''' AvlRoomTypeList is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetAvlRoomTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is held by reference exactly as given and never modified here. The only thing
        ''' that ties a slot to a meaning is the index each getter uses.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly, which is responsible for
        ''' filling results. The base constructor records exception, cancelled and userState, so
        ''' Error, Cancelled and UserState report them and RaiseExceptionIfNecessary can act on
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If results is Nothing and no error or cancellation was recorded, any getter fails
            ' with NullReferenceException when it indexes. If an error or cancellation was
            ' recorded, the exception check throws first and the array is never touched.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' When Error is set, this throws TargetInvocationException wrapping it; otherwise,
                ' when Cancelled is True, it throws InvalidOperationException. Only a clean
                ' completion reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict this cast is checked at run time. A Nothing element comes
                ' back as Nothing, and an element of any other type throws InvalidCastException
                ' here rather than later in the handler.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' Second value of the same call. It repeats the exception check, so a handler may read
        ''' this property without reading Result first.
        ''' </summary>
        Public ReadOnly Property AvlRoomTypeList() As AvlRoomTypeItems
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 is hard-wired. If the producer changes the array order, this cast fails
                ' with InvalidCastException instead of returning the wrong object.
                Return CType(Me.results(1),AvlRoomTypeItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-value shape: only slot 0 is read, so any further elements in results are kept but
    ''' never exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmschg_PostPaymentToRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same wiring as every constructor in this namespace: the base class keeps the error,
        ''' cancellation and state, and this class keeps only the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                ' The check runs on every read, not just the first. Each read of a failed or
                ' cancelled call throws again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-cResponse shape as the class above. Handlers for these completions can treat
    ''' Result the same way even though the types are distinct and not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_PreCheckInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' This getter has no non-throwing path. A handler that wants to avoid exceptions
                ' must test Error and Cancelled before reading Result.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single cResponse result, read from slot 0 under the same exception check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_RoomUpgradeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With an empty results array and no recorded error or cancellation, this line
                ' throws IndexOutOfRangeException.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape whose second slot is read as CIMAccounts. Result and accounts describe the
    ''' same call only because both read the same stored array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_GetAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Whatever the operation, Result reads index 0. That convention holds for every
                ' class in this namespace.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        ''' <summary>
        ''' The lower-case name is part of the public surface that handlers bind to. Renaming it
        ''' breaks those callers.
        ''' </summary>
        Public ReadOnly Property accounts() As CIMAccounts
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 1 is returned as Nothing without any error. Callers must
                ' null-check accounts separately from the exception check.
                Return CType(Me.results(1),CIMAccounts)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only a cResponse is exposed for this operation; no second slot is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_CreateAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns whatever the constructor stored at index 0, cast to cResponse, or
                ' Nothing if that element is Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-slot structure as the class above. The two are separate types, so a handler
    ''' declared for one cannot receive the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_UpdateAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and CIMTransactions in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_GetTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result does not depend on slot 1 existing. A one-element array still
                ' gives a valid Result.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
        
        Public ReadOnly Property transactions() As CIMTransactions
            Get
                Me.RaiseExceptionIfNecessary
                ' For results = {response, list}, Result returns response and transactions returns
                ' list. For results = {response}, this getter throws IndexOutOfRangeException
                ' while Result still works.
                Return CType(Me.results(1),CIMTransactions)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike most classes here, slot 0 holds an array of CIMTransaction rather than a cResponse,
    ''' so there is no separate status object to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_GetUnallocatedCreditsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CIMTransaction()
            Get
                Me.RaiseExceptionIfNecessary
                ' The stored object must itself be an array whose element type is CIMTransaction
                ' or a derived type. A plain Object() holding CIMTransaction elements does not
                ' convert and throws InvalidCastException. An empty array is returned as an empty
                ' array.
                Return CType(Me.results(0),CIMTransaction())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single cResponse result from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_AddPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Any further elements in results are ignored by this class.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Slot 0 is read as a CIMInvoice array. As with the unallocated-credits class, that array is
    ''' the whole result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_RetrievePayableInvoicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CIMInvoice()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot yields Nothing, which is different from an empty array. Handlers
                ' that loop over Result must allow for both.
                Return CType(Me.results(0),CIMInvoice())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Slot 0 is read as AllocatePaymentWebResponse rather than cResponse, so handler code written
    ''' against cResponse does not apply here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_AllocateExistingPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AllocatePaymentWebResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds a cResponse instead, this throws InvalidCastException even
                ' though the call succeeded.
                Return CType(Me.results(0),AllocatePaymentWebResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape with cResponse in slot 0 and MediaCodes in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscfg_GetMediaCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property MediaCodeList() As MediaCodes
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the same stored array as Result. Both values come from one completion and
                ' stay fixed for the life of this object.
                Return CType(Me.results(1),MediaCodes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single result typed GetAttributeConfigurationResponse in slot 0; no cResponse is exposed by
    ''' this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscfg_GetAttributeConfigurationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAttributeConfigurationResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing or mistyped element behaves as in the other getters: Nothing passes
                ' through, and a wrong type throws InvalidCastException.
                Return CType(Me.results(0),GetAttributeConfigurationResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Slot 0 is read as an OfflineReportSite array, and that array is the entire result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsrpt_GetOfflineReportsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OfflineReportSite()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array is the stored instance itself. Changes a handler makes to its
                ' elements are seen by any later read of Result on this object.
                Return CType(Me.results(0),OfflineReportSite())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and FinPeriodItems in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetFinPeriodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property FinPeriodList() As FinPeriodItems
            Get
                Me.RaiseExceptionIfNecessary
                ' Like every slot-1 getter, this depends on the array having at least two
                ' elements.
                Return CType(Me.results(1),FinPeriodItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and OrgSiteItems in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetOrgSitesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property OrgSiteList() As OrgSiteItems
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws before indexing when the call failed or was cancelled, so a missing
                ' second element is only reported for calls that completed normally.
                Return CType(Me.results(1),OrgSiteItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single cResponse result. The constructor and getter follow the same pattern as the other
    ''' single-slot classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_CreateResDiaryBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Single cResponse result from slot 0; further array elements, if any, are not exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_CreateZonalActivityBookingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Single cResponse result. Reading it after a failed call throws TargetInvocationException
    ''' wrapping the stored error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_AddReservationUpsellCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Single cResponse result. Reading it after a cancelled call throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_CreateProfileFeedBackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and DataExtractStatisticItems in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetDataExtractStatisticsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property DataExtractStatisticsList() As DataExtractStatisticItems
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {status, stats} gives DataExtractStatisticsList = stats.
                ' Results = {status, Nothing} gives Nothing, with no exception.
                Return CType(Me.results(1),DataExtractStatisticItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and ProfilesFeedbackItems in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetProfilesFeedbackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property ProfilesFeedbackList() As ProfilesFeedbackItems
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),ProfilesFeedbackItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and GroupRoomBlockHeaders in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetGroupRoomBlocksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        ''' The property name and its return type differ in wording. Only the cast below decides
        ''' what the property returns.
        ''' </summary>
        Public ReadOnly Property GroupRoomBlockList() As GroupRoomBlockHeaders
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),GroupRoomBlockHeaders)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single cResponse result from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsres_LinkProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and CNBEventItems in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCNBEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property EventList() As CNBEventItems
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CNBEventItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and CNBFunctionItems in slot 1. Its structure matches
    ''' the class above, but the slot-1 types differ, so the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCNBFunctionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property FunctionList() As CNBFunctionItems
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CNBFunctionItems)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape where slot 1 is an array of cpmsfin_FinTransSummary rather than a collection
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetFinTransByTimestampAndIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property syncFinTransList() As cpmsfin_FinTransSummary()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast needs an array whose runtime element type is cpmsfin_FinTransSummary or
                ' a derived type; otherwise it throws InvalidCastException.
                Return CType(Me.results(1),cpmsfin_FinTransSummary())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Slot 1 is a DocumentSummaryItem array. A similarly named class further down reads a
    ''' different element type, so handlers must use the right event-argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetDocumentSummaryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property syncDocumentSummaryList() As DocumentSummaryItem()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing and an empty array are both possible results and are not told apart
                ' here.
                Return CType(Me.results(1),DocumentSummaryItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and CompanyProfileFull in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscom_GetCompanyProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        ''' Despite its name, this is a read-only property that returns the stored slot-1 object. It
        ''' starts no new call.
        ''' </summary>
        Public ReadOnly Property GetCompanyProfile() As CompanyProfileFull
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CompanyProfileFull)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Slot 1 is a FinancialDocumentSummaryItem array, unlike the DocumentSummaryItem array read by
    ''' the similarly named class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsdoc_GetDocumentSummaryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property DocumentSummaryList() As FinancialDocumentSummaryItem()
            Get
                Me.RaiseExceptionIfNecessary
                ' If the stored array has the other summary element type, this throws
                ' InvalidCastException.
                Return CType(Me.results(1),FinancialDocumentSummaryItem())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-value shape: cResponse in slot 0 and a single FinancialDocumentDetail object in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsdoc_GetDocumentDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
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
        
        Public ReadOnly Property DocumentDetail() As FinancialDocumentDetail
            Get
                Me.RaiseExceptionIfNecessary
                ' Like every getter in this namespace, this returns only after the exception check
                ' passes, and it reads the same array captured when the object was constructed.
                Return CType(Me.results(1),FinancialDocumentDetail)
            End Get
        End Property
    End Class
    
End Namespace
