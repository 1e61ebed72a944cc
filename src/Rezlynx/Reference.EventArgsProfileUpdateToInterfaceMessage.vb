' Gives event handlers a typed view of the outcome of asynchronous calls to a SOAP web service.
' Each class inherits AsyncCompletedEventArgs, whose constructor keeps the error, the cancel flag
' and the caller's user state. The class itself keeps the raw results array it was handed. Every
' typed property first calls RaiseExceptionIfNecessary and then casts one fixed slot of that
' array, so a failed or cancelled call shows up as an exception on read rather than as a bad
' value. Slot 0 always carries the main reply, and classes with more properties read later slots
' in a fixed order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    ''' <summary>
    ''' Completion data for the profile summary update call, exposing only the cResponse in slot 0.
    ''' The DesignerCategory attribute keeps Visual Studio from opening the class in a designer, and
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_UpdateProfileSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the raw values of the finished call in the order the properties index them. It is
        ''' set once in the constructor and never replaced, so the object is read-only afterwards.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can create the object. The exception, cancel flag
        ''' and user state go to the base class, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself, not a copy, so a later change to an element of the
            ' caller's array would show through Result.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Throws before any cast when the call failed or was cancelled. A non-null
                ' exception is rethrown wrapped in a TargetInvocationException, and a cancelled
                ' call raises InvalidOperationException. Handlers should therefore check Error and
                ' Cancelled, or catch, before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the reply. A Nothing entry comes back as Nothing, an entry of
                ' another type throws InvalidCastException, and an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_UpdateProfileSummaryV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same single-slot layout as the first profile summary class: only index 0 is ever read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Base state is set before the array is stored, and neither can change later, so repeated
        ''' reads of Result give the same outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' On a cancelled call this throws even when slot 0 holds a reply, because the
                ' guard runs before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Cast to cResponse, the same reply type as the first version, so handler code
                ' taking a cResponse can serve both.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsprf_UpdateProfileSummaryV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Unlike the two earlier profile summary classes, slot 0 here is read as an
        ''' UpdateProfileSummaryV3WebResponse rather than a cResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As UpdateProfileSummaryV3WebResponse
            Get
                ' The guard runs on every read, not once, so each access to Result on a failed
                ' call throws anew.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds an object of an incompatible type, such as a cResponse, this
                ' cast throws InvalidCastException instead of returning Nothing.
                Return CType(Me.results(0),UpdateProfileSummaryV3WebResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscom_CreateCompanyProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Two slots are read here: 0 for the reply and 1 for the company reference string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Example: results {reply, ref}, exception Nothing and cancelled False let Result return
        ''' reply and CompanyRef return ref.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Each property runs the guard on its own. A handler that catches the exception
                ' from Result and then reads CompanyRef gets the same failure again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property CompanyRef() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the company reference. A one-element array makes this throw
                ' IndexOutOfRangeException even though Result works, and a Nothing entry converts
                ' to Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscom_UpdateCompanyProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only slot 0 is read, so any further elements the caller put in results are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Unlike the create call's arguments, this class reads no company reference, so handlers
        ''' of the update get the reply alone.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' A successful call with cancelled False and exception Nothing passes the guard
                ' and falls through to the cast below.
                Me.RaiseExceptionIfNecessary
                ' The reply is the only value this completion exposes.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscfg_LoadSiteIdsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, site list in slot 1; the property names map to these fixed indexes.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' A cancelled completion is built with cancelled True, after which both Result and
        ''' siteList throw InvalidOperationException instead of returning data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The guard has to come before the cast, or a failed call would hand the handler
                ' whatever slot 0 holds and hide the real error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property siteList() As SiteItems
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading only siteList still runs the guard, so skipping Result does not bypass a
                ' failure.
                Return CType(Me.results(1),SiteItems)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmscfg_RoomTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply-plus-list layout: slot 0 read as cResponse, slot 1 read as RoomTypeItems.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The results array must be filled in the same order the properties read it, or both casts
        ''' can fail.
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
        Public ReadOnly Property RoomTypeList() As RoomTypeItems
            Get
                ' Throws for a failed or cancelled call before reaching the list.
                Me.RaiseExceptionIfNecessary
                ' Reading slot 1 of a one-element array throws IndexOutOfRangeException; a Nothing
                ' entry gives Nothing.
                Return CType(Me.results(1),RoomTypeItems)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetEnquiriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the reply at index 0 and the enquiry list at index 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Error, cancel flag and user state are stored by the base constructor before the array is
        ''' kept here.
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
        Public ReadOnly Property SyncEnquiryList() As EnquirySummarys
            Get
                ' A handler should test Error before reading the list, since this guard throws
                ' rather than returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Shares the name SyncEnquiryList with the two following enquiry classes, but here
                ' slot 1 is an EnquirySummarys, so code shared across them cannot assume one list
                ' type.
                Return CType(Me.results(1),EnquirySummarys)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetEnquiryOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same two-slot layout as the previous enquiry class, with a different list type in slot
        ''' 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The cancel check here means a handler that ignores Cancelled gets
                ' InvalidOperationException on first read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property SyncEnquiryList() As EnquiryOptionSummarys
            Get
                Me.RaiseExceptionIfNecessary
                ' Here SyncEnquiryList is typed EnquiryOptionSummarys; an entry of another type
                ' throws InvalidCastException.
                Return CType(Me.results(1),EnquiryOptionSummarys)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetEnquiryWebsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, web enquiry list in slot 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Only callers in this assembly construct it, passing the array in the order the
        ''' properties expect.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Every property, including this one, raises the stored exception before reading
                ' the array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property SyncEnquiryList() As EnquiryWebSummarys
            Get
                Me.RaiseExceptionIfNecessary
                ' This third SyncEnquiryList is typed EnquiryWebSummarys; the index matches the
                ' other two enquiry classes.
                Return CType(Me.results(1),EnquiryWebSummarys)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_FinancialExportReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Three slots are read: 0 the reply, 1 a Date, 2 the transaction list.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The array is kept as given; Date and list values are converted only when their property
        ''' is read.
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
        Public ReadOnly Property AfterTimestamp() As Date
            Get
                ' Runs the guard again even if Result was already read.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing entry into the default Date, midnight of 1 January of year
                ' 1, rather than throwing. A boxed Date is returned as is, a string is parsed by
                ' Visual Basic conversion rules, and any value that cannot convert throws
                ' InvalidCastException.
                Return CType(Me.results(1),Date)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property TransactionList() As FinancialExportTransactions
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results {reply, d, list} return d from AfterTimestamp and list here; a
                ' two-element array makes only this property throw IndexOutOfRangeException.
                Return CType(Me.results(2),FinancialExportTransactions)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cim_FinancialExportReportV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Five slots, 0 to 4, hold the reply, afterTimestamp, beforeTimestamp, transactionList and
        ''' useLessThanToDate in that order. The list sits at a different index than in the first
        ''' export class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' All five values arrive in one array, so the caller must place each at the index its
        ''' property reads.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The reply keeps index 0 here as in every class, so only the later indexes shift
                ' between the two export versions.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property afterTimestamp() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives the default Date instead of an error, so a missing value
                ' reads as year 1.
                Return CType(Me.results(1),Date)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property beforeTimestamp() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' beforeTimestamp takes slot 2, which holds the list in the first export class.
                ' Code moved between the two versions must update the index.
                Return CType(Me.results(2),Date)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property transactionList() As FinancialExportTransactions
            Get
                Me.RaiseExceptionIfNecessary
                ' The list sits at slot 3 here, one step later than in the first export class,
                ' because beforeTimestamp comes before it.
                Return CType(Me.results(3),FinancialExportTransactions)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property useLessThanToDate() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 4 is cast to Boolean. A Nothing entry yields False, a string such as True
                ' or False converts by Visual Basic rules, and a value that cannot convert throws
                ' InvalidCastException.
                Return CType(Me.results(4),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, account list in slot 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor performs no check on the array, so a short or null array only fails when
        ''' a property is read.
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
        Public ReadOnly Property AccountList() As Accounts
            Get
                ' Throws the stored error or the cancel exception before the list is cast.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to Accounts; a Nothing entry is returned as Nothing.
                Return CType(Me.results(1),Accounts)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMAccountAddressesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply at index 0, address list at index 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The same guard runs on every read, so reading both properties on a failed call
                ' throws twice.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property AddressList() As AccountAddresses
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to AccountAddresses; a one-element array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(1),AccountAddresses)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply and document list in slots 0 and 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' User state passed here comes back through the base class's UserState, letting a handler
        ''' match this completion to the call that started it.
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
        Public ReadOnly Property DocumentList() As Documents
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to Documents.
                Return CType(Me.results(1),Documents)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the reply, slot 1 the transaction list.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Reading any property on a cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property TransactionList() As Transactions
            Get
                Me.RaiseExceptionIfNecessary
                ' This TransactionList is typed Transactions, unlike the
                ' FinancialExportTransactions read by the export classes.
                Return CType(Me.results(1),Transactions)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMDocumentNumbersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, document number list in slot 1.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stored state is never changed after this point, so the event arguments can be read
        ''' repeatedly with the same result.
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
        Public ReadOnly Property DocumentNumberList() As DocumentNumbers
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DocumentNumbers.
                Return CType(Me.results(1),DocumentNumbers)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMTransactionTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply and transaction track list in slots 0 and 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Throws the wrapped exception from the failed call rather than returning a reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property TransactionTrackList() As TransactionTracks
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to TransactionTracks; an entry of another type throws
                ' InvalidCastException.
                Return CType(Me.results(1),TransactionTracks)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMDocumentLinksPMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, document link list in slot 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' The guard comes first, so an error or cancel is reported before any index is
                ' read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property DocumentLinksPMSList() As DocumentLinksPMS
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DocumentLinksPMS.
                Return CType(Me.results(1),DocumentLinksPMS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetCIMTransactionSplitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply and transaction split list in slots 0 and 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' A handler reading only Result still needs Error checked first, or a catch around
                ' the read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property TransactionSplitList() As TransactionSplits
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to TransactionSplits.
                Return CType(Me.results(1),TransactionSplits)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetDenialsCRSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, denial list in slot 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property DenialsList() As DenialsCRSs
            Get
                Me.RaiseExceptionIfNecessary
                ' This DenialsList is typed DenialsCRSs; the next class uses the same property
                ' name with DenialsPMSs.
                Return CType(Me.results(1),DenialsCRSs)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetDenialsPMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same layout as the previous denial class, with a different list type in slot 1.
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
        Public ReadOnly Property DenialsList() As DenialsPMSs
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DenialsPMSs; passing the other denial list type throws
                ' InvalidCastException.
                Return CType(Me.results(1),DenialsPMSs)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetReservationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single-slot completion whose reply is a GetReservationResponse rather than a cResponse.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Only results(0) is ever read from the array given here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As GetReservationResponse
            Get
                ' Guard before the cast, as in every property of this namespace.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry yields Nothing; an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),GetReservationResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetReservationBookingLinesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a GetReservationBookingLinesResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As GetReservationBookingLinesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to GetReservationBookingLinesResponse.
                Return CType(Me.results(0),GetReservationBookingLinesResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetReservationTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a GetReservationTransactionsResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As GetReservationTransactionsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to GetReservationTransactionsResponse; no separate list property
                ' exists, unlike the sync transaction classes.
                Return CType(Me.results(0),GetReservationTransactionsResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetReservationProductsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a GetReservationProductsResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As GetReservationProductsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to GetReservationProductsResponse.
                Return CType(Me.results(0),GetReservationProductsResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_GetReservationProductRulesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a GetReservationProductRulesResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As GetReservationProductRulesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to GetReservationProductRulesResponse.
                Return CType(Me.results(0),GetReservationProductRulesResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_RemoveReservationProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a RemoveReservationProductResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RemoveReservationProductResponse
            Get
                ' A cancelled remove call throws here, so a handler cannot read a reply for it.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to RemoveReservationProductResponse.
                Return CType(Me.results(0),RemoveReservationProductResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_RemoveReservationProductRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding a RemoveReservationProductRuleResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RemoveReservationProductRuleResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to RemoveReservationProductRuleResponse.
                Return CType(Me.results(0),RemoveReservationProductRuleResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_AddPaymentTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding an AddPaymentTokenResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As AddPaymentTokenResponse
            Get
                ' Rethrows the stored exception wrapped in a TargetInvocationException; the
                ' original is in its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to AddPaymentTokenResponse.
                Return CType(Me.results(0),AddPaymentTokenResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cnb_AddEventPaymentTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding an AddEventPaymentTokenResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As AddEventPaymentTokenResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to AddEventPaymentTokenResponse.
                Return CType(Me.results(0),AddEventPaymentTokenResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsrga_AddGATokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single slot holding an AddGATokenResponse.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As AddGATokenResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to AddGATokenResponse.
                Return CType(Me.results(0),AddGATokenResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsbkg_BookingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, search results in slot 1.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Both properties share this guard, so an error surfaces whichever one is read
                ' first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResponse)
            End Get
        End Property

        '''<remarks/>
        Public ReadOnly Property SearchResults() As ReservationBookingSearchResults
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to ReservationBookingSearchResults; a one-element array throws
                ' IndexOutOfRangeException here only.
                Return CType(Me.results(1),ReservationBookingSearchResults)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sync_GetAttributesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply in slot 0, attribute list in slot 1.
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
        Public ReadOnly Property AttributeList() As Attributes
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to Attributes, the list type named in this namespace, not the
                ' Attribute base class of the .NET framework.
                Return CType(Me.results(1),Attributes)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmssys_SetInterfaceMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply-only completion; any further array elements are ignored.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As cResponse
            Get
                ' Throws for a failed or cancelled call before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 cast to cResponse.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmssys_RemoveInterfaceMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Reply-only completion with the same layout as the set call's arguments.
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
                ' Slot 0 cast to cResponse; a Nothing entry is returned as Nothing.
                Return CType(Me.results(0),cResponse)
            End Get
        End Property
    End Class

End Namespace
