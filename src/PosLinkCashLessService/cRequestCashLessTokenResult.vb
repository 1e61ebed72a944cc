' Reply of RequestToken. It holds the token string, the company, location, terminal and user it
' was issued for, its issue time and duration, an IP string and an error message. Unlike the other
' results, it has no Boolean error flag, so a failure shows only through m_szError.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cRequestCashLessTokenResult
	
	Private m_szTokenField As String
	
	Private m_szCompanyCodeField As String
	
	Private m_szLocationCodeField As String
	
	Private m_iTerminalNoField As Integer
	
	Private m_szUserNameField As String
	
	Private m_szPasswordField As String
	
	''' <summary>
	''' Defaults to Date.MinValue when the element is absent, so that value means the time is
	''' missing rather than a real issue time.
	''' </summary>
	Private m_dtIssueTimeField As Date
	
	''' <summary>
	''' A plain integer whose unit this class does not state. Any expiry check must add it to
	''' m_dtIssueTime in the unit the service uses.
	''' </summary>
	Private m_iDurationField As Integer
	
	Private m_szIPField As String
	
	''' <summary>
	''' This is the only failure signal in this class, so check it before trusting m_szToken.
	''' </summary>
	Private m_szErrorField As String
	
	Public Property m_szToken() As String
		Get
			Return Me.m_szTokenField
		End Get
		Set
			Me.m_szTokenField = value
		End Set
	End Property
	
	Public Property m_szCompanyCode() As String
		Get
			Return Me.m_szCompanyCodeField
		End Get
		Set
			Me.m_szCompanyCodeField = value
		End Set
	End Property
	
	Public Property m_szLocationCode() As String
		Get
			Return Me.m_szLocationCodeField
		End Get
		Set
			Me.m_szLocationCodeField = value
		End Set
	End Property
	
	Public Property m_iTerminalNo() As Integer
		Get
			Return Me.m_iTerminalNoField
		End Get
		Set
			Me.m_iTerminalNoField = value
		End Set
	End Property
	
	Public Property m_szUserName() As String
		Get
			Return Me.m_szUserNameField
		End Get
		Set
			Me.m_szUserNameField = value
		End Set
	End Property
	
	Public Property m_szPassword() As String
		Get
			Return Me.m_szPasswordField
		End Get
		Set
			Me.m_szPasswordField = value
		End Set
	End Property
	
	Public Property m_dtIssueTime() As Date
		Get
			Return Me.m_dtIssueTimeField
		End Get
		Set
			Me.m_dtIssueTimeField = value
		End Set
	End Property
	
	Public Property m_iDuration() As Integer
		Get
			Return Me.m_iDurationField
		End Get
		Set
			Me.m_iDurationField = value
		End Set
	End Property
	
	Public Property m_szIP() As String
		Get
			Return Me.m_szIPField
		End Get
		Set
			Me.m_szIPField = value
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
End Class
End Namespace
