' Pairs a fund number with an amount to use from that fund.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cUseFundRec
	
	Private m_iFundNoField As Integer
	
	''' <summary>
	''' A Decimal, unlike the Double balances elsewhere, so 0.1 is held exactly. CDec on the Double
	''' 0.1 + 0.2 gives 0.3, because the conversion rounds to 15 significant digits.
	''' </summary>
	Private m_dUseValueField As Decimal
	
	Public Property m_iFundNo() As Integer
		Get
			Return Me.m_iFundNoField
		End Get
		Set
			Me.m_iFundNoField = value
		End Set
	End Property
	
	Public Property m_dUseValue() As Decimal
		Get
			Return Me.m_dUseValueField
		End Get
		Set
			Me.m_dUseValueField = value
		End Set
	End Property
End Class
End Namespace
