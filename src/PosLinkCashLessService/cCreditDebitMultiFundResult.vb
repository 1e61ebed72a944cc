' Reply for a credit or debit across several funds in one call: overall error and token-expiry
' flags plus one cCreditDebitFundResult per fund.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCreditDebitMultiFundResult
	
	''' <summary>
	''' The outer flags are separate fields and are not computed from the array, so a False m_bError
	''' here says nothing about each element's own m_bError.
	''' </summary>
	Private m_bErrorField As Boolean
	
	Private m_szErrorField As String
	
	Private m_bTokenExpiredField As Boolean
	
	''' <summary>
	''' Nothing when the reply has no results element. The order follows the XML, so match elements
	''' by m_iFundNo rather than by position.
	''' </summary>
	Private m_arrResultsField() As cCreditDebitFundResult
	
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
	
	Public Property m_bTokenExpired() As Boolean
		Get
			Return Me.m_bTokenExpiredField
		End Get
		Set
			Me.m_bTokenExpiredField = value
		End Set
	End Property
	
	Public Property m_arrResults() As cCreditDebitFundResult()
		Get
			Return Me.m_arrResultsField
		End Get
		Set
			Me.m_arrResultsField = value
		End Set
	End Property
End Class
End Namespace
