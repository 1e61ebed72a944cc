' Carries the reply of AddTransactionDetails as an error flag, its message and a token-expiry
' flag, filled by XmlSerializer from the service's XML. Property names are the element names, so
' renaming one stops it being filled.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cAddTransactionDetailsResult
	
	Private m_szErrorField As String
	
	Private m_bErrorField As Boolean
	
	''' <summary>
	''' Kept apart from m_bError so a caller can tell an expired token from other failures.
	''' </summary>
	Private m_bTokenExpiredField As Boolean
	
	Public Property m_szError() As String
		Get
			Return Me.m_szErrorField
		End Get
		Set
			Me.m_szErrorField = value
		End Set
	End Property
	
	Public Property m_bError() As Boolean
		Get
			Return Me.m_bErrorField
		End Get
		Set
			Me.m_bErrorField = value
		End Set
	End Property
	
	Public Property m_bTokenExpired() As Boolean
		Get
			Return Me.m_bTokenExpiredField
		End Get
		Set
			Me.m_bTokenExpiredField = value
		End Set
	End Property
End Class
End Namespace
