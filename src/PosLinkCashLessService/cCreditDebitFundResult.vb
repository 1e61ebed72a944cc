' Reply for one credit or debit against a fund. It holds an error flag and message, a token-expiry
' flag, the fund's new balance, a transaction GUID string, a sub-transaction number and the fund
' number. CreditDebitFund and CreditDebitFundByCard both return this type, and it also fills each
' element of a multi-fund reply.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCreditDebitFundResult
	
	Private m_bErrorField As Boolean
	
	Private m_szErrorField As String
	
	Private m_bTokenExpiredField As Boolean
	
	''' <summary>
	''' This balance has its own error flag, so check both m_bError here and
	''' m_objNewBalance.m_bError. It is Nothing if the element is absent.
	''' </summary>
	Private m_objNewBalanceField As cFundBalance
	
	''' <summary>
	''' Kept as text and Nothing when absent, so parse it with Guid.TryParse if a Guid value is
	''' needed.
	''' </summary>
	Private m_szTransGUIDField As String
	
	Private m_iSubTransIDField As Integer
	
	Private m_iFundNoField As Integer
	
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
	
	Public Property m_objNewBalance() As cFundBalance
		Get
			Return Me.m_objNewBalanceField
		End Get
		Set
			Me.m_objNewBalanceField = value
		End Set
	End Property
	
	Public Property m_szTransGUID() As String
		Get
			Return Me.m_szTransGUIDField
		End Get
		Set
			Me.m_szTransGUIDField = value
		End Set
	End Property
	
	Public Property m_iSubTransID() As Integer
		Get
			Return Me.m_iSubTransIDField
		End Get
		Set
			Me.m_iSubTransIDField = value
		End Set
	End Property
	
	''' <summary>
	''' Within a multi-fund reply, this field tells which fund each element covers.
	''' </summary>
	Public Property m_iFundNo() As Integer
		Get
			Return Me.m_iFundNoField
		End Get
		Set
			Me.m_iFundNoField = value
		End Set
	End Property
End Class
End Namespace
