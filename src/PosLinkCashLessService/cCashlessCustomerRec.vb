' One cashless customer as the service returns it: identity and card number, an enabled flag, and
' expiry and FSM start and end dates, each split into day, month and year integers. It also holds
' the customer's profile, a photo and allergen strings. XmlSerializer fills these by property
' name, and the accessors store values unchecked.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCashlessCustomerRec
	
	''' <summary>
	''' Customer and sub-customer numbers are Long, so they accept values beyond the Int32 range
	''' that m_lProfileNo allows.
	''' </summary>
	Private m_lCustomerField As Long
	
	Private m_lSubCustomerNoField As Long
	
	Private m_szForeNameField As String
	
	Private m_szSurNameField As String
	
	''' <summary>
	''' The card number is a string, so leading zeros survive: "0012" stays "0012" rather than
	''' becoming 12.
	''' </summary>
	Private m_szCardNoField As String
	
	''' <summary>
	''' Stored as sent. Nothing here compares it with the expiry date, so a caller has to check
	''' both.
	''' </summary>
	Private m_bAccountEnabledField As Boolean
	
	''' <summary>
	''' Expiry parts default to 0 when absent, and New Date(0, 0, 0) throws
	''' ArgumentOutOfRangeException, so test for zero before building a Date. Month 2 with day 30
	''' also throws, whatever the year.
	''' </summary>
	Private m_iExpireYearField As Integer
	
	Private m_iExpireMonthField As Integer
	
	Private m_iExpireDayField As Integer
	
	''' <summary>
	''' FSM start and end use the same split layout, and nothing here checks that start falls before
	''' end.
	''' </summary>
	Private m_iFSMStartDayField As Integer
	
	Private m_iFSMStartMonthField As Integer
	
	Private m_iFSMStartYearField As Integer
	
	Private m_iFSMEndDayField As Integer
	
	Private m_iFSMEndMonthField As Integer
	
	Private m_iFSMEndYearField As Integer
	
	''' <summary>
	''' Nothing if the reply has no profile element, so test it before reaching the fund lines.
	''' </summary>
	Private m_objCashLessProfileRecField As cCashLessProfileRec
	
	Private m_arrPhotoField() As Byte
	
	''' <summary>
	''' Allergens arrive as free strings, and the class imposes no fixed list.
	''' </summary>
	Private m_arrAllergensField() As String
	
	Public Property m_lCustomer() As Long
		Get
			Return Me.m_lCustomerField
		End Get
		Set
			Me.m_lCustomerField = value
		End Set
	End Property
	
	Public Property m_lSubCustomerNo() As Long
		Get
			Return Me.m_lSubCustomerNoField
		End Get
		Set
			Me.m_lSubCustomerNoField = value
		End Set
	End Property
	
	Public Property m_szForeName() As String
		Get
			Return Me.m_szForeNameField
		End Get
		Set
			Me.m_szForeNameField = value
		End Set
	End Property
	
	Public Property m_szSurName() As String
		Get
			Return Me.m_szSurNameField
		End Get
		Set
			Me.m_szSurNameField = value
		End Set
	End Property
	
	Public Property m_szCardNo() As String
		Get
			Return Me.m_szCardNoField
		End Get
		Set
			Me.m_szCardNoField = value
		End Set
	End Property
	
	Public Property m_bAccountEnabled() As Boolean
		Get
			Return Me.m_bAccountEnabledField
		End Get
		Set
			Me.m_bAccountEnabledField = value
		End Set
	End Property
	
	Public Property m_iExpireYear() As Integer
		Get
			Return Me.m_iExpireYearField
		End Get
		Set
			Me.m_iExpireYearField = value
		End Set
	End Property
	
	Public Property m_iExpireMonth() As Integer
		Get
			Return Me.m_iExpireMonthField
		End Get
		Set
			Me.m_iExpireMonthField = value
		End Set
	End Property
	
	Public Property m_iExpireDay() As Integer
		Get
			Return Me.m_iExpireDayField
		End Get
		Set
			Me.m_iExpireDayField = value
		End Set
	End Property
	
	Public Property m_iFSMStartDay() As Integer
		Get
			Return Me.m_iFSMStartDayField
		End Get
		Set
			Me.m_iFSMStartDayField = value
		End Set
	End Property
	
	Public Property m_iFSMStartMonth() As Integer
		Get
			Return Me.m_iFSMStartMonthField
		End Get
		Set
			Me.m_iFSMStartMonthField = value
		End Set
	End Property
	
	Public Property m_iFSMStartYear() As Integer
		Get
			Return Me.m_iFSMStartYearField
		End Get
		Set
			Me.m_iFSMStartYearField = value
		End Set
	End Property
	
	Public Property m_iFSMEndDay() As Integer
		Get
			Return Me.m_iFSMEndDayField
		End Get
		Set
			Me.m_iFSMEndDayField = value
		End Set
	End Property
	
	Public Property m_iFSMEndMonth() As Integer
		Get
			Return Me.m_iFSMEndMonthField
		End Get
		Set
			Me.m_iFSMEndMonthField = value
		End Set
	End Property
	
	Public Property m_iFSMEndYear() As Integer
		Get
			Return Me.m_iFSMEndYearField
		End Get
		Set
			Me.m_iFSMEndYearField = value
		End Set
	End Property
	
	Public Property m_objCashLessProfileRec() As cCashLessProfileRec
		Get
			Return Me.m_objCashLessProfileRecField
		End Get
		Set
			Me.m_objCashLessProfileRecField = value
		End Set
	End Property
	
	''' <summary>
	''' The base64Binary setting makes XmlSerializer carry the bytes as base64 text, so every 3
	''' bytes become 4 characters. The getter returns the stored array itself, not a copy.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public Property m_arrPhoto() As Byte()
		Get
			Return Me.m_arrPhotoField
		End Get
		Set
			Me.m_arrPhotoField = value
		End Set
	End Property
	
	Public Property m_arrAllergens() As String()
		Get
			Return Me.m_arrAllergensField
		End Get
		Set
			Me.m_arrAllergensField = value
		End Set
	End Property
End Class
End Namespace
