Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace KXEpos
    
    ''' <summary>
    ''' These types are serialized in the service's XML namespace, and property names are the
    ''' element names in the messages. Renaming a property or changing the namespace stops responses
    ''' from mapping onto these fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Public Class BedroomOccupants
        
        ''' <summary>
        ''' Results can be Nothing as well as empty when no occupants come back. Callers should
        ''' handle both and read Error alongside.
        ''' </summary>
        Private resultsField() As BedroomOccupant
        
        ''' <summary>
        ''' Error travels in the same response object as Results; when the message has no error
        ''' element, the serializer leaves this field as Nothing.
        ''' </summary>
        Private errorField As KxResult
        
        '''<remarks/>
        Public Property Results() As BedroomOccupant()
            Get
                ' Returns the stored array reference rather than a copy, so changes a caller makes
                ' to its slots are seen by every other holder of this object.
                Return Me.resultsField
            End Get
            Set
                ' The setter stores whatever reference it is given without validation; assigning
                ' Nothing makes later reads of Results return Nothing.
                Me.resultsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Error]() As KxResult
            Get
                ' Returns the same KxResult instance each time, so edits made through one
                ' reference show up through all of them.
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Public Class BedroomOccupant
        
        ''' <summary>
        ''' Value-type fields fall back to 0, False or the minimum Date when their element is
        ''' missing. An absent value therefore looks the same as a real zero or False.
        ''' </summary>
        Private personIDField As Integer
        
        ''' <summary>
        ''' EventModuleID is an Integer here and on EventAccount, so the two can be compared
        ''' directly, without the string conversion that EventID needs.
        ''' </summary>
        Private eventModuleIDField As Integer
        
        ''' <summary>
        ''' Nothing here checks that ArrivalDate comes before DepartureDate; a missing element
        ''' leaves Date.MinValue.
        ''' </summary>
        Private arrivalDateField As Date
        
        ''' <summary>
        ''' A missing departure reads as Date.MinValue, which sorts before every real arrival, so a
        ''' test such as "arrival &lt;= today &lt;= departure" is False for that occupant.
        ''' </summary>
        Private departureDateField As Date
        
        ''' <summary>
        ''' Unlike the value-type fields, the String fields stay Nothing when their element is
        ''' absent, so text reads need a Nothing check.
        ''' </summary>
        Private personNameField As String
        
        ''' <summary>
        ''' A missing element leaves this False, so an occupant whose record omits the flag looks
        ''' barred from posting and cannot be told apart from one that is explicitly barred.
        ''' </summary>
        Private allowBarPostingField As Boolean
        
        ''' <summary>
        ''' RoomName is passed through as received, with no trimming or format check.
        ''' </summary>
        Private roomNameField As String
        
        ''' <summary>
        ''' EventID is a String here but an Integer on EventAccount. Matching an occupant to an
        ''' event account needs a conversion that fails on non-numeric text.
        ''' </summary>
        Private eventIDField As String
        
        ''' <summary>
        ''' EventTitle also appears on EventAccount, but the two are separate fields filled by
        ''' different calls, and nothing here keeps them in step.
        ''' </summary>
        Private eventTitleField As String
        
        '''<remarks/>
        Public Property PersonID() As Integer
            Get
                ' Zero is both the default and a possible real value, so PersonID = 0 cannot on
                ' its own show that the element was missing.
                Return Me.personIDField
            End Get
            Set
                Me.personIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EventModuleID() As Integer
            Get
                Return Me.eventModuleIDField
            End Get
            Set
                Me.eventModuleIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ArrivalDate() As Date
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepartureDate() As Date
            Get
                Return Me.departureDateField
            End Get
            Set
                Me.departureDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AllowBarPosting() As Boolean
            Get
                Return Me.allowBarPostingField
            End Get
            Set
                Me.allowBarPostingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoomName() As String
            Get
                Return Me.roomNameField
            End Get
            Set
                Me.roomNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EventID() As String
            Get
                ' Returns the text as received. For example, CInt("12") gives 12 to compare with
                ' EventAccount.EventID, while CInt("A12") throws InvalidCastException and a
                ' Nothing value converts to 0.
                Return Me.eventIDField
            End Get
            Set
                Me.eventIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EventTitle() As String
            Get
                ' May be Nothing when the element is absent, so concatenating or displaying it
                ' needs a guard.
                Return Me.eventTitleField
            End Get
            Set
                Me.eventTitleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Public Class EventAccount
        
        ''' <summary>
        ''' A missing element leaves 0 here, so an EventAccount from a failed lookup can carry
        ''' EventID 0 alongside a populated Error.
        ''' </summary>
        Private eventIDField As Integer
        
        ''' <summary>
        ''' Defaults to 0 when absent, like EventID; check Error first before treating 0 as a real
        ''' module.
        ''' </summary>
        Private eventModuleIDField As Integer
        
        ''' <summary>
        ''' EventTitle is Nothing when the element is missing and is not tied to EventID in any way
        ''' this class checks.
        ''' </summary>
        Private eventTitleField As String
        
        ''' <summary>
        ''' Account fields and Error arrive in one object, so check Error before relying on the
        ''' account fields.
        ''' </summary>
        Private errorField As KxResult
        
        '''<remarks/>
        Public Property EventID() As Integer
            Get
                ' Plain field read with no range check; any Integer the message carried, including
                ' negatives, comes back unchanged.
                Return Me.eventIDField
            End Get
            Set
                Me.eventIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EventModuleID() As Integer
            Get
                Return Me.eventModuleIDField
            End Get
            Set
                Me.eventModuleIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EventTitle() As String
            Get
                Return Me.eventTitleField
            End Get
            Set
                Me.eventTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Error]() As KxResult
            Get
                ' Nothing here means no error element came back; a non-Nothing value still has to
                ' be inspected, because KxResult has no success flag of its own.
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Public Class KxResult
        
        ''' <summary>
        ''' ErrorNumber defaults to 0 when the element is absent, so a missing number and a reported
        ''' 0 look the same.
        ''' </summary>
        Private errorNumberField As Integer
        
        ''' <summary>
        ''' ErrorCode is filled from the message like the other fields; its KxError type decides
        ''' which values can be represented.
        ''' </summary>
        Private errorCodeField As KxError
        
        ''' <summary>
        ''' ErrorText stays Nothing when the message omits it, so show it only after a Nothing
        ''' check.
        ''' </summary>
        Private errorTextField As String
        
        '''<remarks/>
        Public Property ErrorNumber() As Integer
            Get
                Return Me.errorNumberField
            End Get
            Set
                Me.errorNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As KxError
            Get
                ' Returns the stored value unchanged; no mapping between ErrorCode and ErrorNumber
                ' is kept by this class.
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
    End Class
    
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckRoomOccupantCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the raw return values of the call; element 0 is the single return value that
        ''' Result exposes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly creates these. The results array is stored by reference as
        ''' given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception, the cancelled flag and the user state.
            ' RaiseExceptionIfNecessary reads these in Result, and handlers read them through
            ' Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given, so if the caller changes element 0 afterwards, Result
            ' sees the new value.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BedroomOccupants
            Get
                ' This throws if the call failed or was cancelled, so a completion handler must
                ' test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' A Nothing return value comes back as Nothing rather than throwing. A value of
                ' another type throws InvalidCastException.
                Return CType(Me.results(0),BedroomOccupants)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindDelegateByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as the other completion classes: only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The exception, cancelled flag and user state go to the base class,
        ''' which exposes them to the completion handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BedroomOccupants
            Get
                ' Throws InvalidOperationException when the call was cancelled, or
                ' TargetInvocationException wrapping Error when it failed, before any cast is
                ' attempted.
                Me.RaiseExceptionIfNecessary
                ' FindDelegateByName yields the same BedroomOccupants shape as the occupant
                ' lookups, so the same Results and Error handling applies.
                Return CType(Me.results(0),BedroomOccupants)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddRoomChargeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values. A Nothing or empty array makes Result throw
        ''' NullReferenceException or IndexOutOfRangeException, even when Error is Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, like the results arrays of the other completion classes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As KxResult
            Get
                ' Checked first, so a failed or cancelled call surfaces as an exception and the
                ' cast below is never reached.
                Me.RaiseExceptionIfNecessary
                ' Room charges, bar posting and smart cards return only a KxResult, so success or
                ' failure must be read from its fields.
                Return CType(Me.results(0),KxResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EnableBarPostingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As KxResult
            Get
                ' A refused enable arrives as a KxResult carrying error fields, not as an
                ' exception, so Error being Nothing here does not by itself mean posting was
                ' enabled.
                Me.RaiseExceptionIfNecessary
                ' CType returns Nothing for a Nothing slot, so a handler must guard against a
                ' Nothing KxResult as well as inspect its fields.
                Return CType(Me.results(0),KxResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is not copied, matching the other completion classes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventAccount
            Get
                ' When the call did not fail and was not cancelled, this does nothing, and the
                ' cast below runs on element 0.
                Me.RaiseExceptionIfNecessary
                ' CheckEvent and CheckCard both return EventAccount, so their results are handled
                ' alike.
                Return CType(Me.results(0),EventAccount)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCurrentEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference for Result to read later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BedroomOccupants
            Get
                ' Failure and cancellation surface here as exceptions; read Error and Cancelled
                ' first to avoid them.
                Me.RaiseExceptionIfNecessary
                ' Returns the BedroomOccupants whose Results may be Nothing or empty, so both
                ' cases need handling alongside its Error.
                Return CType(Me.results(0),BedroomOccupants)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCurrentOccupantsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BedroomOccupants
            Get
                ' Same guard as the other Result properties: it raises for failed or cancelled
                ' calls before touching the array.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to BedroomOccupants; a different object type there throws
                ' InvalidCastException.
                Return CType(Me.results(0),BedroomOccupants)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSmartCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given; the array is never read again after Result takes element 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As KxResult
            Get
                ' Raises before the cast, so a failed add never yields a KxResult from this
                ' property.
                Me.RaiseExceptionIfNecessary
                ' Success has to be judged from the fields of the returned KxResult, because no
                ' other status is carried back.
                Return CType(Me.results(0),KxResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventAccount
            Get
                ' Only a successful, uncancelled call gets past this line.
                Me.RaiseExceptionIfNecessary
                ' Returns an EventAccount whose account fields are meaningful only once its Error
                ' has been checked.
                Return CType(Me.results(0),EventAccount)
            End Get
        End Property
    End Class
    
End Namespace
