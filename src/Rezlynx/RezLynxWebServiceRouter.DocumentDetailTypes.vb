' Provides a SOAP client's calls for the document summary-list and document-detail operations,
' along with the data shapes those calls send and receive. Each asynchronous method creates its
' completion callback once, passes the operation name and its arguments, in order, to InvokeAsync,
' and returns at once. The callback turns the framework's InvokeCompletedEventArgs into the
' operation's own event arguments and raises the matching event. The synchronous detail call
' blocks in Invoke and unpacks the response array: the return value first, then the by-reference
' document detail. The remaining classes are property holders that XmlSerializer maps to and from
' elements in the service namespace. An authentication object travels as a SOAP header, and a
' document detail is built from a summary, a header, transaction lines and tax lines.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the completed event's UserState is Nothing. A
        ''' caller that runs several of these requests at once and needs to tell the replies apart
        ''' should use the overload that takes a user state.
        ''' </summary>
        Public Overloads Sub pmsdoc_GetDocumentSummaryListAsync(ByVal SessionID As String, ByVal FromTimestamp As Date, ByVal ToTimestamp As Date, ByVal DocumentTypes As FinancialDocumentTypesFilter, ByVal DocumentSummaryList() As FinancialDocumentSummaryItem)
            Me.pmsdoc_GetDocumentSummaryListAsync(SessionID, FromTimestamp, ToTimestamp, DocumentTypes, DocumentSummaryList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the summary-list request without waiting for it. InvokeAsync matches the five
        ''' values in the array by position to the parameters of the operation named by the string,
        ''' so their order here must follow that operation's parameter order. The reply reaches the
        ''' caller only through pmsdoc_GetDocumentSummaryListCompleted.
        ''' </summary>
        Public Overloads Sub pmsdoc_GetDocumentSummaryListAsync(ByVal SessionID As String, ByVal FromTimestamp As Date, ByVal ToTimestamp As Date, ByVal DocumentTypes As FinancialDocumentTypesFilter, ByVal DocumentSummaryList() As FinancialDocumentSummaryItem, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls reuse it
            ' instead of binding a new one each time.
            If (Me.pmsdoc_GetDocumentSummaryListOperationCompleted Is Nothing) Then
                Me.pmsdoc_GetDocumentSummaryListOperationCompleted = AddressOf Me.Onpmsdoc_GetDocumentSummaryListOperationCompleted
            End If
            ' DocumentSummaryList is sent with the request. This overload cannot hand a changed
            ' array back through the argument, so anything the service returns has to be read from
            ' the completed event's results.
            Me.InvokeAsync("pmsdoc_GetDocumentSummaryList", New Object() {SessionID, FromTimestamp, ToTimestamp, DocumentTypes, DocumentSummaryList}, Me.pmsdoc_GetDocumentSummaryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the call finishes, whether it succeeded, failed or was cancelled. arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync passes to its callback.
        ''' </summary>
        Private Sub Onpmsdoc_GetDocumentSummaryListOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate, which VB names with the Event suffix. If no
            ' handler is subscribed, the outcome is dropped, including any error, and no exception
            ' reaches the caller.
            If (Not (Me.pmsdoc_GetDocumentSummaryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed call
                ' therefore shows up as a non-Nothing Error on the event arguments rather than as
                ' a thrown exception.
                RaiseEvent pmsdoc_GetDocumentSummaryListCompleted(Me, New pmsdoc_GetDocumentSummaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document style with literal use and wrapped parameters. The request body holds one
        ''' element named after the operation, with one child per parameter. The response wraps the
        ''' return value and the by-reference value in the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsdoc_GetDocumentDetail", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsdoc_GetDocumentDetail(ByVal SessionID As String, ByVal DocumentRef As String, ByRef DocumentDetail As FinancialDocumentDetail) As cResponse
            ' Invoke blocks until the response arrives and throws on a SOAP fault or a transport
            ' failure. Because DocumentDetail is ByRef, whatever the caller passes in is also sent
            ' as part of the request.
            Dim results() As Object = Me.Invoke("pmsdoc_GetDocumentDetail", New Object() {SessionID, DocumentRef, DocumentDetail})
            ' The results array holds the return value at index 0, followed by the by-reference
            ' values in parameter order. Index 1 is therefore the detail sent back by the service,
            ' and it replaces the caller's variable before the cResponse is returned.
            DocumentDetail = CType(results(1),FinancialDocumentDetail)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, the same as the summary-list overload above.
        ''' </summary>
        Public Overloads Sub pmsdoc_GetDocumentDetailAsync(ByVal SessionID As String, ByVal DocumentRef As String, ByVal DocumentDetail As FinancialDocumentDetail)
            Me.pmsdoc_GetDocumentDetailAsync(SessionID, DocumentRef, DocumentDetail, Nothing)
        End Sub
        
        ''' <summary>
        ''' DocumentDetail is ByVal here. Unlike the synchronous call, the caller's variable is
        ''' never updated, and the returned detail is available only through
        ''' pmsdoc_GetDocumentDetailCompleted.
        ''' </summary>
        Public Overloads Sub pmsdoc_GetDocumentDetailAsync(ByVal SessionID As String, ByVal DocumentRef As String, ByVal DocumentDetail As FinancialDocumentDetail, ByVal userState As Object)
            ' Created once and reused, as in the summary-list path.
            If (Me.pmsdoc_GetDocumentDetailOperationCompleted Is Nothing) Then
                Me.pmsdoc_GetDocumentDetailOperationCompleted = AddressOf Me.Onpmsdoc_GetDocumentDetailOperationCompleted
            End If
            ' The operation name must match the detail method, because the framework takes the
            ' message layout from that method's SOAP attributes. The three values are matched to
            ' its parameters by position.
            Me.InvokeAsync("pmsdoc_GetDocumentDetail", New Object() {SessionID, DocumentRef, DocumentDetail}, Me.pmsdoc_GetDocumentDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the detail request. It follows the same steps as the
        ''' summary-list callback, but builds the detail-specific event arguments.
        ''' </summary>
        Private Sub Onpmsdoc_GetDocumentDetailOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply and any error are discarded without notice.
            If (Not (Me.pmsdoc_GetDocumentDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call is still reported through this event, with Cancelled
                ' or Error set on the arguments.
                RaiseEvent pmsdoc_GetDocumentDetailCompleted(Me, New pmsdoc_GetDocumentDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member rather than overriding it. Because the body only forwards
        ''' to the base, cancelling works the same whether it is called through this type or through
        ''' the base type. The pending call to cancel is identified by the userState object it was
        ''' started with.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the address names the host localhost, compared ordinally and
        ''' ignoring case, and its port is 1024 or higher. Every other address gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor needs an absolute URI. A relative or malformed string
            ' throws UriFormatException here instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19", IsNullable:=false)>  _
    Partial Public Class AuthenticationContext
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' As a SoapHeader subclass, an instance is placed in the SOAP Header element, not the
        ''' Body. Each property is written as a child element in the service namespace. XmlRoot with
        ''' IsNullable false means the header root itself is never written as a nil element.
        ''' </summary>
        Private siteIdField As String
        
        ''' <summary>
        ''' A plain Integer is always written and reads back as 0 when its element is missing, so an
        ''' unset value cannot be told apart from a sent 0.
        ''' </summary>
        Private interfaceIdField As Integer
        
        Private operatorCodeField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Holds the attributes on the header element that no property maps to.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property
        
        Public Property InterfaceId() As Integer
            Get
                Return Me.interfaceIdField
            End Get
            Set
                Me.interfaceIdField = value
            End Set
        End Property
        
        Public Property OperatorCode() As String
            Get
                Return Me.operatorCodeField
            End Get
            Set
                Me.operatorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized the same way as the other strings: element text when set, and left out of the
        ''' XML entirely when Nothing.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyAttribute makes the serializer put every unmatched attribute of this element into
        ''' the array on read and write them back out on write. Attributes the class does not know
        ''' about therefore survive a read-then-send round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class FinancialDocumentDetailTaxLine
        
        ''' <summary>
        ''' One footer line of a document detail, holding a tax rule, its description and three
        ''' amounts. The amounts are stored exactly as received; this class does not recompute them
        ''' or check them against each other.
        ''' </summary>
        Private taxRuleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Decimal keeps exact decimal fractions such as 0.10 without binary rounding. A missing
        ''' element reads as 0.
        ''' </summary>
        Private nettTotalField As Decimal
        
        Private taxTotalField As Decimal
        
        Private grossTotalField As Decimal
        
        ''' <summary>
        ''' Like every String member in these classes, an element that is absent or empty reads back
        ''' as Nothing or an empty string, and a Nothing value is left out when writing.
        ''' </summary>
        Public Property TaxRule() As String
            Get
                Return Me.taxRuleField
            End Get
            Set
                Me.taxRuleField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class FinancialDocumentDetailTransaction
        
        ''' <summary>
        ''' Nullable fields let a caller tell "no value" from 0. The plain Integer, Decimal, Boolean
        ''' and Date fields further down cannot make that distinction: when their element is absent
        ''' they read as 0, False or Date.MinValue.
        ''' </summary>
        Private itemTypeField As System.Nullable(Of Integer)
        
        Private entryTypeField As System.Nullable(Of Integer)
        
        Private statusField As System.Nullable(Of Integer)
        
        Private analCodeField As String
        
        Private bookRefField As String
        
        Private commentsField As String
        
        ''' <summary>
        ''' Plain Integer: always written, and 0 when missing.
        ''' </summary>
        Private conversionIdField As Integer
        
        ''' <summary>
        ''' Held separately from GrossTotal. Nothing in this class converts one into the other or
        ''' keeps them in step.
        ''' </summary>
        Private convertedGrossTotalField As Decimal
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Date values go through XmlSerializer's dateTime format. The Kind of a value set by the
        ''' caller affects how the time zone is written.
        ''' </summary>
        Private endDateField As Date
        
        Private finTransactionParam1Field As Integer
        
        Private finTransactionParam2Field As String
        
        Private forDateField As Date
        
        Private grossPerUnitField As Decimal
        
        Private grossTotalField As Decimal
        
        Private indexOfDateField As Integer
        
        ''' <summary>
        ''' False when the element is absent, which is the same value as an explicit false.
        ''' </summary>
        Private isFolioChargeField As Boolean
        
        Private nettPerUnitField As Decimal
        
        Private nettTotalField As Decimal
        
        ''' <summary>
        ''' Plain Integer, so a missing element and an explicit 0 look the same after reading.
        ''' </summary>
        Private noOfNightsField As Integer
        
        Private orderIndexField As Integer
        
        Private packageCodeField As String
        
        Private paymentCodeField As String
        
        ''' <summary>
        ''' Decimal, so fractional quantities such as 1.5 are kept exactly. No member checks
        ''' NettTotal against NettPerUnit times Quantity.
        ''' </summary>
        Private quantityField As Decimal
        
        Private roomPickIdField As Integer
        
        Private sourceTransIdField As Integer
        
        Private startDateField As Date
        
        Private taxReferenceField As String
        
        Private taxTotalField As Decimal
        
        ''' <summary>
        ''' Like the other Date fields, reads as Date.MinValue when the service sends no element.
        ''' </summary>
        Private timestampField As Date
        
        Private transactionWasCategAsField As System.Nullable(Of Integer)
        
        Private transactionWasGroupedByField As System.Nullable(Of Integer)
        
        Private transIdField As Integer
        
        ''' <summary>
        ''' Typed as String, while NettSequence below is Decimal. The declared type decides how the
        ''' element text is parsed, so text that is not a valid decimal makes deserialization of
        ''' NettSequence fail with an InvalidOperationException.
        ''' </summary>
        Private taxSequenceField As String
        
        Private nettSequenceField As Decimal
        
        ''' <summary>
        ''' IsNullable true on a Nullable(Of Integer) writes an element marked xsi:nil when the
        ''' value is empty, instead of leaving the element out. On read, a nil element becomes
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ItemType() As System.Nullable(Of Integer)
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as ItemType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EntryType() As System.Nullable(Of Integer)
            Get
                Return Me.entryTypeField
            End Get
            Set
                Me.entryTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as ItemType. Any integer is accepted; no range is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Status() As System.Nullable(Of Integer)
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reference-type member without IsNullable is left out of the XML when it is Nothing, so
        ''' the service cannot tell Nothing from a missing element.
        ''' </summary>
        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set
                Me.analCodeField = value
            End Set
        End Property
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Integer that is always sent, so leaving it unset sends 0.
        ''' </summary>
        Public Property ConversionId() As Integer
            Get
                Return Me.conversionIdField
            End Get
            Set
                Me.conversionIdField = value
            End Set
        End Property
        
        Public Property ConvertedGrossTotal() As Decimal
            Get
                Return Me.convertedGrossTotalField
            End Get
            Set
                Me.convertedGrossTotalField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property FinTransactionParam1() As Integer
            Get
                Return Me.finTransactionParam1Field
            End Get
            Set
                Me.finTransactionParam1Field = value
            End Set
        End Property
        
        Public Property FinTransactionParam2() As String
            Get
                Return Me.finTransactionParam2Field
            End Get
            Set
                Me.finTransactionParam2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of StartDate and EndDate. No member keeps the three dates
        ''' consistent.
        ''' </summary>
        Public Property ForDate() As Date
            Get
                Return Me.forDateField
            End Get
            Set
                Me.forDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A per-unit amount alongside the totals. Both are passed through as received.
        ''' </summary>
        Public Property GrossPerUnit() As Decimal
            Get
                Return Me.grossPerUnitField
            End Get
            Set
                Me.grossPerUnitField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Integer, 0 when absent.
        ''' </summary>
        Public Property IndexOfDate() As Integer
            Get
                Return Me.indexOfDateField
            End Get
            Set
                Me.indexOfDateField = value
            End Set
        End Property
        
        Public Property IsFolioCharge() As Boolean
            Get
                Return Me.isFolioChargeField
            End Get
            Set
                Me.isFolioChargeField = value
            End Set
        End Property
        
        Public Property NettPerUnit() As Decimal
            Get
                Return Me.nettPerUnitField
            End Get
            Set
                Me.nettPerUnitField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        Public Property NoOfNights() As Integer
            Get
                Return Me.noOfNightsField
            End Get
            Set
                Me.noOfNightsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only holds a value. Arrays of these lines are not re-sorted by it anywhere in this code.
        ''' </summary>
        Public Property OrderIndex() As Integer
            Get
                Return Me.orderIndexField
            End Get
            Set
                Me.orderIndexField = value
            End Set
        End Property
        
        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set
                Me.packageCodeField = value
            End Set
        End Property
        
        Public Property PaymentCode() As String
            Get
                Return Me.paymentCodeField
            End Get
            Set
                Me.paymentCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing Quantity does not update the per-unit or total amounts, because every property
        ''' here is a simple field accessor.
        ''' </summary>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set
                Me.roomPickIdField = value
            End Set
        End Property
        
        Public Property SourceTransId() As Integer
            Get
                Return Me.sourceTransIdField
            End Get
            Set
                Me.sourceTransIdField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property TaxReference() As String
            Get
                Return Me.taxReferenceField
            End Get
            Set
                Me.taxReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from GrossTotal and NettTotal. Nothing derives it from them.
        ''' </summary>
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property Timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xsi:nil when empty, like the other nullable integers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TransactionWasCategAs() As System.Nullable(Of Integer)
            Get
                Return Me.transactionWasCategAsField
            End Get
            Set
                Me.transactionWasCategAsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as TransactionWasCategAs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TransactionWasGroupedBy() As System.Nullable(Of Integer)
            Get
                Return Me.transactionWasGroupedByField
            End Get
            Set
                Me.transactionWasGroupedByField = value
            End Set
        End Property
        
        Public Property TransId() As Integer
            Get
                Return Me.transIdField
            End Get
            Set
                Me.transIdField = value
            End Set
        End Property
        
        Public Property TaxSequence() As String
            Get
                Return Me.taxSequenceField
            End Get
            Set
                Me.taxSequenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parsed as a decimal number on read. See the note on TaxSequence.
        ''' </summary>
        Public Property NettSequence() As Decimal
            Get
                Return Me.nettSequenceField
            End Get
            Set
                Me.nettSequenceField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class FinancialDocumentDetailHeader
        
        ''' <summary>
        ''' The name and address shown on a document. All nine members are strings: each is left out
        ''' when Nothing, and none is checked for format or length.
        ''' </summary>
        Private titleField As String
        
        Private forenameField As String
        
        Private surnameField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private cityField As String
        
        Private countyField As String
        
        ''' <summary>
        ''' Free text. No country code format is enforced.
        ''' </summary>
        Private countryField As String
        
        ''' <summary>
        ''' Not validated. Any string the service sends is kept as it is.
        ''' </summary>
        Private postcodeField As String
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set
                Me.forenameField = value
            End Set
        End Property
        
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class FinancialDocumentDetail
        
        ''' <summary>
        ''' The object the detail call fills in: one summary, one header, and two arrays of lines.
        ''' </summary>
        Private documentSummaryField As FinancialDocumentSummaryItem
        
        ''' <summary>
        ''' Nothing when the service sends no header element, so check it before reading name or
        ''' address fields.
        ''' </summary>
        Private headerDetailsField As FinancialDocumentDetailHeader
        
        ''' <summary>
        ''' An array member is written as a wrapper element named TransactionLines, with one child
        ''' element per item named after its type. A missing wrapper leaves Nothing, while an empty
        ''' wrapper gives a zero-length array, so callers should handle both.
        ''' </summary>
        Private transactionLinesField() As FinancialDocumentDetailTransaction
        
        ''' <summary>
        ''' Follows the same wrapper rules as TransactionLines, with FinancialDocumentDetailTaxLine
        ''' items.
        ''' </summary>
        Private footerField() As FinancialDocumentDetailTaxLine
        
        Public Property DocumentSummary() As FinancialDocumentSummaryItem
            Get
                Return Me.documentSummaryField
            End Get
            Set
                Me.documentSummaryField = value
            End Set
        End Property
        
        Public Property HeaderDetails() As FinancialDocumentDetailHeader
            Get
                Return Me.headerDetailsField
            End Get
            Set
                Me.headerDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference itself, so changing its items through the result
        ''' changes this object.
        ''' </summary>
        Public Property TransactionLines() As FinancialDocumentDetailTransaction()
            Get
                Return Me.transactionLinesField
            End Get
            Set
                Me.transactionLinesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like TransactionLines, returns the stored array reference rather than a copy.
        ''' </summary>
        Public Property Footer() As FinancialDocumentDetailTaxLine()
            Get
                Return Me.footerField
            End Get
            Set
                Me.footerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class FinancialDocumentSummaryItem
        
        ''' <summary>
        ''' Used both as the summary inside a document detail and as the element type of the
        ''' summary-list array sent by pmsdoc_GetDocumentSummaryListAsync.
        ''' </summary>
        Private bookRefRoomRefField As String
        
        ''' <summary>
        ''' Nullable here, whereas DocumentSummaryItem uses a plain Integer for FolioId. Code moving
        ''' values between the two must decide what an empty value becomes.
        ''' </summary>
        Private folioIdField As System.Nullable(Of Integer)
        
        Private folioSplitIdField As System.Nullable(Of Integer)
        
        Private documentRefField As String
        
        ''' <summary>
        ''' An enum is written by member name. A name in the response that the enum does not define
        ''' makes deserialization throw. With no companion Specified flag, it is always written, so
        ''' an unset value sends the enum's zero member.
        ''' </summary>
        Private documentTypeField As FinancialDocumentTypes
        
        Private documentTimestampField As Date
        
        Private forenameField As String
        
        Private surnameField As String
        
        Private ledgerRefField As String
        
        Private ledgerNameField As String
        
        Private grossTotalField As Decimal
        
        Private nettTotalField As Decimal
        
        Private taxTotalField As Decimal
        
        ''' <summary>
        ''' Plain Date, so it reads as Date.MinValue when absent. The class does not check it
        ''' against DepartureDate.
        ''' </summary>
        Private arrivalDateField As Date
        
        Private departureDateField As Date
        
        ''' <summary>
        ''' Paired with addressSourceFieldSpecified, which decides whether this value is written at
        ''' all.
        ''' </summary>
        Private addressSourceField As DocumentAddressSource
        
        ''' <summary>
        ''' Backs the Specified flag that the serializer consults for AddressSource.
        ''' </summary>
        Private addressSourceFieldSpecified As Boolean
        
        Private addressRefField As String
        
        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set
                Me.bookRefRoomRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nil element reads as Nothing, and an empty value is written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FolioId() As System.Nullable(Of Integer)
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FolioSplitId() As System.Nullable(Of Integer)
            Get
                Return Me.folioSplitIdField
            End Get
            Set
                Me.folioSplitIdField = value
            End Set
        End Property
        
        Public Property DocumentRef() As String
            Get
                Return Me.documentRefField
            End Get
            Set
                Me.documentRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written; see the enum note on the field.
        ''' </summary>
        Public Property DocumentType() As FinancialDocumentTypes
            Get
                Return Me.documentTypeField
            End Get
            Set
                Me.documentTypeField = value
            End Set
        End Property
        
        Public Property DocumentTimestamp() As Date
            Get
                Return Me.documentTimestampField
            End Get
            Set
                Me.documentTimestampField = value
            End Set
        End Property
        
        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set
                Me.forenameField = value
            End Set
        End Property
        
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        Public Property LedgerRef() As String
            Get
                Return Me.ledgerRefField
            End Get
            Set
                Me.ledgerRefField = value
            End Set
        End Property
        
        Public Property LedgerName() As String
            Get
                Return Me.ledgerNameField
            End Get
            Set
                Me.ledgerNameField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property ArrivalDate() As Date
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        Public Property DepartureDate() As Date
            Get
                Return Me.departureDateField
            End Get
            Set
                Me.departureDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property alone does not set AddressSourceSpecified. Unless that flag is
        ''' also True, the value is left out of the XML.
        ''' </summary>
        Public Property AddressSource() As DocumentAddressSource
            Get
                Return Me.addressSourceField
            End Get
            Set
                Me.addressSourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still recognizes the
        ''' member name pattern: on write it emits AddressSource only when this is True, and on read
        ''' it sets this to True when the AddressSource element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AddressSourceSpecified() As Boolean
            Get
                Return Me.addressSourceFieldSpecified
            End Get
            Set
                Me.addressSourceFieldSpecified = value
            End Set
        End Property
        
        Public Property AddressRef() As String
            Get
                Return Me.addressRefField
            End Get
            Set
                Me.addressRefField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class CompanyProfileFull
        
        ''' <summary>
        ''' A full company profile: identity, address, contact details, credit, registration and tax
        ''' references, accounts-payable contact, hierarchy and custom attributes. Like the classes
        ''' above, it only stores values and does no checking or derivation.
        ''' </summary>
        Private companyRefField As String
        
        ''' <summary>
        ''' Plain Integer, always sent, and 0 when absent.
        ''' </summary>
        Private rFlagField As Integer
        
        Private nameField As String
        
        ''' <summary>
        ''' Nullable, so a nil element reads as Nothing, distinct from Date.MinValue. This class
        ''' does not convert or check the Kind of the date.
        ''' </summary>
        Private modifiedUTCField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Same nil handling as ModifiedUTC.
        ''' </summary>
        Private createdUTCField As System.Nullable(Of Date)
        
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private streetField As String
        
        Private areaField As String
        
        Private townField As String
        
        Private countyField As String
        
        Private countryField As String
        
        Private postcodeField As String
        
        Private telNoField As String
        
        Private faxNoField As String
        
        Private faxNo2Field As String
        
        Private eMailField As String
        
        Private contactProfileRefField As String
        
        ''' <summary>
        ''' An Integer while CreditLimit is Decimal. The two are independent fields, and neither is
        ''' checked against the other.
        ''' </summary>
        Private creditFacilityField As Integer
        
        ''' <summary>
        ''' Decimal, 0 when absent. No limit or sign is enforced here.
        ''' </summary>
        Private creditLimitField As Decimal
        
        Private companyRegNumField As String
        
        Private aBTAField As String
        
        Private aTOLField As String
        
        Private cIFField As String
        
        Private taxIdField As String
        
        Private taxAuthorityField As String
        
        Private typeOfBusinessField As String
        
        Private accountsPayableTitleField As String
        
        Private accountsPayableForenameField As String
        
        Private accountsPayableSurnameField As String
        
        Private accountsPayableEmailField As String
        
        ''' <summary>
        ''' Enum with no Specified companion, so it is always serialized. Its text must match a
        ''' defined member name or reading fails.
        ''' </summary>
        Private companyHierarchyTypeField As CompanyHierarchyType
        
        ''' <summary>
        ''' Stored separately from CompanyHierarchyType. Nothing here relates the two values.
        ''' </summary>
        Private companyHierarchyField As String
        
        ''' <summary>
        ''' Array of custom attributes, serialized under a wrapper element. Absent means Nothing; an
        ''' empty wrapper means a zero-length array.
        ''' </summary>
        Private customAttributesField() As ProfileCustomAttributes
        
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set
                Me.companyRefField = value
            End Set
        End Property
        
        Public Property RFlag() As Integer
            Get
                Return Me.rFlagField
            End Get
            Set
                Me.rFlagField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ModifiedUTC() As System.Nullable(Of Date)
            Get
                Return Me.modifiedUTCField
            End Get
            Set
                Me.modifiedUTCField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedUTC() As System.Nullable(Of Date)
            Get
                Return Me.createdUTCField
            End Get
            Set
                Me.createdUTCField = value
            End Set
        End Property
        
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property
        
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
        
        Public Property TelNo() As String
            Get
                Return Me.telNoField
            End Get
            Set
                Me.telNoField = value
            End Set
        End Property
        
        Public Property FaxNo() As String
            Get
                Return Me.faxNoField
            End Get
            Set
                Me.faxNoField = value
            End Set
        End Property
        
        Public Property FaxNo2() As String
            Get
                Return Me.faxNo2Field
            End Get
            Set
                Me.faxNo2Field = value
            End Set
        End Property
        
        Public Property EMail() As String
            Get
                Return Me.eMailField
            End Get
            Set
                Me.eMailField = value
            End Set
        End Property
        
        Public Property ContactProfileRef() As String
            Get
                Return Me.contactProfileRefField
            End Get
            Set
                Me.contactProfileRefField = value
            End Set
        End Property
        
        Public Property CreditFacility() As Integer
            Get
                Return Me.creditFacilityField
            End Get
            Set
                Me.creditFacilityField = value
            End Set
        End Property
        
        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set
                Me.creditLimitField = value
            End Set
        End Property
        
        Public Property CompanyRegNum() As String
            Get
                Return Me.companyRegNumField
            End Get
            Set
                Me.companyRegNumField = value
            End Set
        End Property
        
        Public Property ABTA() As String
            Get
                Return Me.aBTAField
            End Get
            Set
                Me.aBTAField = value
            End Set
        End Property
        
        Public Property ATOL() As String
            Get
                Return Me.aTOLField
            End Get
            Set
                Me.aTOLField = value
            End Set
        End Property
        
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set
                Me.cIFField = value
            End Set
        End Property
        
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set
                Me.taxIdField = value
            End Set
        End Property
        
        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set
                Me.taxAuthorityField = value
            End Set
        End Property
        
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set
                Me.typeOfBusinessField = value
            End Set
        End Property
        
        Public Property AccountsPayableTitle() As String
            Get
                Return Me.accountsPayableTitleField
            End Get
            Set
                Me.accountsPayableTitleField = value
            End Set
        End Property
        
        Public Property AccountsPayableForename() As String
            Get
                Return Me.accountsPayableForenameField
            End Get
            Set
                Me.accountsPayableForenameField = value
            End Set
        End Property
        
        Public Property AccountsPayableSurname() As String
            Get
                Return Me.accountsPayableSurnameField
            End Get
            Set
                Me.accountsPayableSurnameField = value
            End Set
        End Property
        
        Public Property AccountsPayableEmail() As String
            Get
                Return Me.accountsPayableEmailField
            End Get
            Set
                Me.accountsPayableEmailField = value
            End Set
        End Property
        
        Public Property CompanyHierarchyType() As CompanyHierarchyType
            Get
                Return Me.companyHierarchyTypeField
            End Get
            Set
                Me.companyHierarchyTypeField = value
            End Set
        End Property
        
        Public Property CompanyHierarchy() As String
            Get
                Return Me.companyHierarchyField
            End Get
            Set
                Me.companyHierarchyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy.
        ''' </summary>
        Public Property CustomAttributes() As ProfileCustomAttributes()
            Get
                Return Me.customAttributesField
            End Get
            Set
                Me.customAttributesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class ProfileCustomAttributes
        
        ''' <summary>
        ''' One custom attribute entry. All seven members are strings, and the class does not stop
        ''' an array from holding two entries with the same AttributeCode.
        ''' </summary>
        Private attributeCodeField As String
        
        Private valueField As String
        
        Private param1Field As String
        
        Private param2Field As String
        
        Private profileAttributeCodeField As String
        
        Private profileAttributeDescriptionField As String
        
        Private profileAttributeValueField As String
        
        Public Property AttributeCode() As String
            Get
                Return Me.attributeCodeField
            End Get
            Set
                Me.attributeCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any string is accepted. No type or format is checked against the code.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        Public Property Param1() As String
            Get
                Return Me.param1Field
            End Get
            Set
                Me.param1Field = value
            End Set
        End Property
        
        Public Property Param2() As String
            Get
                Return Me.param2Field
            End Get
            Set
                Me.param2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of AttributeCode. No member ties the profile-level fields to the
        ''' others.
        ''' </summary>
        Public Property ProfileAttributeCode() As String
            Get
                Return Me.profileAttributeCodeField
            End Get
            Set
                Me.profileAttributeCodeField = value
            End Set
        End Property
        
        Public Property ProfileAttributeDescription() As String
            Get
                Return Me.profileAttributeDescriptionField
            End Get
            Set
                Me.profileAttributeDescriptionField = value
            End Set
        End Property
        
        Public Property ProfileAttributeValue() As String
            Get
                Return Me.profileAttributeValueField
            End Get
            Set
                Me.profileAttributeValueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class DocumentSummaryItem
        
        ''' <summary>
        ''' A second summary shape, separate from FinancialDocumentSummaryItem. Here the folio,
        ''' report and room identifiers are plain Integers, so a missing element reads as 0 rather
        ''' than Nothing.
        ''' </summary>
        Private generatedTimestampField As Date
        
        Private reportIdField As Integer
        
        Private groupIdField As String
        
        Private siteIdField As String
        
        Private reportDocumentIdField As String
        
        ''' <summary>
        ''' An Integer rather than an enum, so any number deserializes without error, unlike
        ''' FinancialDocumentSummaryItem.DocumentType.
        ''' </summary>
        Private reportTypeField As Integer
        
        Private bookRefField As String
        
        Private roomPickIdField As Integer
        
        ''' <summary>
        ''' A plain Integer, where FinancialDocumentSummaryItem uses a nullable one. Copying an
        ''' empty value from there into here needs an explicit choice of number.
        ''' </summary>
        Private folioIdField As Integer
        
        Private folioSplitIdField As Integer
        
        Private analCodeField As String
        
        Private paymentCodeField As String
        
        ''' <summary>
        ''' The totals are held as received. GrossTotal is not computed from NettTotal and TaxTotal
        ''' anywhere in this class.
        ''' </summary>
        Private taxTotalField As Decimal
        
        Private nettTotalField As Decimal
        
        Private grossTotalField As Decimal
        
        Public Property GeneratedTimestamp() As Date
            Get
                Return Me.generatedTimestampField
            End Get
            Set
                Me.generatedTimestampField = value
            End Set
        End Property
        
        Public Property ReportId() As Integer
            Get
                Return Me.reportIdField
            End Get
            Set
                Me.reportIdField = value
            End Set
        End Property
        
        Public Property GroupId() As String
            Get
                Return Me.groupIdField
            End Get
            Set
                Me.groupIdField = value
            End Set
        End Property
        
        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property
        
        Public Property ReportDocumentId() As String
            Get
                Return Me.reportDocumentIdField
            End Get
            Set
                Me.reportDocumentIdField = value
            End Set
        End Property
        
        Public Property ReportType() As Integer
            Get
                Return Me.reportTypeField
            End Get
            Set
                Me.reportTypeField = value
            End Set
        End Property
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set
                Me.roomPickIdField = value
            End Set
        End Property
        
        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property
        
        Public Property FolioSplitId() As Integer
            Get
                Return Me.folioSplitIdField
            End Get
            Set
                Me.folioSplitIdField = value
            End Set
        End Property
        
        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set
                Me.analCodeField = value
            End Set
        End Property
        
        Public Property PaymentCode() As String
            Get
                Return Me.paymentCodeField
            End Get
            Set
                Me.paymentCodeField = value
            End Set
        End Property
        
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property
        
        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
    End Class
    
End Namespace
