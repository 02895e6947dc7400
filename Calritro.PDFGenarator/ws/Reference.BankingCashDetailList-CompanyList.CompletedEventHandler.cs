namespace Calritro.PDFGenarator.ws {
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BankingCashDetailListCompletedEventHandler(object sender, BankingCashDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BankingChequeDetailListCompletedEventHandler(object sender, BankingChequeDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BankingDepositsListCompletedEventHandler(object sender, BankingDepositsListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BankingListCompletedEventHandler(object sender, BankingListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BaseQueryListCompletedEventHandler(object sender, BaseQueryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BestDealReportCompletedEventHandler(object sender, BestDealReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BinBulkListCompletedEventHandler(object sender, BinBulkListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BinBulkListForDespatchCompletedEventHandler(object sender, BinBulkListForDespatchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BinBulkListWithInstockQtyCompletedEventHandler(object sender, BinBulkListWithInstockQtyCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BinBulkUpdateCompletedEventHandler(object sender, BinBulkUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BlindStockTakeExportListCompletedEventHandler(object sender, BlindStockTakeExportListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BlindStockTakeSearchCompletedEventHandler(object sender, BlindStockTakeSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BonusBandListCompletedEventHandler(object sender, BonusBandListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BonusBandListNewCompletedEventHandler(object sender, BonusBandListNewCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BuiltQueryConfigurationListCompletedEventHandler(object sender, BuiltQueryConfigurationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BuiltQueryListByCampaignIdCompletedEventHandler(object sender, BuiltQueryListByCampaignIdCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BuiltQueryListByIdCompletedEventHandler(object sender, BuiltQueryListByIdCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BuiltQueryListCompletedEventHandler(object sender, BuiltQueryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BulkOutstandingSettlementImportDetailCompletedEventHandler(object sender, BulkOutstandingSettlementImportDetailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BulkOutstandingSettlementImportHeaderListCompletedEventHandler(object sender, BulkOutstandingSettlementImportHeaderListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void BusinessTypeListCompletedEventHandler(object sender, BusinessTypeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CalculateGPDailyTotalCompletedEventHandler(object sender, CalculateGPDailyTotalCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CalculateSaleOrderStaffCommissionCompletedEventHandler(object sender, CalculateSaleOrderStaffCommissionCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallBackStatusSummaryCompletedEventHandler(object sender, CallBackStatusSummaryCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallConnectionCommissionCalculationCompletedEventHandler(object sender, CallConnectionCommissionCalculationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallListAllocationListCompletedEventHandler(object sender, CallListAllocationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallListAllocationOptionListCompletedEventHandler(object sender, CallListAllocationOptionListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallListCompletedEventHandler(object sender, CallListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallResultListCompletedEventHandler(object sender, CallResultListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallResultSaveCompletedEventHandler(object sender, CallResultSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallSaveCompletedEventHandler(object sender, CallSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallTypeListCompletedEventHandler(object sender, CallTypeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallViewListCompletedEventHandler(object sender, CallViewListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CallViewUpdateCompletedEventHandler(object sender, CallViewUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignAttachmentListCompletedEventHandler(object sender, CampaignAttachmentListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignCategoryListCompletedEventHandler(object sender, CampaignCategoryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignCategorySaveCompletedEventHandler(object sender, CampaignCategorySaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignChannelListCompletedEventHandler(object sender, CampaignChannelListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignCodeAndNameValidationCompletedEventHandler(object sender, CampaignCodeAndNameValidationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignCodeListCompletedEventHandler(object sender, CampaignCodeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignCodeValidationCompletedEventHandler(object sender, CampaignCodeValidationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignGroupListCompletedEventHandler(object sender, CampaignGroupListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignGroupSaveCompletedEventHandler(object sender, CampaignGroupSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignJobScheduleListCompletedEventHandler(object sender, CampaignJobScheduleListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignListCompletedEventHandler(object sender, CampaignListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignLookUpListCompletedEventHandler(object sender, CampaignLookUpListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignNameValidationCompletedEventHandler(object sender, CampaignNameValidationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProcessingOrderTypeListCompletedEventHandler(object sender, CampaignProcessingOrderTypeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectAccountManagerListCompletedEventHandler(object sender, CampaignProspectAccountManagerListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectListAdvancedAllocationDetailListCompletedEventHandler(object sender, CampaignProspectListAdvancedAllocationDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectListByCustomerLeadIDCompletedEventHandler(object sender, CampaignProspectListByCustomerLeadIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectListCompletedEventHandler(object sender, CampaignProspectListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectListSaveCompletedEventHandler(object sender, CampaignProspectListSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignProspectStatusListCompletedEventHandler(object sender, CampaignProspectStatusListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignReAssignOptionListCompletedEventHandler(object sender, CampaignReAssignOptionListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignSaveCompletedEventHandler(object sender, CampaignSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignSearchCompletedEventHandler(object sender, CampaignSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CampaignStatusListCompletedEventHandler(object sender, CampaignStatusListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CancelLayawayCompletedEventHandler(object sender, CancelLayawayCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CancelSaleOrdersCompletedEventHandler(object sender, CancelSaleOrdersCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackClaimBySaleOrderInfoCompletedEventHandler(object sender, CashBackClaimBySaleOrderInfoCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackClaimBySaleOrderSaveCompletedEventHandler(object sender, CashBackClaimBySaleOrderSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackClaimBySaleOrderVoucherSearchCompletedEventHandler(object sender, CashBackClaimBySaleOrderVoucherSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackClaimInfoCompletedEventHandler(object sender, CashBackClaimInfoCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackClaimSaveCompletedEventHandler(object sender, CashBackClaimSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackExportCompletedEventHandler(object sender, CashBackExportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackExportLoadLookupsCompletedEventHandler(object sender, CashBackExportLoadLookupsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackOnStopCompletedEventHandler(object sender, CashBackOnStopCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackReportCompletedEventHandler(object sender, CashBackReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackStopHistoryListCompletedEventHandler(object sender, CashBackStopHistoryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackVoucherRptCompletedEventHandler(object sender, CashBackVoucherRptCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CashBackVoucherSearchCompletedEventHandler(object sender, CashBackVoucherSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChangePasswordCompletedEventHandler(object sender, ChangePasswordCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChangeSaleAdminCompletedEventHandler(object sender, ChangeSaleAdminCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChangeSaleEmployeeCompletedEventHandler(object sender, ChangeSaleEmployeeCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChangeSaleEmployeeInInvoiceCompletedEventHandler(object sender, ChangeSaleEmployeeInInvoiceCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelApplicationListCompletedEventHandler(object sender, ChannelApplicationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelCountryCardTypeListCompletedEventHandler(object sender, ChannelCountryCardTypeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelListCompletedEventHandler(object sender, ChannelListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelSaleProcessUpdateCompletedEventHandler(object sender, ChannelSaleProcessUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelSaveCompletedEventHandler(object sender, ChannelSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChannelTermsAndConditionSaveCompletedEventHandler(object sender, System.ComponentModel.AsyncCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckCardNumberExistencyCompletedEventHandler(object sender, CheckCardNumberExistencyCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckCustomerActualKitFundBalanceCompletedEventHandler(object sender, CheckCustomerActualKitFundBalanceCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckCustomerTransactionsCompletedEventHandler(object sender, CheckCustomerTransactionsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckDuplicateSupplierReferenceCompletedEventHandler(object sender, CheckDuplicateSupplierReferenceCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckForIncompleteDealerReturnsCompletedEventHandler(object sender, CheckForIncompleteDealerReturnsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckInventoryContainerCompletedEventHandler(object sender, CheckInventoryContainerCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckIsRemovableForDeallocationCompletedEventHandler(object sender, CheckIsRemovableForDeallocationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckQueryNameExistencyCompletedEventHandler(object sender, CheckQueryNameExistencyCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckSaleOrderAvailabilityCompletedEventHandler(object sender, CheckSaleOrderAvailabilityCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckCalriTroFileStoreExistsCompletedEventHandler(object sender, CheckCalriTroFileStoreExistsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckServiceCompletedEventHandler(object sender, CheckServiceCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckSiteNameCompletedEventHandler(object sender, CheckSiteNameCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckTemplateNameCompletedEventHandler(object sender, CheckTemplateNameCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CheckTrackableNumberCompletedEventHandler(object sender, CheckTrackableNumberCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ChequeToBeBankedCompletedEventHandler(object sender, ChequeToBeBankedCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClawbackReasonListCompletedEventHandler(object sender, ClawbackReasonListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClawbackReasonSaveCompletedEventHandler(object sender, ClawbackReasonSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInMethodListCompletedEventHandler(object sender, ClockInMethodListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInOutSelectCompletedEventHandler(object sender, ClockInOutSelectCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInOutUpdateCompletedEventHandler(object sender, ClockInOutUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInTimeReasonCodeSelectCompletedEventHandler(object sender, ClockInTimeReasonCodeSelectCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInTimeReasonSelectCompletedEventHandler(object sender, ClockInTimeReasonSelectCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void ClockInTimeReasonUpdateCompletedEventHandler(object sender, ClockInTimeReasonUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommisionClaimReportCompletedEventHandler(object sender, CommisionClaimReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionAccountableReportCompletedEventHandler(object sender, CommissionAccountableReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionCalculationForProductCommissionCompletedEventHandler(object sender, CommissionCalculationForProductCommissionCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionDiscrepancyAnalysisCompletedEventHandler(object sender, CommissionDiscrepancyAnalysisCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionDiscrepancySummaryCompletedEventHandler(object sender, CommissionDiscrepancySummaryCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionNameCompletedEventHandler(object sender, CommissionNameCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionPaymentHistoryCompletedEventHandler(object sender, CommissionPaymentHistoryCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionRecentStatementSearchCompletedEventHandler(object sender, CommissionRecentStatementSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionReconciliationSaveCompletedEventHandler(object sender, CommissionReconciliationSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementCheckFileValidityCompletedEventHandler(object sender, CommissionStatementCheckFileValidityCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementComElementListCompletedEventHandler(object sender, CommissionStatementComElementListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementConfigurationListCompletedEventHandler(object sender, CommissionStatementConfigurationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementConfigurationNameValidationCompletedEventHandler(object sender, CommissionStatementConfigurationNameValidationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementConfigurationSaveCompletedEventHandler(object sender, CommissionStatementConfigurationSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementListByCommissionPaymentIDCompletedEventHandler(object sender, CommissionStatementListByCommissionPaymentIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementMapFieldListCompletedEventHandler(object sender, CommissionStatementMapFieldListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementReferenceValidationCompletedEventHandler(object sender, CommissionStatementReferenceValidationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementSaveCompletedEventHandler(object sender, CommissionStatementSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementSearchCompletedEventHandler(object sender, CommissionStatementSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommissionStatementWithNetworkListCompletedEventHandler(object sender, CommissionStatementWithNetworkListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommunicationHistoryForLeadScreenListCompletedEventHandler(object sender, CommunicationHistoryForLeadScreenListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommunicationHistoryListCompletedEventHandler(object sender, CommunicationHistoryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CommunicationTypeListCompletedEventHandler(object sender, CommunicationTypeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyChannelTargetListCompletedEventHandler(object sender, CompanyChannelTargetListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyChannelTargetSaveCompletedEventHandler(object sender, CompanyChannelTargetSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyCustomerAddressListCompletedEventHandler(object sender, CompanyCustomerAddressListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyCustomerListCompletedEventHandler(object sender, CompanyCustomerListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyCustomerSaveCompletedEventHandler(object sender, CompanyCustomerSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyDepartmentFunctionsListCompletedEventHandler(object sender, CompanyDepartmentFunctionsListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyDepartmentListCompletedEventHandler(object sender, CompanyDepartmentListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.4161.0")]
    public delegate void CompanyListCompletedEventHandler(object sender, CompanyListCompletedEventArgs e);
}
