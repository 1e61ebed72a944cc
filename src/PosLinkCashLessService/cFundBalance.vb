' A balance that carries its own error flag and message. The fund, overdraft and post-transaction
' balances all use this type.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cFundBalance
	
	''' <summary>
	''' When this is True, m_dAvailable holds whatever was sent, or 0 if nothing was, so do not
	''' treat it as a real balance.
	''' </summary>
	Private m_bErrorField As Boolean
	
	Private m_szErrorField As String
	
	''' <summary>
	''' A Double, so 0.1 + 0.2 reads back as 0.30000000000000004. Round before display or
	''' comparison.
	''' </summary>
	Private m_dAvailableField As Double
	
	Public Property m_bError() As Boolean
		Get
			Return Me.m_bErrorField
		End Get
		Set
			Me.m_bErrorField = value
		End Set
	End Property
	
	Public Property m_szError() As String
		Get
			Return Me.m_szErrorField
		End Get
		Set
			Me.m_szErrorField = value
		End Set
	End Property
	
	Public Property m_dAvailable() As Double
		Get
			Return Me.m_dAvailableField
		End Get
		Set
			Me.m_dAvailableField = value
		End Set
	End Property
End Class
End Namespace
