' One line of a cashless profile: a line number and the fund it refers to, both filled by
' XmlSerializer by property name.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCashLessProfileDetRec
	
	Private m_iLineNumField As Integer
	
	''' <summary>
	''' Holds the full fund record, not just its number, so each profile line carries that fund's
	''' settings and balances with it.
	''' </summary>
	Private m_objCashLessFundField As cCashLessFundRec
	
	Public Property m_iLineNum() As Integer
		Get
			Return Me.m_iLineNumField
		End Get
		Set
			Me.m_iLineNumField = value
		End Set
	End Property
	
	Public Property m_objCashLessFund() As cCashLessFundRec
		Get
			Return Me.m_objCashLessFundField
		End Get
		Set
			Me.m_objCashLessFundField = value
		End Set
	End Property
End Class
End Namespace
