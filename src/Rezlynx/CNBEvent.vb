' Carries one event record to and from the SOAP service: string references to the event, profile,
' company and agent, a date range, a status number, a delegate count, descriptive text, several
' note fields, and a token with its source. The XmlSerializer writes each public property as an
' element in declaration order. It fills the private fields back through the setters when it
' reads. The DateTime, Integer and enum members are written even when nobody set them. A String
' member left as Nothing produces no element at all.
Imports System.Xml.Serialization

Namespace Rezlynx
''' <summary>
''' SerializableAttribute lets runtime serialization copy the private fields directly, while the
''' XmlSerializer goes only through the public properties. DebuggerStepThrough makes the debugger
''' step over these accessors, so a breakpoint is needed inside one to stop there.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class CNBEvent

    ''' <summary>
    ''' Kept as text, so leading zeros or letters in a reference survive unchanged. CNBFunction
    ''' holds an EventRef of the same type.
    ''' </summary>
    Private eventRefField As String

    Private profileRefField As String

    Private companyRefField As String

    Private agentRefField As String

    ''' <summary>
    ''' Plain DateTime rather than Nullable. An event built without setting it serializes
    ''' DateTime.MinValue instead of omitting the element, unlike the optional dates in
    ''' EventEnquiryWeb.
    ''' </summary>
    Private startDateField As DateTime

    ''' <summary>
    ''' The setters accept any pair of dates. Nothing here requires EndDate to fall on or after
    ''' StartDate.
    ''' </summary>
    Private endDateField As DateTime

    ''' <summary>
    ''' A raw Integer, whereas CNBFunction types its status as enm_ResRoom_BkStatus. Whatever number
    ''' arrives is stored with no range check.
    ''' </summary>
    Private eventStatusField As Integer

    ''' <summary>
    ''' Zero is what an instance sends when the count was never set, and it cannot be told apart
    ''' from an explicit zero.
    ''' </summary>
    Private delegatesField As Integer

    Private eventNameField As String

    Private coordinatorField As String

    Private eventTypeField As String

    Private marketSegmentField As String

    Private mediaSourceField As String

    ''' <summary>
    ''' The XML element takes its name from the property PORef, not from this field, so renaming the
    ''' field alone changes nothing on the wire.
    ''' </summary>
    Private pORefField As String

    Private internalNotesField As String

    Private eventNotesField As String

    Private customNotes1Field As String

    Private customNotes2Field As String

    Private customNotes3Field As String

    ''' <summary>
    ''' Token and TokenSource are independent members. The enum value is written even when Token is
    ''' Nothing, so nothing in this class keeps the two in step.
    ''' </summary>
    Private tokenField As String

    Private tokenSourceField As AuthorisationProviderType

    ''' <summary>
    ''' Declared last, so its element follows TokenSource. Moving the property moves the element.
    ''' </summary>
    Private billingNotesField As String

    '''<remarks/>
    Public Property EventRef() As String
        Get
            Return Me.eventRefField
        End Get
        Set(ByVal value As String)
            Me.eventRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProfileRef() As String
        Get
            Return Me.profileRefField
        End Get
        Set(ByVal value As String)
            Me.profileRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CompanyRef() As String
        Get
            Return Me.companyRefField
        End Get
        Set(ByVal value As String)
            Me.companyRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AgentRef() As String
        Get
            Return Me.agentRefField
        End Get
        Set(ByVal value As String)
            Me.agentRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property StartDate() As DateTime
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As DateTime)
            Me.startDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EndDate() As DateTime
        Get
            Return Me.endDateField
        End Get
        Set(ByVal value As DateTime)
            Me.endDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventStatus() As Integer
        Get
            Return Me.eventStatusField
        End Get
        Set(ByVal value As Integer)
            Me.eventStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Delegates() As Integer
        Get
            Return Me.delegatesField
        End Get
        Set(ByVal value As Integer)
            Me.delegatesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventName() As String
        Get
            Return Me.eventNameField
        End Get
        Set(ByVal value As String)
            Me.eventNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Coordinator() As String
        Get
            Return Me.coordinatorField
        End Get
        Set(ByVal value As String)
            Me.coordinatorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventType() As String
        Get
            Return Me.eventTypeField
        End Get
        Set(ByVal value As String)
            Me.eventTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MarketSegment() As String
        Get
            Return Me.marketSegmentField
        End Get
        Set(ByVal value As String)
            Me.marketSegmentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MediaSource() As String
        Get
            Return Me.mediaSourceField
        End Get
        Set(ByVal value As String)
            Me.mediaSourceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PORef() As String
        Get
            Return Me.pORefField
        End Get
        Set(ByVal value As String)
            Me.pORefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property InternalNotes() As String
        Get
            Return Me.internalNotesField
        End Get
        Set(ByVal value As String)
            Me.internalNotesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventNotes() As String
        Get
            Return Me.eventNotesField
        End Get
        Set(ByVal value As String)
            Me.eventNotesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CustomNotes1() As String
        Get
            Return Me.customNotes1Field
        End Get
        Set(ByVal value As String)
            Me.customNotes1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property CustomNotes2() As String
        Get
            Return Me.customNotes2Field
        End Get
        Set(ByVal value As String)
            Me.customNotes2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property CustomNotes3() As String
        Get
            Return Me.customNotes3Field
        End Get
        Set(ByVal value As String)
            Me.customNotes3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property Token() As String
        Get
            Return Me.tokenField
        End Get
        Set(ByVal value As String)
            Me.tokenField = value
        End Set
    End Property

    '''<remarks/>
    Public Property TokenSource() As AuthorisationProviderType
        Get
            Return Me.tokenSourceField
        End Get
        Set(ByVal value As AuthorisationProviderType)
            Me.tokenSourceField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BillingNotes() As String
        Get
            Return Me.billingNotesField
        End Get
        Set(ByVal value As String)
            Me.billingNotesField = value
        End Set
    End Property
End Class
End Namespace
