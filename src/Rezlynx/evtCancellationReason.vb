' Describes one cancellation reason: a penalties code, a description, four independent yes/no
' settings and an integer flag. CancellationReasonsWebResponse returns an array of these.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class evtCancellationReason

    Private cancellationPenaltiesCodeField As String

    Private descriptionField As String

    ''' <summary>
    ''' Cancellation, Lost, Reinstate and Inactive are separate Booleans, each False when unset.
    ''' Nothing here stops combinations such as Cancellation and Reinstate both being True.
    ''' </summary>
    Private cancellationField As Boolean

    Private lostField As Boolean

    Private reinstateField As Boolean

    Private inactiveField As Boolean

    ''' <summary>
    ''' Carried as a plain Integer with no range check, and 0 is sent when unset.
    ''' </summary>
    Private rFlagField As Integer

    '''<remarks/>
    Public Property CancellationPenaltiesCode() As String
        Get
            Return Me.cancellationPenaltiesCodeField
        End Get
        Set(ByVal value As String)
            Me.cancellationPenaltiesCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Cancellation() As Boolean
        Get
            Return Me.cancellationField
        End Get
        Set(ByVal value As Boolean)
            Me.cancellationField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Lost() As Boolean
        Get
            Return Me.lostField
        End Get
        Set(ByVal value As Boolean)
            Me.lostField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Reinstate() As Boolean
        Get
            Return Me.reinstateField
        End Get
        Set(ByVal value As Boolean)
            Me.reinstateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Inactive() As Boolean
        Get
            Return Me.inactiveField
        End Get
        Set(ByVal value As Boolean)
            Me.inactiveField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RFlag() As Integer
        Get
            Return Me.rFlagField
        End Get
        Set(ByVal value As Integer)
            Me.rFlagField = value
        End Set
    End Property
End Class
End Namespace
