' Defines three plain data holders that XmlSerializer maps to and from SOAP-encoded elements of
' the web service's namespace: a salary cost limit that starts at a date, a salary cost period
' that starts at a date, and a dated bank holiday with a description. Each class keeps its values
' in private fields that public properties read and write directly, with no checks, so whatever a
' caller sets is what gets serialized. The classes share no state and need no call order; the
' serializer builds them with the default constructor and fills them through the setters.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class SalaryCostLimit
        
        ''' <summary>
        ''' Until it is set, this holds Date's default value, midnight on 1 January of year 1.
        ''' </summary>
        Private fromDateField As Date
        
        ''' <summary>
        ''' Starts at 0, and the setter accepts any value, including negatives.
        ''' </summary>
        Private limitField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="date")>  _
        Public Property fromDate() As Date
            Get
                Return Me.fromDateField
            End Get
            Set
                ' The SoapElement date type makes the serializer write only the calendar day, so
                ' any time of day set here is lost on a round trip.
                Me.fromDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property limit() As Decimal
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class SalaryCostPeriod
        
        Private fromDateField As Date
        
        ''' <summary>
        ''' Stored and sent as a bare integer; this class gives it no meaning or range.
        ''' </summary>
        Private periodTypeField As Integer
        
        Private periodLengthField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="date")>  _
        Public Property fromDate() As Date
            Get
                Return Me.fromDateField
            End Get
            Set
                ' The same day-only serialization as SalaryCostLimit.fromDate applies here.
                Me.fromDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property periodType() As Integer
            Get
                Return Me.periodTypeField
            End Get
            Set
                Me.periodTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property periodLength() As Integer
            Get
                Return Me.periodLengthField
            End Get
            Set
                Me.periodLengthField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class BankHoliday
        
        ''' <summary>
        ''' The property over this field is named in brackets because Date is a Visual Basic
        ''' keyword; the brackets are not part of the serialized element name.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' Starts as Nothing, so code that reads it must allow for a missing description.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="date")>  _
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
End Namespace
