' Returns the function reference the service sends back in this response.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class FunctionBookingWebResponse

    ''' <summary>
    ''' Nothing when the reply has no FunctionRef element. Callers should check before using it.
    ''' </summary>
    Private functionRefField As String

    '''<remarks/>
    Public Property FunctionRef() As String
        Get
            Return Me.functionRefField
        End Get
        Set(ByVal value As String)
            Me.functionRefField = value
        End Set
    End Property
End Class
End Namespace
