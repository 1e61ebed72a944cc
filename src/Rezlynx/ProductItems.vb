' Wraps a list of ProductItem records for exchange with the service.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class ProductItems

    ''' <summary>
    ''' With no XmlArrayItem attribute, each entry is written as a ProductItem element inside a
    ''' ProductCodes wrapper. The entries are whole product records, not just codes.
    ''' </summary>
    Private productCodesField() As ProductItem

    '''<remarks/>
    Public Property ProductCodes() As ProductItem()
        Get
            Return Me.productCodesField
        End Get
        Set(ByVal value As ProductItem())
            Me.productCodesField = value
        End Set
    End Property
End Class
End Namespace
