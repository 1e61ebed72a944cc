' Defines plain data holders that XmlSerializer writes and reads as SOAP-encoded types in one
' shared XML namespace. badgeNo wraps a single badge string, baseScheduleRollout groups an array
' of those wrappers with a from/to date pair, and UpdateEmployeePortrait carries one badge string
' with a portrait string and an array of validation messages. No class checks its values; each
' property stores and returns its field as given.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class badgeNo
        
        Private badgeNo1Field As String
        
        ''' <summary>
        ''' SoapElementAttribute names the serialized element badgeNo, so code uses badgeNo1 while
        ''' the XML uses the class's own name.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute("badgeNo")>  _
        Public Property badgeNo1() As String
            Get
                Return Me.badgeNo1Field
            End Get
            Set
                Me.badgeNo1Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class baseScheduleRollout
        
        ''' <summary>
        ''' Entries are badgeNo wrappers rather than bare strings, so the list serializes as an
        ''' array of badgeNo-typed items; it stays Nothing until set.
        ''' </summary>
        Private badgeNosField() As badgeNo
        
        ''' <summary>
        ''' Date is a value type, so an unassigned fromDateTime or toDateTime holds Date.MinValue;
        ''' nothing requires from to precede to.
        ''' </summary>
        Private fromDateTimeField As Date
        
        Private toDateTimeField As Date
        
        Public Property badgeNos() As badgeNo()
            Get
                Return Me.badgeNosField
            End Get
            Set
                Me.badgeNosField = value
            End Set
        End Property
        
        Public Property fromDateTime() As Date
            Get
                Return Me.fromDateTimeField
            End Get
            Set
                Me.fromDateTimeField = value
            End Set
        End Property
        
        Public Property toDateTime() As Date
            Get
                Return Me.toDateTimeField
            End Get
            Set
                Me.toDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class UpdateEmployeePortrait
        
        ''' <summary>
        ''' A plain string here, unlike baseScheduleRollout, which wraps each badge number in a
        ''' badgeNo object.
        ''' </summary>
        Private badgeNoField As String
        
        Private portraitField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned, so readers should test for Nothing before iterating.
        ''' </summary>
        Private validationErrorsField() As String
        
        Public Property badgeNo() As String
            Get
                Return Me.badgeNoField
            End Get
            Set
                Me.badgeNoField = value
            End Set
        End Property
        
        Public Property portrait() As String
            Get
                Return Me.portraitField
            End Get
            Set
                Me.portraitField = value
            End Set
        End Property
        
        Public Property validationErrors() As String()
            Get
                Return Me.validationErrorsField
            End Get
            Set
                Me.validationErrorsField = value
            End Set
        End Property
    End Class
End Namespace
