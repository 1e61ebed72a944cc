' Reply of ServiceTest. It holds the service version, a separate status and message for the
' company and for the location, a flag for the web-service credentials, and an overall error flag
' and message. Each check reports separately, so a caller can tell which part failed.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cServiceTestResult
	
	''' <summary>
	''' Kept as text. Compare versions as strings only for equality, since "10" sorts before "9".
	''' </summary>
	Private m_szVersionField As String
	
	''' <summary>
	''' The company and location statuses each use eNumErrorStatus with their own message string. An
	''' absent element leaves the enum at its 0 value.
	''' </summary>
	Private m_eCompanyErrorField As eNumErrorStatus
	
	Private m_szCompanyErrorField As String
	
	Private m_eLocationErrorField As eNumErrorStatus
	
	Private m_szLocationErrorField As String
	
	''' <summary>
	''' Separate from m_bError, and nothing here ties the two together, so check each one.
	''' </summary>
	Private m_bWebServiceCredentialsValidField As Boolean
	
	Private m_bErrorField As Boolean
	
	Private m_szErrorField As String
	
	Public Property m_szVersion() As String
		Get
			Return Me.m_szVersionField
		End Get
		Set
			Me.m_szVersionField = value
		End Set
	End Property
	
	Public Property m_eCompanyError() As eNumErrorStatus
		Get
			Return Me.m_eCompanyErrorField
		End Get
		Set
			Me.m_eCompanyErrorField = value
		End Set
	End Property
	
	Public Property m_szCompanyError() As String
		Get
			Return Me.m_szCompanyErrorField
		End Get
		Set
			Me.m_szCompanyErrorField = value
		End Set
	End Property
	
	Public Property m_eLocationError() As eNumErrorStatus
		Get
			Return Me.m_eLocationErrorField
		End Get
		Set
			Me.m_eLocationErrorField = value
		End Set
	End Property
	
	Public Property m_szLocationError() As String
		Get
			Return Me.m_szLocationErrorField
		End Get
		Set
			Me.m_szLocationErrorField = value
		End Set
	End Property
	
	Public Property m_bWebServiceCredentialsValid() As Boolean
		Get
			Return Me.m_bWebServiceCredentialsValidField
		End Get
		Set
			Me.m_bWebServiceCredentialsValidField = value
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
