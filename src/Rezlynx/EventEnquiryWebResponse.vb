' Returns the single reference text the service sends back in this response.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class EventEnquiryWebResponse

    ''' <summary>
    ''' Stays Nothing if the response has no Reference element, so callers should test it before
    ''' use.
    ''' </summary>
    Private referenceField As String

    '''<remarks/>
    Public Property Reference() As String
        Get
            Return Me.referenceField
        End Get
        Set(ByVal value As String)
            Me.referenceField = value
        End Set
    End Property
End Class
End Namespace
