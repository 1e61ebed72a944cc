' Defines the record shape for transactions handed to a financial export, plus a wrapper holding
' an array of them. Unlike Document and DocumentDetail, every date here is a non-nullable
' DateTime, so none can be absent and an unset one is sent as DateTime.MinValue. Gross, nett and
' tax values are separate Decimals with no arithmetic or checks between them. The period fields
' and modified stamp use VB's Date keyword, which names the same DateTime type, so they serialize
' exactly like the other dates.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class FinancialExportTransactions
        ''' <summary>
        ''' Nothing until assigned; XmlSerializer then writes no Items element, so an export with no
        ''' transactions may arrive either without Items or with an empty one, and readers should
        ''' handle both.
        ''' </summary>
        Private itemsField() As FinancialExportTransaction

        Public Property Items() As FinancialExportTransaction()
            Get
                Return itemsField
            End Get
            Set(ByVal value As FinancialExportTransaction())
                itemsField = value
            End Set
        End Property
    End Class

    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class FinancialExportTransaction
        ''' <summary>
        ''' Always written, because the field is not nullable; a transaction built without setting
        ''' it sends that type's default.
        ''' </summary>
        Private transactionTypeField As enmFinancialExportTransactionTypes
        Private accountNumberField As String
        Private accountTypeField As Integer
        Private transactionReferenceField As String
        ''' <summary>
        ''' A plain string; nothing in the class or wrapper enforces that it differs across the
        ''' Items array.
        ''' </summary>
        Private uniqueReferenceNumberField As String
        Private secondReferenceField As String
        Private descriptionField As String
        ''' <summary>
        ''' DueDate, ForDate and TransactionDate cannot hold Nothing. Reading .Value from an empty
        ''' Nullable date on a Document throws, so code mapping into these fields must pick a
        ''' fallback, and assigning Nothing here stores DateTime.MinValue.
        ''' </summary>
        Private dueDateField As DateTime
        Private forDateField As DateTime
        Private transactionDateField As DateTime
        ''' <summary>
        ''' GrossValue, NettValue and TaxValue are stored as given. Nett 100 with tax 20 is not
        ''' forced to a gross of 120, so consumers must not assume gross equals nett plus tax.
        ''' </summary>
        Private grossValueField As Decimal
        Private nettValueField As Decimal
        Private taxValueField As Decimal
        ''' <summary>
        ''' NominalCode, SaleCode, PayCode and TaxCode are independent strings; a Nothing one is
        ''' left out of the XML rather than sent empty.
        ''' </summary>
        Private nominalCodeField As String
        Private saleCodeField As String
        Private payCodeField As String
        Private taxCodeField As String
        Private siteIdField As String
        Private periodIdField As Integer
        ''' <summary>
        ''' Date is VB's keyword for DateTime. No check keeps PeriodFromDate at or before
        ''' PeriodToDate, or TransactionDate inside that range.
        ''' </summary>
        Private periodFromDateField As Date
        Private periodToDateField As Date
        Private modifiedDateField As Date
        ''' <summary>
        ''' ModifiedKey is an Integer kept apart from ModifiedDate; setting one does not touch the
        ''' other.
        ''' </summary>
        Private modifiedKeyField As Integer

        Public Property TransactionType() As enmFinancialExportTransactionTypes
            Get
                Return transactionTypeField
            End Get
            Set(ByVal value As enmFinancialExportTransactionTypes)
                transactionTypeField = value
            End Set
        End Property

        Public Property AccountNumber() As String
            Get
                Return accountNumberField
            End Get
            Set(ByVal value As String)
                accountNumberField = value
            End Set
        End Property

        Public Property AccountType() As Integer
            Get
                Return accountTypeField
            End Get
            Set(ByVal value As Integer)
                accountTypeField = value
            End Set
        End Property

        Public Property TransactionReference() As String
            Get
                Return transactionReferenceField
            End Get
            Set(ByVal value As String)
                transactionReferenceField = value
            End Set
        End Property

        Public Property UniqueReferenceNumber() As String
            Get
                Return uniqueReferenceNumberField
            End Get
            Set(ByVal value As String)
                uniqueReferenceNumberField = value
            End Set
        End Property

        Public Property SecondReference() As String
            Get
                Return secondReferenceField
            End Get
            Set(ByVal value As String)
                secondReferenceField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return descriptionField
            End Get
            Set(ByVal value As String)
                descriptionField = value
            End Set
        End Property

        Public Property DueDate() As DateTime
            Get
                Return dueDateField
            End Get
            Set(ByVal value As DateTime)
                dueDateField = value
            End Set
        End Property

        Public Property ForDate() As DateTime
            Get
                Return forDateField
            End Get
            Set(ByVal value As DateTime)
                forDateField = value
            End Set
        End Property

        Public Property TransactionDate() As DateTime
            Get
                Return transactionDateField
            End Get
            Set(ByVal value As DateTime)
                transactionDateField = value
            End Set
        End Property

        Public Property GrossValue() As Decimal
            Get
                Return grossValueField
            End Get
            Set(ByVal value As Decimal)
                grossValueField = value
            End Set
        End Property

        Public Property NettValue() As Decimal
            Get
                Return nettValueField
            End Get
            Set(ByVal value As Decimal)
                nettValueField = value
            End Set
        End Property

        Public Property TaxValue() As Decimal
            Get
                Return taxValueField
            End Get
            Set(ByVal value As Decimal)
                taxValueField = value
            End Set
        End Property

        Public Property NominalCode() As String
            Get
                Return nominalCodeField
            End Get
            Set(ByVal value As String)
                nominalCodeField = value
            End Set
        End Property

        Public Property SaleCode() As String
            Get
                Return saleCodeField
            End Get
            Set(ByVal value As String)
                saleCodeField = value
            End Set
        End Property

        Public Property PayCode() As String
            Get
                Return payCodeField
            End Get
            Set(ByVal value As String)
                payCodeField = value
            End Set
        End Property

        Public Property TaxCode() As String
            Get
                Return taxCodeField
            End Get
            Set(ByVal value As String)
                taxCodeField = value
            End Set
        End Property

        Public Property SiteId() As String
            Get
                Return siteIdField
            End Get
            Set(ByVal value As String)
                siteIdField = value
            End Set
        End Property

        Public Property PeriodId() As Integer
            Get
                Return periodIdField
            End Get
            Set(ByVal value As Integer)
                periodIdField = value
            End Set
        End Property

        Public Property PeriodFromDate() As Date
            Get
                Return periodFromDateField
            End Get
            Set(ByVal value As Date)
                periodFromDateField = value
            End Set
        End Property

        Public Property PeriodToDate() As Date
            Get
                Return periodToDateField
            End Get
            Set(ByVal value As Date)
                periodToDateField = value
            End Set
        End Property

        Public Property ModifiedDate() As Date
            Get
                Return modifiedDateField
            End Get
            Set(ByVal value As Date)
                modifiedDateField = value
            End Set
        End Property

        Public Property ModifiedKey() As Integer
            Get
                Return modifiedKeyField
            End Get
            Set(ByVal value As Integer)
                modifiedKeyField = value
            End Set
        End Property
    End Class

End Namespace
