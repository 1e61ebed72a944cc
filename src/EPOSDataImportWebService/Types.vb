Option Strict Off
Option Explicit On

Namespace EPOSDataImportWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddFontCompletedEventHandler(ByVal sender As Object, ByVal e As AddFontCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddKVStatsCompletedEventHandler(ByVal sender As Object, ByVal e As AddKVStatsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddKVStatsDetailCompletedEventHandler(ByVal sender As Object, ByVal e As AddKVStatsDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddMediaVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As AddMediaVoucherCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddPosLinkJournalToDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As AddPosLinkJournalToDatabaseCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddPreSalesCompletedEventHandler(ByVal sender As Object, ByVal e As AddPreSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddSalesFromJournalCompletedEventHandler(ByVal sender As Object, ByVal e As AddSalesFromJournalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddSalesFromTXNDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As AddSalesFromTXNDatabaseCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AuthTillCompletedEventHandler(ByVal sender As Object, ByVal e As AuthTillCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BaaSalesCompletedEventHandler(ByVal sender As Object, ByVal e As BaaSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BuildTxnFromJournalCompletedEventHandler(ByVal sender As Object, ByVal e As BuildTxnFromJournalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCompanyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckTaxSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ClearCacheCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ClockOffByIDCompletedEventHandler(ByVal sender As Object, ByVal e As ClockOffByIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CompareMediaCompletedEventHandler(ByVal sender As Object, ByVal e As CompareMediaCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ComparePluSeatAreaCompletedEventHandler(ByVal sender As Object, ByVal e As ComparePluSeatAreaCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreateMissingEOSCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub DeductSalesFromTillCompletedEventHandler(ByVal sender As Object, ByVal e As DeductSalesFromTillCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub DeletePreSalesCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePreSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportCaterNetSalesCompletedEventHandler(ByVal sender As Object, ByVal e As ExportCaterNetSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportFishBowlMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ExportFishBowlMenuCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportFourthLocationCompletedEventHandler(ByVal sender As Object, ByVal e As ExportFourthLocationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportFourthTACompletedEventHandler(ByVal sender As Object, ByVal e As ExportFourthTACompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportPelviVioSalesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportQuinyxSalesCompletedEventHandler(ByVal sender As Object, ByVal e As ExportQuinyxSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ExportSelimaCompletedEventHandler(ByVal sender As Object, ByVal e As ExportSelimaCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindBAADupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindSalesDifference2CompletedEventHandler(ByVal sender As Object, ByVal e As FindSalesDifference2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindSalesDifferenceCompletedEventHandler(ByVal sender As Object, ByVal e As FindSalesDifferenceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindTransactionGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As FindTransactionGUIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixClerkVatCompletedEventHandler(ByVal sender As Object, ByVal e As FixClerkVatCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixDoubleJournalCompletedEventHandler(ByVal sender As Object, ByVal e As FixDoubleJournalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixDuplicateSessionSalesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixPrimaryKeysCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixVatAreaCompletedEventHandler(ByVal sender As Object, ByVal e As FixVatAreaCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetClerkDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClerkDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetClerkRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClerkRecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetCurrencyRatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrencyRatesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetCustomerFeedBackIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerFeedBackIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetEmployeeRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeRecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetInstalledFontsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstalledFontsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetJobCodeRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobCodeRecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetLocationRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLocationRecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetNutritionCompletedEventHandler(ByVal sender As Object, ByVal e As GetNutritionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetNutritionForPLUSCompletedEventHandler(ByVal sender As Object, ByVal e As GetNutritionForPLUSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetPluStockLevelsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPluStockLevelsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetPreSalesBookingCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreSalesBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetPreSalesBookingTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreSalesBookingTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetPreSalesHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreSalesHeaderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As GetReceiptCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetReceiptsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetReceiptsListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetResAnalysisCodesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetSessionSalesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSessionSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetTAListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTAListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetTAListV2CompletedEventHandler(ByVal sender As Object, ByVal e As GetTAListV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetTARecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTARecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetTransIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetTransactionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ImportFourthEmployeesCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFourthEmployeesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ImportFourthLocationCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFourthLocationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ImportQuinyxEmployeesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ImportRezDataCompletedEventHandler(ByVal sender As Object, ByVal e As ImportRezDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub KVStatsPollCompletedEventHandler(ByVal sender As Object, ByVal e As KVStatsPollCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub KeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As KeepAliveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ListPreSalesCompletedEventHandler(ByVal sender As Object, ByVal e As ListPreSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub MakePLUSeatingAreaFromTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As MakePLUSeatingAreaFromTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub MissingRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As MissingRecordListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ProcessBadTransCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessBadTransCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PurgeReportingTablesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReCalcBusSheetsCompletedEventHandler(ByVal sender As Object, ByVal e As ReCalcBusSheetsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReCreateBAAFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReCreateBAAFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReProcessFourthTeamHoursCompletedEventHandler(ByVal sender As Object, ByVal e As ReProcessFourthTeamHoursCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReProcessJournalFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReProcessJournalFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceiveClerkFingerPrintCompletedEventHandler(ByVal sender As Object, ByVal e As ReceiveClerkFingerPrintCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceiveCustomerSalesFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReceiveCustomerSalesFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceiveKVDataCompletedEventHandler(ByVal sender As Object, ByVal e As ReceiveKVDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkCommandFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkCommandFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkFilev2CompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkFilev2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkJournalCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkJournalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkJournalv2CompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkJournalv2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkJournalv3CompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkJournalv3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkOpenTracksCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkOpenTracksCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkReportCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReceivePosLinkTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As ReceivePosLinkTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RemovePaidInPaidOutCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePaidInPaidOutCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReprocessFailedJournalFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReprocessFailedJournalFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReprocessJournalTransactionToBillDataCompletedEventHandler(ByVal sender As Object, ByVal e As ReprocessJournalTransactionToBillDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReprocessMISFilesCompletedEventHandler(ByVal sender As Object, ByVal e As ReprocessMISFilesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReprocessPosLinkFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReprocessPosLinkFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ResendSalesCompletedEventHandler(ByVal sender As Object, ByVal e As ResendSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ResendSalesV2CompletedEventHandler(ByVal sender As Object, ByVal e As ResendSalesV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ResetCompanyAlertsCacheCompletedEventHandler(ByVal sender As Object, ByVal e As ResetCompanyAlertsCacheCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RestoreBadTransCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RollBackMediaVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As RollBackMediaVoucherCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SaveKVWastageCompletedEventHandler(ByVal sender As Object, ByVal e As SaveKVWastageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SaveOrderDetRowCompletedEventHandler(ByVal sender As Object, ByVal e As SaveOrderDetRowCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SavePosLinkWastageCompletedEventHandler(ByVal sender As Object, ByVal e As SavePosLinkWastageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SaveWastageRowCompletedEventHandler(ByVal sender As Object, ByVal e As SaveWastageRowCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SendBillTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As SendBillTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SendMissingRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ServiceTestCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceTestCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetCategories2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetCategories2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetCategoriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetDataCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetLocations2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetLocations2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetLocationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetNextNoCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetNextNoCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetOrderCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetOrderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetOrdersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetProducts2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetProducts2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetProductsCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetProductsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetRecipesCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetRecipesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetRecipies2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetRecipies2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetSubCategories2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetSubCategories2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetSubCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetSubCategoriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetSuppliers2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetSuppliers2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetSuppliersCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetSuppliersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetTaxRates2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetTaxRates2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetTaxRatesCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetTaxRatesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetUnits2CompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetUnits2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_GetUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_GetUnitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_KillSessionCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_KillSessionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_LogoffCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_LogoffCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_LogonCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_LogonCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_SendOrderCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_SendOrderCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_SendProductUpdatesCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_SendProductUpdatesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub StockTaker_SendStockCountCompletedEventHandler(ByVal sender As Object, ByVal e As StockTaker_SendStockCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TaBreakInOutCompletedEventHandler(ByVal sender As Object, ByVal e As TaBreakInOutCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TaBreakInOutOnOffCompletedEventHandler(ByVal sender As Object, ByVal e As TaBreakInOutOnOffCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TaGetLoggedOnRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As TaGetLoggedOnRecordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TaLogOnLogOffV2CompletedEventHandler(ByVal sender As Object, ByVal e As TaLogOnLogOffV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TriggerFourthTransactionExportCompletedEventHandler(ByVal sender As Object, ByVal e As TriggerFourthTransactionExportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TriggerGenericExportCompletedEventHandler(ByVal sender As Object, ByVal e As TriggerGenericExportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TriggerGenericImportCompletedEventHandler(ByVal sender As Object, ByVal e As TriggerGenericImportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TriggerOptimaImportCompletedEventHandler(ByVal sender As Object, ByVal e As TriggerOptimaImportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub TriggerTransactionExportCompletedEventHandler(ByVal sender As Object, ByVal e As TriggerTransactionExportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdatePreSalesBookingCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePreSalesBookingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdateTransPostSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTransPostSettingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ValidateJournalCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateJournalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ValidateSalesCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateSalesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ValidateTXNDataCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateTXNDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eApplicationType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eBreakInBreakOutMode
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum eLogonLogOffType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eNumCompanyResult
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum eNumErrorStatus
        
        '''<remarks/>
        NoError
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eNumFourthErrorStatus
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-backend.example/")>  _
    Public Enum eNumPosLinkCommands
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eNumSalesErrorStatus
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum eNumStockTakerErrorCodes
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eNumTAErrorStatus
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eNutritionType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum ePrePaidBookingStatus
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.posdata.example/")>  _
    Public Enum eResendDataType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum eRoomsSystem
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Enum eStockLineType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stocktake-service.example/")>  _
    Public Enum eStockTakerFileType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eTAMode
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum eTransactionQuery
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://pos-backend.example/")>  _
    Public Enum enumClerkDataType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Enum enumNutSystem
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Enum enumPreSalesItemType
        
        '''<remarks/>
        None
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Enum enumStockType
        
        '''<remarks/>
        None
    End Enum

End Namespace
