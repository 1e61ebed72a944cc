' Carries header data for a financial transaction: an analysis code, a description, an optional
' quantity and an external invoice number. Unlike FinancialTransaction, it can say that no
' quantity was given.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(), DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class FinancialTransactionHeader

    Private analysisCodeField As String

    Private descriptionField As String

    ''' <summary>
    ''' Nullable with IsNullable:=True, so Nothing writes an xsi:nil element instead of 0. In
    ''' FinancialTransaction, Quantity is a plain Integer and writes 0 when unset.
    ''' </summary>
    Private quantityField As Nullable(Of Integer)

    ''' <summary>
    ''' Text, so an invoice number keeps any letters, separators or leading zeros.
    ''' </summary>
    Private externalInvoiceNoField As String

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
    <XmlElementAttribute(IsNullable:=True)>
    Public Property Quantity() As Nullable(Of Integer)
        Get
            Return Me.quantityField
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.quantityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ExternalInvoiceNo() As String
        Get
            Return Me.externalInvoiceNoField
        End Get
        Set(ByVal value As String)
            Me.externalInvoiceNoField = value
        End Set
    End Property
End Class
End Namespace
