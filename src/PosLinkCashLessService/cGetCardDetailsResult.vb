' Reply of GetCardDetails: an error flag and message, a token-expiry flag, and the customer record
' with its profile, funds and balances nested inside.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cGetCardDetailsResult
	
	Private m_szErrorField As String
	
	Private m_bErrorField As Boolean
	
	''' <summary>
	''' Kept separate from m_bError so a caller can tell an expired token from other failures.
	''' </summary>
	Private m_bTokenExpiredField As Boolean
	
	''' <summary>
	''' Nothing when the reply has no customer element, so test m_bError and test for Nothing before
	''' reading it.
	''' </summary>
	Private m_objCustomerField As cCashlessCustomerRec
	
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
	
	Public Property m_objCustomer() As cCashlessCustomerRec
		Get
			Return Me.m_objCustomerField
		End Get
		Set
			Me.m_objCustomerField = value
		End Set
	End Property
End Class
End Namespace
