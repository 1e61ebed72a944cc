Option Strict On
Option Explicit On


Namespace EPOSDataImportWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EPOSDataImportSoap", [Namespace]:="http://server1.possupplier.example/")>  _
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One private callback field per service operation, each paired by name with the public
        ''' XxxCompleted event declared below. A SendOrPostCallback takes a single Object argument,
        ''' which is the shape SynchronizationContext.Post and AsyncOperation.PostOperationCompleted
        ''' expect. Nothing here assigns these fields, so each one is Nothing until something sets
        ''' it. They are instance fields, not Shared, so two proxy instances never share a callback,
        ''' and handlers attached to one instance's events are not raised by another.
        ''' </summary>
        Private PurgeReportingTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendMissingRecordList and MissingRecordList are separate operations with separate
        ''' callbacks and events. Keep them apart so that completing one never raises the other's
        ''' event.
        ''' </summary>
        Private SendMissingRecordListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MissingRecordListCompleted is the event for this field. Its name is the tail of
        ''' SendMissingRecordList, so a text search for "MissingRecordList" finds both operations,
        ''' their fields and their events.
        ''' </summary>
        Private MissingRecordListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with TaGetLoggedOnRecordsCompleted, whose handler type is
        ''' TaGetLoggedOnRecordsCompletedEventHandler. Because VB ignores letter case in
        ''' identifiers, writing TAGetLoggedOnRecordsOperationCompleted elsewhere names this same
        ''' field, not a new one.
        ''' </summary>
        Private TaGetLoggedOnRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TaBreakInOutOnOff and the TaBreakInOut field below share a prefix but are distinct
        ''' operations. This field pairs only with TaBreakInOutOnOffCompleted.
        ''' </summary>
        Private TaBreakInOutOnOffOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The shorter TaBreakInOut name is a prefix of the OnOff name above. A plain
        ''' find-and-replace on "TaBreakInOut" therefore renames both fields and both events at
        ''' once.
        ''' </summary>
        Private TaBreakInOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the V2 log-on/log-off operation has a callback here. Adding another version needs
        ''' its own field and its own event, following the same naming pattern.
        ''' </summary>
        Private TaLogOnLogOffV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Under Option Strict On, a method assigned to a SendOrPostCallback like this one must
        ''' take its single argument as Object, or leave it out, and convert it explicitly inside. A
        ''' parameter declared with a narrower type does not compile, because the delegate
        ''' conversion would need a narrowing step.
        ''' </summary>
        Private StockTaker_KillSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_Logon and StockTaker_Logoff further down are separate callbacks. A logon
        ''' completion is meant for StockTaker_LogonCompleted, and a handler on the logoff event is
        ''' a different invocation list.
        ''' </summary>
        Private StockTaker_LogonOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_SendProductUpdates, StockTaker_SendStockCount below and StockTaker_SendOrder
        ''' further down are three send operations. Each has its own callback field and its own
        ''' Completed event.
        ''' </summary>
        Private StockTaker_SendProductUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_SendStockCountCompleted. A new member whose name differs from
        ''' this one only in letter case collides with it instead of adding a second field, since VB
        ''' identifiers are case-insensitive.
        ''' </summary>
        Private StockTaker_SendStockCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When a SendOrPostCallback such as this one is handed to SynchronizationContext.Post, it
        ''' runs later on the thread that context chooses, not inside the call that posted it. Code
        ''' that needs the products result must therefore wait for StockTaker_GetProductsCompleted,
        ''' not for the starting call to return.
        ''' </summary>
        Private StockTaker_GetProductsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The StockTaker_Get...2 callbacks from here to StockTaker_GetRecipies2 sit beside the
        ''' unsuffixed StockTaker_Get... callbacks further down. Each suffixed and unsuffixed pair
        ''' is two distinct operations, so merging a pair would send one operation's completions to
        ''' the other's event.
        ''' </summary>
        Private StockTaker_GetTaxRates2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A handler added with AddHandler to StockTaker_GetCategories2Completed sits only in that
        ''' event's invocation list. Raising StockTaker_GetCategoriesCompleted does not call it,
        ''' because the two events keep separate lists.
        ''' </summary>
        Private StockTaker_GetCategories2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field name ends in OperationCompleted and the event name in Completed, and both
        ''' embed the same stem, here "StockTaker_GetUnits2". Keep that stem identical in both when
        ''' adding or renaming an operation.
        ''' </summary>
        Private StockTaker_GetUnits2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' "Categories2" is a substring of this name as well as of the categories field above. A
        ''' search on it alone matches both, so searches for one of them should include the "Get" or
        ''' "Sub" before it.
        ''' </summary>
        Private StockTaker_GetSubCategories2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_GetLocations2Completed. Private members are visible to every part
        ''' of this Partial class, so renaming this field means changing its uses in all of those
        ''' parts.
        ''' </summary>
        Private StockTaker_GetLocations2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_GetSuppliers2Completed. If the same handler is attached twice
        ''' with AddHandler, it runs twice each time the event is raised, because VB events keep
        ''' duplicate entries in their invocation list.
        ''' </summary>
        Private StockTaker_GetSuppliers2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_GetProducts2 is separate from StockTaker_GetProducts above, and each has its
        ''' own event.
        ''' </summary>
        Private StockTaker_GetProducts2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The spelling "Recipies2" differs from StockTaker_GetRecipesOperationCompleted further
        ''' down, and the two are distinct fields. Renaming this one to the other spelling would
        ''' give two members the same name. Its event, StockTaker_GetRecipies2Completed, uses the
        ''' same spelling, so any rename has to change both together.
        ''' </summary>
        Private StockTaker_GetRecipies2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_GetNextNo has no suffixed twin among these fields. Its one callback field
        ''' pairs with its one event, StockTaker_GetNextNoCompleted.
        ''' </summary>
        Private StockTaker_GetNextNoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_SendOrder, StockTaker_GetOrders and StockTaker_GetOrder below are three
        ''' distinct operations that share the "Order" stem. Each has its own callback and its own
        ''' event.
        ''' </summary>
        Private StockTaker_SendOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetOrders and GetOrder below differ only by a trailing "s". Both fields exist, so
        ''' picking the wrong one still compiles and ties the completion to the other operation's
        ''' event.
        ''' </summary>
        Private StockTaker_GetOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The singular GetOrder callback pairs with StockTaker_GetOrderCompleted, not with the
        ''' plural StockTaker_GetOrdersCompleted above.
        ''' </summary>
        Private StockTaker_GetOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here down to StockTaker_GetRecipes, the unsuffixed lookups mirror most of the
        ''' suffixed group above, but in a different order. StockTaker_GetData among them has no
        ''' suffixed twin.
        ''' </summary>
        Private StockTaker_GetSuppliersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_GetCategoriesCompleted. Calling a delegate field that is still
        ''' Nothing throws a NullReferenceException, while RaiseEvent on an event with no handlers
        ''' attached does nothing.
        ''' </summary>
        Private StockTaker_GetCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The unsuffixed subcategories callback. Like its suffixed counterpart, its name contains
        ''' "Categories", so a text search for the categories callback also finds this one.
        ''' </summary>
        Private StockTaker_GetSubCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_GetUnitsCompleted. This name and the suffixed units field differ
        ''' only by the "2" before OperationCompleted, so read the names closely when choosing one.
        ''' </summary>
        Private StockTaker_GetUnitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_GetLocations is distinct from GetLocationRecords further down. That one has
        ''' no StockTaker_ prefix and pairs with its own GetLocationRecordsCompleted event.
        ''' </summary>
        Private StockTaker_GetLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_GetTaxRatesCompleted. The suffixed tax-rates field opens the
        ''' suffixed group, while this one comes last among the unsuffixed lookups, so the two sit
        ''' far apart in the listing.
        ''' </summary>
        Private StockTaker_GetTaxRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockTaker_GetData has no suffixed counterpart among these fields.
        ''' StockTaker_GetDataCompleted is the one event paired with it.
        ''' </summary>
        Private StockTaker_GetDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the unsuffixed recipes callback. It is separate from
        ''' StockTaker_GetRecipies2OperationCompleted and is paired with
        ''' StockTaker_GetRecipesCompleted.
        ''' </summary>
        Private StockTaker_GetRecipesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with StockTaker_LogoffCompleted. VB ignores case, so
        ''' StockTaker_LogOffOperationCompleted names this same field, even though TaLogOnLogOffV2
        ''' above writes "LogOff" with a capital O.
        ''' </summary>
        Private StockTaker_LogoffOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here down the fields have no StockTaker_ prefix. This one pairs with
        ''' ImportRezDataCompleted.
        ''' </summary>
        Private ImportRezDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReCalcBusSheets keeps the same mixed casing in its field and its event. A reference
        ''' written as RecalcBusSheets binds to the same members, because case does not distinguish
        ''' identifiers.
        ''' </summary>
        Private ReCalcBusSheetsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetClerkDetails and GetClerkRecords further down are separate operations. Each has its
        ''' own callback and its own event.
        ''' </summary>
        Private GetClerkDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTARecords is distinct from GetTAList and GetTAListV2 below, and from the Ta-prefixed
        ''' fields at the top. Its completions pair with GetTARecordsCompleted.
        ''' </summary>
        Private GetTARecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ClockOffByIDCompleted. No other field here shares the ClockOffByID stem.
        ''' </summary>
        Private ClockOffByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTAList is a prefix of GetTAListV2. A plain find-and-replace on "GetTAList" therefore
        ''' also rewrites the V2 field and the V2 event.
        ''' </summary>
        Private GetTAListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTAList and GetTAListV2 are two operations, each with its own callback and event.
        ''' Handlers for one are not raised when the other completes.
        ''' </summary>
        Private GetTAListV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTransID and GetTransactionList further down are different operations despite the
        ''' shared "Trans" stem. Each is paired with its own event.
        ''' </summary>
        Private GetTransIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with RemovePaidInPaidOutCompleted. RemoveHandler stops a handler from receiving
        ''' later raises of the event, and removing a handler that was never added does nothing and
        ''' raises no error.
        ''' </summary>
        Private RemovePaidInPaidOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateMissingEOS pairs with CreateMissingEOSCompleted. It is separate from the
        ''' MissingRecordList callbacks at the top, even though the names share the word "Missing".
        ''' </summary>
        Private CreateMissingEOSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The ReceivePosLink fields from here down are separate operations, each with its own
        ''' callback: command file, report, file v2, transaction, the journal variants, open tracks
        ''' and the unsuffixed file.
        ''' </summary>
        Private ReceivePosLinkCommandFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReceivePosLinkReportCompleted. Handlers attached to this event run in the
        ''' order they were added.
        ''' </summary>
        Private ReceivePosLinkReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReceiveKVData is one of several fields with "KV" in the name, along with KVStatsPoll,
        ''' AddKVStats, AddKVStatsDetail and SaveKVWastage further down. All of them are separate
        ''' operations with separate events.
        ''' </summary>
        Private ReceiveKVDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendBillTransaction pairs with SendBillTransactionCompleted.
        ''' ReprocessJournalTransactionToBillData further down is a different operation with its own
        ''' callback.
        ''' </summary>
        Private SendBillTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetCustomerFeedBackIDCompleted. The capital B in "FeedBack" means nothing to
        ''' the compiler, so GetCustomerFeedbackID refers to the same members.
        ''' </summary>
        Private GetCustomerFeedBackIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReceivePosLinkFilev2 uses a lowercase "v", while GetTAListV2 and ResendSalesV2 use a
        ''' capital one. The compiler treats both forms alike, so
        ''' ReceivePosLinkFileV2OperationCompleted names this field.
        ''' </summary>
        Private ReceivePosLinkFilev2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. The other Export-prefixed fields further down
        ''' are separate operations, each with its own callback and event.
        ''' </summary>
        Private ExportFishBowlMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ResendSales is a prefix of ResendSalesV2. A plain text replacement of this name also
        ''' changes the V2 field and its event.
        ''' </summary>
        Private ResendSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ResendSales and ResendSalesV2 each keep their own callback and event. Keep the pairing
        ''' by name if either one is removed.
        ''' </summary>
        Private ResendSalesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProcessBadTrans and RestoreBadTrans further down share the "BadTrans" stem. Each has its
        ''' own callback, paired with ProcessBadTransCompleted and RestoreBadTransCompleted in turn.
        ''' </summary>
        Private ProcessBadTransOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReceivePosLinkTransactionCompleted. It is kept apart from the journal and
        ''' file variants of the ReceivePosLink operations.
        ''' </summary>
        Private ReceivePosLinkTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FixClerkVat is one of several Fix-prefixed fields, along with FixVatArea,
        ''' FixDoubleJournal, FixDuplicateSessionSales and FixPrimaryKeys. Each of them pairs with
        ''' its own Completed event.
        ''' </summary>
        Private FixClerkVatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AddPosLinkJournalToDatabaseCompleted. Its name starts with "Add", so a
        ''' search on "ReceivePosLinkJournal" misses this journal variant.
        ''' </summary>
        Private AddPosLinkJournalToDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AuthTillCompleted. DeductSalesFromTill further down also names a till but is
        ''' a separate operation.
        ''' </summary>
        Private AuthTillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ServiceTest and KeepAlive further down are separate operations with separate callbacks
        ''' and events. Handlers for one are not in the other's invocation list.
        ''' </summary>
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PosLink journal operations have four variants: v2 here, v3, the unsuffixed
        ''' ReceivePosLinkJournal, and AddPosLinkJournalToDatabase. Each variant has its own
        ''' callback, so completions never cross between them.
        ''' </summary>
        Private ReceivePosLinkJournalv2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReceivePosLinkOpenTracksCompleted. If a handler on this event throws, the
        ''' exception propagates out of RaiseEvent, and handlers after it in the list do not run.
        ''' </summary>
        Private ReceivePosLinkOpenTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReceiveClerkFingerPrintCompleted. The capital P in "FingerPrint" has no
        ''' meaning to the compiler, so ReceiveClerkFingerprint would name these same members.
        ''' </summary>
        Private ReceiveClerkFingerPrintOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FindSalesDifference is a prefix of FindSalesDifference2 below. Plain text replacement of
        ''' this name also renames that field and its event.
        ''' </summary>
        Private FindSalesDifferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with BuildTxnFromJournalCompleted. ValidateTXNData and AddSalesFromTXNDatabase
        ''' write the same letters in capitals, which VB does not distinguish, but they are separate
        ''' operations.
        ''' </summary>
        Private BuildTxnFromJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompareMedia and ComparePluSeatArea below are distinct compare operations.
        ''' RollBackMediaVoucher and AddMediaVoucher further down share only the word "Media" with
        ''' this field.
        ''' </summary>
        Private CompareMediaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ComparePluSeatArea and MakePLUSeatingAreaFromTransaction differ in more than case
        ''' ("SeatArea" against "SeatingArea"). They are two members with two events, not a
        ''' case-only pair.
        ''' </summary>
        Private ComparePluSeatAreaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with CheckTaxSettingsCompleted. It is a separate field from the two StockTaker
        ''' tax-rates callbacks.
        ''' </summary>
        Private CheckTaxSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with MakePLUSeatingAreaFromTransactionCompleted, whose handler type repeats the
        ''' full stem with EventHandler appended.
        ''' </summary>
        Private MakePLUSeatingAreaFromTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with FixVatAreaCompleted. It is separate from FixClerkVat above even though both
        ''' names contain "Vat".
        ''' </summary>
        Private FixVatAreaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FindSalesDifference2 is independent of FindSalesDifference, and each has its own event.
        ''' </summary>
        Private FindSalesDifference2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with RestoreBadTransCompleted, separate from the ProcessBadTrans callback above.
        ''' </summary>
        Private RestoreBadTransOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with FixDoubleJournalCompleted. When a handler is attached twice, RemoveHandler
        ''' takes out one entry per call, so the handler must be removed twice before it stops
        ''' running.
        ''' </summary>
        Private FixDoubleJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReProcessJournalFile writes "ReProcess" with a capital P, and ReprocessFailedJournalFile
        ''' further down writes it with a lowercase p. The names also differ by "Failed", so they
        ''' remain two members.
        ''' </summary>
        Private ReProcessJournalFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReceivePosLinkJournalv3 is one of the separate journal variants. The lowercase "v" in
        ''' the name stands as written and must match its event, ReceivePosLinkJournalv3Completed.
        ''' </summary>
        Private ReceivePosLinkJournalv3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The unsuffixed ReceivePosLinkJournal is a prefix of the v2 and v3 names. Plain text
        ''' replacement on it also renames those fields and their events.
        ''' </summary>
        Private ReceivePosLinkJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReprocessPosLinkFileCompleted. It is separate from ReProcessJournalFile and
        ''' ReprocessFailedJournalFile, which reprocess journal files under other names.
        ''' </summary>
        Private ReprocessPosLinkFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The unsuffixed ReceivePosLinkFile is separate from ReceivePosLinkFilev2 and
        ''' ReprocessPosLinkFile, and each has its own event.
        ''' </summary>
        Private ReceivePosLinkFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with DeductSalesFromTillCompleted. It is separate from the AddSales callbacks
        ''' that follow.
        ''' </summary>
        Private DeductSalesFromTillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddSalesFromJournal and AddSalesFromTXNDatabase further down share the "AddSalesFrom"
        ''' stem. Each has its own callback.
        ''' </summary>
        Private AddSalesFromJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with KVStatsPollCompleted. It is separate from the two AddKVStats callbacks
        ''' below.
        ''' </summary>
        Private KVStatsPollOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddKVStats below is a prefix of this name. A plain text replacement on "AddKVStats"
        ''' changes this detail field and its event as well.
        ''' </summary>
        Private AddKVStatsDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AddKVStatsCompleted, not with the detail event above.
        ''' </summary>
        Private AddKVStatsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReceiveCustomerSalesFileCompleted. It is separate from the ReceivePosLink
        ''' file callbacks.
        ''' </summary>
        Private ReceiveCustomerSalesFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SavePosLinkWastage, SaveKVWastage and SaveWastageRow are three separate wastage
        ''' operations. Each one completes through its own event.
        ''' </summary>
        Private SavePosLinkWastageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with SaveKVWastageCompleted.
        ''' </summary>
        Private SaveKVWastageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveWastageRow and SaveOrderDetRow below are two row-saving operations with separate
        ''' callbacks.
        ''' </summary>
        Private SaveWastageRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with SaveOrderDetRowCompleted. It is separate from StockTaker_SendOrder and the
        ''' order lookups above.
        ''' </summary>
        Private SaveOrderDetRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. Every Export-prefixed field in this class keeps
        ''' its own callback.
        ''' </summary>
        Private ExportPelviVioSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddFont and GetInstalledFonts below are separate operations. Each has its own event.
        ''' </summary>
        Private AddFontOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetInstalledFontsCompleted.
        ''' </summary>
        Private GetInstalledFontsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FixDuplicateSessionSales and GetSessionSales further down share "SessionSales" in their
        ''' names but have separate callbacks.
        ''' </summary>
        Private FixDuplicateSessionSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with FixPrimaryKeysCompleted.
        ''' </summary>
        Private FixPrimaryKeysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with RollBackMediaVoucherCompleted. Because case is ignored, RollbackMediaVoucher
        ''' names this same field, and it stays separate from AddMediaVoucher below.
        ''' </summary>
        Private RollBackMediaVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AddMediaVoucherCompleted.
        ''' </summary>
        Private AddMediaVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetNutrition below is a prefix of this name. A plain text replacement on "GetNutrition"
        ''' also changes this field and its event.
        ''' </summary>
        Private GetNutritionForPLUSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetNutritionCompleted, not with GetNutritionForPLUSCompleted.
        ''' </summary>
        Private GetNutritionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReprocessJournalTransactionToBillDataCompleted. It is separate from
        ''' SendBillTransaction and from the journal reprocessing callbacks.
        ''' </summary>
        Private ReprocessJournalTransactionToBillDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ValidateTXNData, ValidateJournal and ValidateSales further down are three separate
        ''' validation operations, each with its own event.
        ''' </summary>
        Private ValidateTXNDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with FindTransactionGUIDCompleted.
        ''' </summary>
        Private FindTransactionGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AddSalesFromTXNDatabaseCompleted.
        ''' </summary>
        Private AddSalesFromTXNDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReprocessMISFilesCompleted.
        ''' </summary>
        Private ReprocessMISFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReprocessFailedJournalFileCompleted. It is distinct from
        ''' ReProcessJournalFile above.
        ''' </summary>
        Private ReprocessFailedJournalFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with KeepAliveCompleted. It is separate from ServiceTest.
        ''' </summary>
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetReceipt is a prefix of GetReceiptsList below. A plain text replacement on
        ''' "GetReceipt" also changes the list field and its event.
        ''' </summary>
        Private GetReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetReceiptsListCompleted.
        ''' </summary>
        Private GetReceiptsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetTransactionListCompleted. It is separate from GetTransID and
        ''' FindTransactionGUID.
        ''' </summary>
        Private GetTransactionListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. A class that declares the proxy WithEvents can
        ''' attach a handler with a Handles clause instead of AddHandler.
        ''' </summary>
        Private ExportSelimaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. Handlers attached through one proxy instance's
        ''' events are not called for completions on another instance.
        ''' </summary>
        Private ExportCaterNetSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TriggerGenericExport and TriggerGenericImport below differ only in Export against
        ''' Import. Pick the name carefully, because either one compiles.
        ''' </summary>
        Private TriggerGenericExportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with TriggerGenericImportCompleted.
        ''' </summary>
        Private TriggerGenericImportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. Another employee import further down keeps a
        ''' separate callback and event.
        ''' </summary>
        Private ImportQuinyxEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This transaction-export trigger and TriggerTransactionExport below are separate
        ''' operations. Searching on "TransactionExport" matches both.
        ''' </summary>
        Private TriggerFourthTransactionExportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with TriggerTransactionExportCompleted.
        ''' </summary>
        Private TriggerTransactionExportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. It is separate from the location import further
        ''' down.
        ''' </summary>
        Private ImportFourthEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. It is separate from the employee import with the
        ''' same stem above.
        ''' </summary>
        Private ExportQuinyxSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ValidateJournalCompleted.
        ''' </summary>
        Private ValidateJournalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ValidateSalesCompleted. It is separate from ValidateTXNData and
        ''' ValidateJournal.
        ''' </summary>
        Private ValidateSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The pre-sales operations from here to AddPreSales each have their own callback.
        ''' Deleting, updating and reading a booking therefore complete through different events,
        ''' and a handler must be attached to each event it needs.
        ''' </summary>
        Private GetPreSalesHeaderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with DeletePreSalesCompleted.
        ''' </summary>
        Private DeletePreSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPreSalesBooking below is a prefix of this name. A plain text replacement on
        ''' "GetPreSalesBooking" also changes this transaction field and its event.
        ''' </summary>
        Private GetPreSalesBookingTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with UpdatePreSalesBookingCompleted.
        ''' </summary>
        Private UpdatePreSalesBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetPreSalesBookingCompleted, not with the booking-transaction event.
        ''' </summary>
        Private GetPreSalesBookingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ListPreSalesCompleted. It is separate from GetPreSalesHeader.
        ''' </summary>
        Private ListPreSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with AddPreSalesCompleted. This is the last field of the pre-sales group.
        ''' </summary>
        Private AddPreSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ResetCompanyAlertsCacheCompleted. It is separate from ClearCache further
        ''' down.
        ''' </summary>
        Private ResetCompanyAlertsCacheOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetPluStockLevelsCompleted. "Plu" here and "PLU" elsewhere are the same
        ''' letters to the compiler.
        ''' </summary>
        Private GetPluStockLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetLocationRecordsCompleted. It is separate from both StockTaker locations
        ''' callbacks.
        ''' </summary>
        Private GetLocationRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetClerkRecords, GetEmployeeRecords and GetJobCodeRecords below are separate operations,
        ''' and GetClerkRecords is also separate from GetClerkDetails.
        ''' </summary>
        Private GetClerkRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetEmployeeRecordsCompleted.
        ''' </summary>
        Private GetEmployeeRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetJobCodeRecordsCompleted.
        ''' </summary>
        Private GetJobCodeRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetSessionSalesCompleted. It is separate from FixDuplicateSessionSales.
        ''' </summary>
        Private GetSessionSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with CheckCompanyCompleted.
        ''' </summary>
        Private CheckCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ClearCacheCompleted. A search on "Cache" also finds ResetCompanyAlertsCache.
        ''' </summary>
        Private ClearCacheOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. It is separate from TriggerGenericImport.
        ''' </summary>
        Private TriggerOptimaImportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with ReCreateBAAFileCompleted. VB ignores case, so RecreateBaaFile would name
        ''' these same members.
        ''' </summary>
        Private ReCreateBAAFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with UpdateTransPostSettingsCompleted.
        ''' </summary>
        Private UpdateTransPostSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. A location export further down is a separate
        ''' operation with its own callback.
        ''' </summary>
        Private ImportFourthLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. It is separate from the Ta-prefixed fields at
        ''' the top.
        ''' </summary>
        Private ExportFourthTAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem. "ReProcess" here uses a capital P, which is not
        ''' significant to the compiler.
        ''' </summary>
        Private ReProcessFourthTeamHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with the event of the same stem, not with the matching location import above.
        ''' </summary>
        Private ExportFourthLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BaaSales, FindBAADups and ReCreateBAAFile write their shared stem in different casings.
        ''' The compiler ignores this, but the three names differ in other letters, so they are
        ''' three members.
        ''' </summary>
        Private BaaSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with FindBAADupsCompleted.
        ''' </summary>
        Private FindBAADupsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with GetCurrencyRatesCompleted. This is the last of the operation callbacks.
        ''' </summary>
        Private GetCurrencyRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the only field here that is not an operation callback. As a Boolean it starts as
        ''' False and stays False until something assigns it. It is Private, so code outside this
        ''' class cannot read or set it directly.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event PurgeReportingTablesCompleted As PurgeReportingTablesCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMissingRecordListCompleted As SendMissingRecordListCompletedEventHandler
        
        '''<remarks/>
        Public Event MissingRecordListCompleted As MissingRecordListCompletedEventHandler
        
        '''<remarks/>
        Public Event TaGetLoggedOnRecordsCompleted As TaGetLoggedOnRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event TaBreakInOutOnOffCompleted As TaBreakInOutOnOffCompletedEventHandler
        
        '''<remarks/>
        Public Event TaBreakInOutCompleted As TaBreakInOutCompletedEventHandler
        
        '''<remarks/>
        Public Event TaLogOnLogOffV2Completed As TaLogOnLogOffV2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_KillSessionCompleted As StockTaker_KillSessionCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_LogonCompleted As StockTaker_LogonCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_SendProductUpdatesCompleted As StockTaker_SendProductUpdatesCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_SendStockCountCompleted As StockTaker_SendStockCountCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetProductsCompleted As StockTaker_GetProductsCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetTaxRates2Completed As StockTaker_GetTaxRates2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetCategories2Completed As StockTaker_GetCategories2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetUnits2Completed As StockTaker_GetUnits2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetSubCategories2Completed As StockTaker_GetSubCategories2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetLocations2Completed As StockTaker_GetLocations2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetSuppliers2Completed As StockTaker_GetSuppliers2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetProducts2Completed As StockTaker_GetProducts2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetRecipies2Completed As StockTaker_GetRecipies2CompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetNextNoCompleted As StockTaker_GetNextNoCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_SendOrderCompleted As StockTaker_SendOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetOrdersCompleted As StockTaker_GetOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetOrderCompleted As StockTaker_GetOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetSuppliersCompleted As StockTaker_GetSuppliersCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetCategoriesCompleted As StockTaker_GetCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetSubCategoriesCompleted As StockTaker_GetSubCategoriesCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetUnitsCompleted As StockTaker_GetUnitsCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetLocationsCompleted As StockTaker_GetLocationsCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetTaxRatesCompleted As StockTaker_GetTaxRatesCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetDataCompleted As StockTaker_GetDataCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_GetRecipesCompleted As StockTaker_GetRecipesCompletedEventHandler
        
        '''<remarks/>
        Public Event StockTaker_LogoffCompleted As StockTaker_LogoffCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportRezDataCompleted As ImportRezDataCompletedEventHandler
        
        '''<remarks/>
        Public Event ReCalcBusSheetsCompleted As ReCalcBusSheetsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClerkDetailsCompleted As GetClerkDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTARecordsCompleted As GetTARecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event ClockOffByIDCompleted As ClockOffByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTAListCompleted As GetTAListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTAListV2Completed As GetTAListV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetTransIDCompleted As GetTransIDCompletedEventHandler
        
        '''<remarks/>
        Public Event RemovePaidInPaidOutCompleted As RemovePaidInPaidOutCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateMissingEOSCompleted As CreateMissingEOSCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkCommandFileCompleted As ReceivePosLinkCommandFileCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkReportCompleted As ReceivePosLinkReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceiveKVDataCompleted As ReceiveKVDataCompletedEventHandler
        
        '''<remarks/>
        Public Event SendBillTransactionCompleted As SendBillTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerFeedBackIDCompleted As GetCustomerFeedBackIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkFilev2Completed As ReceivePosLinkFilev2CompletedEventHandler
        
        '''<remarks/>
        Public Event ExportFishBowlMenuCompleted As ExportFishBowlMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event ResendSalesCompleted As ResendSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event ResendSalesV2Completed As ResendSalesV2CompletedEventHandler
        
        '''<remarks/>
        Public Event ProcessBadTransCompleted As ProcessBadTransCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkTransactionCompleted As ReceivePosLinkTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event FixClerkVatCompleted As FixClerkVatCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPosLinkJournalToDatabaseCompleted As AddPosLinkJournalToDatabaseCompletedEventHandler
        
        '''<remarks/>
        Public Event AuthTillCompleted As AuthTillCompletedEventHandler
        
        '''<remarks/>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkJournalv2Completed As ReceivePosLinkJournalv2CompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkOpenTracksCompleted As ReceivePosLinkOpenTracksCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceiveClerkFingerPrintCompleted As ReceiveClerkFingerPrintCompletedEventHandler
        
        '''<remarks/>
        Public Event FindSalesDifferenceCompleted As FindSalesDifferenceCompletedEventHandler
        
        '''<remarks/>
        Public Event BuildTxnFromJournalCompleted As BuildTxnFromJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event CompareMediaCompleted As CompareMediaCompletedEventHandler
        
        '''<remarks/>
        Public Event ComparePluSeatAreaCompleted As ComparePluSeatAreaCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckTaxSettingsCompleted As CheckTaxSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event MakePLUSeatingAreaFromTransactionCompleted As MakePLUSeatingAreaFromTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event FixVatAreaCompleted As FixVatAreaCompletedEventHandler
        
        '''<remarks/>
        Public Event FindSalesDifference2Completed As FindSalesDifference2CompletedEventHandler
        
        '''<remarks/>
        Public Event RestoreBadTransCompleted As RestoreBadTransCompletedEventHandler
        
        '''<remarks/>
        Public Event FixDoubleJournalCompleted As FixDoubleJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event ReProcessJournalFileCompleted As ReProcessJournalFileCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkJournalv3Completed As ReceivePosLinkJournalv3CompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkJournalCompleted As ReceivePosLinkJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event ReprocessPosLinkFileCompleted As ReprocessPosLinkFileCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceivePosLinkFileCompleted As ReceivePosLinkFileCompletedEventHandler
        
        '''<remarks/>
        Public Event DeductSalesFromTillCompleted As DeductSalesFromTillCompletedEventHandler
        
        '''<remarks/>
        Public Event AddSalesFromJournalCompleted As AddSalesFromJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event KVStatsPollCompleted As KVStatsPollCompletedEventHandler
        
        '''<remarks/>
        Public Event AddKVStatsDetailCompleted As AddKVStatsDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event AddKVStatsCompleted As AddKVStatsCompletedEventHandler
        
        '''<remarks/>
        Public Event ReceiveCustomerSalesFileCompleted As ReceiveCustomerSalesFileCompletedEventHandler
        
        '''<remarks/>
        Public Event SavePosLinkWastageCompleted As SavePosLinkWastageCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveKVWastageCompleted As SaveKVWastageCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveWastageRowCompleted As SaveWastageRowCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveOrderDetRowCompleted As SaveOrderDetRowCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportPelviVioSalesCompleted As ExportPelviVioSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event AddFontCompleted As AddFontCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInstalledFontsCompleted As GetInstalledFontsCompletedEventHandler
        
        '''<remarks/>
        Public Event FixDuplicateSessionSalesCompleted As FixDuplicateSessionSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event FixPrimaryKeysCompleted As FixPrimaryKeysCompletedEventHandler
        
        '''<remarks/>
        Public Event RollBackMediaVoucherCompleted As RollBackMediaVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event AddMediaVoucherCompleted As AddMediaVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNutritionForPLUSCompleted As GetNutritionForPLUSCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNutritionCompleted As GetNutritionCompletedEventHandler
        
        '''<remarks/>
        Public Event ReprocessJournalTransactionToBillDataCompleted As ReprocessJournalTransactionToBillDataCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateTXNDataCompleted As ValidateTXNDataCompletedEventHandler
        
        '''<remarks/>
        Public Event FindTransactionGUIDCompleted As FindTransactionGUIDCompletedEventHandler
        
        '''<remarks/>
        Public Event AddSalesFromTXNDatabaseCompleted As AddSalesFromTXNDatabaseCompletedEventHandler
        
        '''<remarks/>
        Public Event ReprocessMISFilesCompleted As ReprocessMISFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event ReprocessFailedJournalFileCompleted As ReprocessFailedJournalFileCompletedEventHandler
        
        '''<remarks/>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        '''<remarks/>
        Public Event GetReceiptCompleted As GetReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event GetReceiptsListCompleted As GetReceiptsListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTransactionListCompleted As GetTransactionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportSelimaCompleted As ExportSelimaCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportCaterNetSalesCompleted As ExportCaterNetSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event TriggerGenericExportCompleted As TriggerGenericExportCompletedEventHandler
        
        '''<remarks/>
        Public Event TriggerGenericImportCompleted As TriggerGenericImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportQuinyxEmployeesCompleted As ImportQuinyxEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event TriggerFourthTransactionExportCompleted As TriggerFourthTransactionExportCompletedEventHandler
        
        '''<remarks/>
        Public Event TriggerTransactionExportCompleted As TriggerTransactionExportCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportFourthEmployeesCompleted As ImportFourthEmployeesCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportQuinyxSalesCompleted As ExportQuinyxSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateJournalCompleted As ValidateJournalCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateSalesCompleted As ValidateSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPreSalesHeaderCompleted As GetPreSalesHeaderCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePreSalesCompleted As DeletePreSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPreSalesBookingTransactionCompleted As GetPreSalesBookingTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdatePreSalesBookingCompleted As UpdatePreSalesBookingCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPreSalesBookingCompleted As GetPreSalesBookingCompletedEventHandler
        
        '''<remarks/>
        Public Event ListPreSalesCompleted As ListPreSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPreSalesCompleted As AddPreSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetCompanyAlertsCacheCompleted As ResetCompanyAlertsCacheCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPluStockLevelsCompleted As GetPluStockLevelsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLocationRecordsCompleted As GetLocationRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClerkRecordsCompleted As GetClerkRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmployeeRecordsCompleted As GetEmployeeRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobCodeRecordsCompleted As GetJobCodeRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSessionSalesCompleted As GetSessionSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckCompanyCompleted As CheckCompanyCompletedEventHandler
        
        '''<remarks/>
        Public Event ClearCacheCompleted As ClearCacheCompletedEventHandler
        
        '''<remarks/>
        Public Event TriggerOptimaImportCompleted As TriggerOptimaImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ReCreateBAAFileCompleted As ReCreateBAAFileCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateTransPostSettingsCompleted As UpdateTransPostSettingsCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportFourthLocationCompleted As ImportFourthLocationCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportFourthTACompleted As ExportFourthTACompletedEventHandler
        
        '''<remarks/>
        Public Event ReProcessFourthTeamHoursCompleted As ReProcessFourthTeamHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportFourthLocationCompleted As ExportFourthLocationCompletedEventHandler
        
        '''<remarks/>
        Public Event BaaSalesCompleted As BaaSalesCompletedEventHandler
        
        '''<remarks/>
        Public Event FindBAADupsCompleted As FindBAADupsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrencyRatesCompleted As GetCurrencyRatesCompletedEventHandler
        
    End Class
    
End Namespace
