' Two plain data holders that XmlSerializer maps to and from SOAP-encoded elements in the
' FlexForce namespace named in SoapType: one carries an employee badge number, the other a
' portrait string with a timestamp. Each property only reads or writes its backing field, so no
' validation or conversion happens here.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService

    ''' <summary>
    ''' Serializable also allows binary serialization, and DebuggerStepThrough makes the debugger
    ''' skip these trivial accessors.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")> _
    Public Class EmployeeBadgeNo

        Private badgeNoField As String

        Public Property badgeNo() As String
            Get
                Return Me.badgeNoField
            End Get
            Set(value As String)
                Me.badgeNoField = value
            End Set
        End Property

    End Class

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")> _
    Public Class Portrait

        Private portraitField As String

        ''' <summary>
        ''' Date is a value type, so an unset ts holds Date.MinValue rather than Nothing and cannot
        ''' mark a missing timestamp.
        ''' </summary>
        Private tsField As Date

        Public Property portrait() As String
            Get
                Return Me.portraitField
            End Get
            Set(value As String)
                Me.portraitField = value
            End Set
        End Property

        Public Property ts() As Date
            Get
                Return Me.tsField
            End Get
            Set(value As Date)
                Me.tsField = value
            End Set
        End Property
    End Class

End Namespace
