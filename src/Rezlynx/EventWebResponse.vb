' Returns the event reference the service sends back in this response.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class EventWebResponse

    ''' <summary>
    ''' Nothing when the reply lacks an EventRef element, so callers should check before using it.
    ''' </summary>
    Private eventRefField As String

    '''<remarks/>
    Public Property EventRef() As String
        Get
            Return Me.eventRefField
        End Get
        Set(ByVal value As String)
            Me.eventRefField = value
        End Set
    End Property
End Class
End Namespace
