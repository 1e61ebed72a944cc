' Holds one access code entry as three text values that travel to and from a SOAP service as XML.
' The XmlSerializer writes each public property as a child element in the order the properties are
' declared. It reads matching elements back through the setters.
Imports System.Xml.Serialization

Namespace Rezlynx
''' <summary>
''' The XmlType namespace sets which elements the serializer accepts. Renaming it or a property
''' leaves incoming data unmatched, and the affected properties stay Nothing.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class AccessCodeItem

    Private accessCodeField As String

    Private accessCodeDescriptionField As String

    Private descriptionField As String

    '''<remarks/>
    Public Property AccessCode() As String
        Get
            Return Me.accessCodeField
        End Get
        Set(ByVal value As String)
            Me.accessCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property AccessCodeDescription() As String
        Get
            Return Me.accessCodeDescriptionField
        End Get
        Set(ByVal value As String)
            Me.accessCodeDescriptionField = value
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
End Class
End Namespace
