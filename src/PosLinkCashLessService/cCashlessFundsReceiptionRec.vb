' One redemption restriction of a fund, as listed in cCashLessFundRec.m_arrRedemptionRestrictions:
' a line number, an adjustment group and a sale percentage.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCashlessFundsReceiptionRec
	
	Private m_iLineNumField As Integer
	
	''' <summary>
	''' The group is a bare integer. This class does not check it against any list of groups.
	''' </summary>
	Private m_iAdjustmentGroupField As Integer
	
	''' <summary>
	''' Stored unchecked as a Double, so nothing here keeps it within 0 to 100 or any other range.
	''' </summary>
	Private m_dSalePercField As Double
	
	Public Property m_iLineNum() As Integer
		Get
			Return Me.m_iLineNumField
		End Get
		Set
			Me.m_iLineNumField = value
		End Set
	End Property
	
	Public Property m_iAdjustmentGroup() As Integer
		Get
			Return Me.m_iAdjustmentGroupField
		End Get
		Set
			Me.m_iAdjustmentGroupField = value
		End Set
	End Property
	
	Public Property m_dSalePerc() As Double
		Get
			Return Me.m_dSalePercField
		End Get
		Set
			Me.m_dSalePercField = value
		End Set
	End Property
End Class
End Namespace
