' Wraps the list of cancellation reasons returned by the service, each an evtCancellationReason
' element under a CancellationReasons wrapper.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class CancellationReasonsWebResponse

    ''' <summary>
    ''' Left Nothing when the response carries no CancellationReasons element, so callers must check
    ''' for Nothing before looping.
    ''' </summary>
    Private cancellationReasonsField() As evtCancellationReason

    '''<remarks/>
    Public Property CancellationReasons() As evtCancellationReason()
        Get
            Return Me.cancellationReasonsField
        End Get
        Set(ByVal value As evtCancellationReason())
            Me.cancellationReasonsField = value
        End Set
    End Property
End Class
End Namespace
