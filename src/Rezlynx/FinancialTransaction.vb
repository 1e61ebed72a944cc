' Holds one transaction line: an analysis code, a description, a quantity, a gross total and a
' shift number. Each is written as an element in property order, and the numeric members are
' written even when unset.
Imports System.Xml.Serialization

Namespace Rezlynx
''' <summary>
''' The attribute list uses implicit line continuation, so the trailing underscore is only needed
''' before the class line.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(), DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class FinancialTransaction

    Private analysisCodeField As String

    Private descriptionField As String

    Private quantityField As Integer

    ''' <summary>
    ''' Decimal keeps exact cents and is written in invariant-culture form. The total is stored as
    ''' given and is not derived from Quantity: 3 and 30.00 stay exactly as set.
    ''' </summary>
    Private grossTotalField As Decimal

    ''' <summary>
    ''' Plain Integer, so an unset shift number is sent as 0.
    ''' </summary>
    Private shiftNoField As Integer

    '''<remarks/>
    Public Property AnalysisCode() As String
        Get
            Return Me.analysisCodeField
        End Get
        Set(ByVal value As String)
            Me.analysisCodeField = value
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
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set(ByVal value As Integer)
            Me.quantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property GrossTotal() As Decimal
        Get
            Return Me.grossTotalField
        End Get
        Set(ByVal value As Decimal)
            Me.grossTotalField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ShiftNo() As Integer
        Get
            Return Me.shiftNoField
        End Get
        Set(ByVal value As Integer)
            Me.shiftNoField = value
        End Set
    End Property
End Class
End Namespace
