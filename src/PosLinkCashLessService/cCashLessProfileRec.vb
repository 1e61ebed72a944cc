' A cashless profile: its number, its description and an array of lines, each pairing a line
' number with a fund record.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCashLessProfileRec
	
	''' <summary>
	''' Typed Integer despite its l prefix, so the XML value must fit in Int32, unlike the Long
	''' customer numbers.
	''' </summary>
	Private m_lProfileNoField As Integer
	
	Private m_szDescriptionField As String
	
	''' <summary>
	''' Kept in the order received. Nothing here sorts the lines by m_iLineNum or rejects duplicate
	''' line numbers.
	''' </summary>
	Private m_arrRecsField() As cCashLessProfileDetRec
	
	Public Property m_lProfileNo() As Integer
		Get
			Return Me.m_lProfileNoField
		End Get
		Set
			Me.m_lProfileNoField = value
		End Set
	End Property
	
	Public Property m_szDescription() As String
		Get
			Return Me.m_szDescriptionField
		End Get
		Set
			Me.m_szDescriptionField = value
		End Set
	End Property
	
	Public Property m_arrRecs() As cCashLessProfileDetRec()
		Get
			Return Me.m_arrRecsField
		End Get
		Set
			Me.m_arrRecsField = value
		End Set
	End Property
End Class
End Namespace
