namespace Calritro.UtilityServices.EmailManager.wsMainService {
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InitialisationRetailSecondaryListCompletedEventHandler(object sender, InitialisationRetailSecondaryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceApplicationPrintSelectCompletedEventHandler(object sender, InsuranceApplicationPrintSelectCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceFileFormatListCompletedEventHandler(object sender, InsuranceFileFormatListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceGenerateAlternateIDCompletedEventHandler(object sender, InsuranceGenerateAlternateIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceListCompletedEventHandler(object sender, InsuranceListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceListForConnectionCompletedEventHandler(object sender, InsuranceListForConnectionCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceSearchCompletedEventHandler(object sender, InsuranceSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InsuranceStatusListCompletedEventHandler(object sender, InsuranceStatusListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InternalGRNSaveCompletedEventHandler(object sender, InternalGRNSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InternalTransferItemUpdateByteCompletedEventHandler(object sender, InternalTransferItemUpdateByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InternalTransferItemUpdateCompletedEventHandler(object sender, InternalTransferItemUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InternalTransferProductListCompletedEventHandler(object sender, InternalTransferProductListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryAuditDetailListCompletedEventHandler(object sender, InventoryAuditDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryAuditListCompletedEventHandler(object sender, InventoryAuditListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryAuditWithAuditDetailListCompletedEventHandler(object sender, InventoryAuditWithAuditDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryByteListByProductsCompletedEventHandler(object sender, InventoryByteListByProductsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryByteListCompletedEventHandler(object sender, InventoryByteListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryContainerListCompletedEventHandler(object sender, InventoryContainerListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryHistoryUpdateCompletedEventHandler(object sender, InventoryHistoryUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListByLocationCompletedEventHandler(object sender, InventoryListByLocationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListByProductsCompletedEventHandler(object sender, InventoryListByProductsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListBySaleOrderIDCompletedEventHandler(object sender, InventoryListBySaleOrderIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListBySiteCompletedEventHandler(object sender, InventoryListBySiteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListByteCompletedEventHandler(object sender, InventoryListByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListCompletedEventHandler(object sender, InventoryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListWithAuditCompletedEventHandler(object sender, InventoryListWithAuditCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryListforSiteDispatchCompletedEventHandler(object sender, InventoryListforSiteDispatchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryUpdate1CompletedEventHandler(object sender, InventoryUpdate1CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InventoryUpdateCompletedEventHandler(object sender, System.ComponentModel.AsyncCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceDateUpdateCompletedEventHandler(object sender, InvoiceDateUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceListCompletedEventHandler(object sender, InvoiceListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceListWithSODetailsCompletedEventHandler(object sender, InvoiceListWithSODetailsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoicePaymentsCompletedEventHandler(object sender, InvoicePaymentsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoicePendingListByteCompletedEventHandler(object sender, InvoicePendingListByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoicePrintPendingListByteCompletedEventHandler(object sender, InvoicePrintPendingListByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoicePrintingCompletedEventHandler(object sender, InvoicePrintingCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceReportCompletedEventHandler(object sender, InvoiceReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceSaveCompletedEventHandler(object sender, InvoiceSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceSaveWithOutAllocationCompletedEventHandler(object sender, InvoiceSaveWithOutAllocationCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void InvoiceUpdateMarketingStatusCompletedEventHandler(object sender, InvoiceUpdateMarketingStatusCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void IsTrackableItemExist1CompletedEventHandler(object sender, IsTrackableItemExist1CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void IsTrackableItemExist2CompletedEventHandler(object sender, IsTrackableItemExist2CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void IsTrackableItemExistCompletedEventHandler(object sender, IsTrackableItemExistCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void IsTrackableNumberExistCompletedEventHandler(object sender, IsTrackableNumberExistCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void IsUserNameExistCompletedEventHandler(object sender, IsUserNameExistCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ItemReceivingMapFieldsListCompletedEventHandler(object sender, ItemReceivingMapFieldsListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ItemStatusListCompletedEventHandler(object sender, ItemStatusListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void JobListCompletedEventHandler(object sender, JobListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void KitFundCreditNoteSaveCompletedEventHandler(object sender, KitFundCreditNoteSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void KitFundReportCompletedEventHandler(object sender, KitFundReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageListCompletedEventHandler(object sender, LanguageListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageListForGridBindingCompletedEventHandler(object sender, LanguageListForGridBindingCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageListForRESXFileCompletedEventHandler(object sender, LanguageListForRESXFileCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageListWithoutFileCompletedEventHandler(object sender, LanguageListWithoutFileCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageResourceFileSaveCompletedEventHandler(object sender, LanguageResourceFileSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageSaveCompletedEventHandler(object sender, LanguageSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageTranslationSaveCompletedEventHandler(object sender, LanguageTranslationSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageTranslationSaveFileUploadCompletedEventHandler(object sender, LanguageTranslationSaveFileUploadCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LanguageTranslationSearchCompletedEventHandler(object sender, LanguageTranslationSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LastBankingForSiteCompletedEventHandler(object sender, LastBankingForSiteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LastRepositorySynchronisedDetailsCompletedEventHandler(object sender, LastRepositorySynchronisedDetailsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LastSynchronisedDetailsCompletedEventHandler(object sender, LastSynchronisedDetailsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestDealList1CompletedEventHandler(object sender, LatestDealList1CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestDealList2CompletedEventHandler(object sender, LatestDealList2CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestDealList3CompletedEventHandler(object sender, LatestDealList3CompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestDealListCompletedEventHandler(object sender, LatestDealListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestDealListForSupplierCompletedEventHandler(object sender, LatestDealListForSupplierCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestLisenceInfoCompletedEventHandler(object sender, LatestLisenceInfoCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestStockTakeListCompletedEventHandler(object sender, LatestStockTakeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LatestSupplierProductCostListCompletedEventHandler(object sender, LatestSupplierProductCostListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadAddressListCompletedEventHandler(object sender, LeadAddressListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadAllDataLoadByteCompletedEventHandler(object sender, LeadAllDataLoadByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadAllDataLoadCompletedEventHandler(object sender, LeadAllDataLoadCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadCommunicationHistoryListCompletedEventHandler(object sender, LeadCommunicationHistoryListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadContactCommunicationListCompletedEventHandler(object sender, LeadContactCommunicationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadDataListCompletedEventHandler(object sender, LeadDataListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadDeleteAsMarkCompletedEventHandler(object sender, LeadDeleteAsMarkCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadDetailLoadCompletedEventHandler(object sender, LeadDetailLoadCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportDetailListCompletedEventHandler(object sender, LeadImportDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportDetailSaveCompletedEventHandler(object sender, LeadImportDetailSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldConfigurationDetailInsertCompletedEventHandler(object sender, System.ComponentModel.AsyncCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldConfigurationDetailListCompletedEventHandler(object sender, LeadImportFieldConfigurationDetailListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldConfigurationInsertCompletedEventHandler(object sender, LeadImportFieldConfigurationInsertCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldConfigurationListCompletedEventHandler(object sender, LeadImportFieldConfigurationListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldListCompletedEventHandler(object sender, LeadImportFieldListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler(object sender, LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportListCompletedEventHandler(object sender, LeadImportListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadImportSaveCompletedEventHandler(object sender, LeadImportSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadMandatoryFieldListAllCompletedEventHandler(object sender, LeadMandatoryFieldListAllCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadMandatoryFieldListCompletedEventHandler(object sender, LeadMandatoryFieldListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadMandatoryFieldUpdateCompletedEventHandler(object sender, LeadMandatoryFieldUpdateCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadOpportunitySelectCompletedEventHandler(object sender, LeadOpportunitySelectCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadSaveCompletedEventHandler(object sender, LeadSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadSourceListCompletedEventHandler(object sender, LeadSourceListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LeadSourceSaveCompletedEventHandler(object sender, LeadSourceSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LicenseModuleListCompletedEventHandler(object sender, LicenseModuleListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LicenseModuleSaveCompletedEventHandler(object sender, LicenseModuleSaveCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void LicensingModelListCompletedEventHandler(object sender, LicensingModelListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListActiveProductSupplierCompletedEventHandler(object sender, ListActiveProductSupplierCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListAdjustmentCategoryCompletedEventHandler(object sender, ListAdjustmentCategoryCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListAdjustmentCategoryForMatchCompletedEventHandler(object sender, ListAdjustmentCategoryForMatchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListAudioCompletedEventHandler(object sender, ListAudioCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCallsWithOutAudiosByteCompletedEventHandler(object sender, ListCallsWithOutAudiosByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCallsWithOutAudiosCompletedEventHandler(object sender, ListCallsWithOutAudiosCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCampaignProspectListAllocatedEmailCompletedEventHandler(object sender, ListCampaignProspectListAllocatedEmailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCampaignProspectListCompletedEventHandler(object sender, ListCampaignProspectListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCampaignProspectListEmailCompletedEventHandler(object sender, ListCampaignProspectListEmailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListChannelSaleProcessCompletedEventHandler(object sender, ListChannelSaleProcessCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCommissionDisputeReportUnrecognizedCompletedEventHandler(object sender, ListCommissionDisputeReportUnrecognizedCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCommissionDisputeSummaryCompletedEventHandler(object sender, ListCommissionDisputeSummaryCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCompanyWorkflowLookupCompletedEventHandler(object sender, ListCompanyWorkflowLookupCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListConnectionDefinitionComponentForComponentIDCompletedEventHandler(object sender, ListConnectionDefinitionComponentForComponentIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListConnectionDefinitionForGlobalIDCompletedEventHandler(object sender, ListConnectionDefinitionForGlobalIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListConnectionDefinitionForServiceProviderCompletedEventHandler(object sender, ListConnectionDefinitionForServiceProviderCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListConnectionDefinitionForSychronisingIDCompletedEventHandler(object sender, ListConnectionDefinitionForSychronisingIDCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListConnectionDetailCompletedEventHandler(object sender, ListConnectionDetailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCouriersCompletedEventHandler(object sender, ListCouriersCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCustomerAudioCompletedEventHandler(object sender, ListCustomerAudioCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCustomerBankAccountCompletedEventHandler(object sender, ListCustomerBankAccountCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCustomerSharedAccountManagerCompletedEventHandler(object sender, ListCustomerSharedAccountManagerCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListCutomerListCompletedEventHandler(object sender, ListCutomerListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerEmailCompletedEventHandler(object sender, ListDealerEmailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnCompletedEventHandler(object sender, ListDealerReturnCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnDetailCompletedEventHandler(object sender, ListDealerReturnDetailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnDetailStatusCompletedEventHandler(object sender, ListDealerReturnDetailStatusCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnItemSearchCompletedEventHandler(object sender, ListDealerReturnItemSearchCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnItemWithTrackableRangeByteCompletedEventHandler(object sender, ListDealerReturnItemWithTrackableRangeByteCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnItemsCompletedEventHandler(object sender, ListDealerReturnItemsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnReceiveDetailCompletedEventHandler(object sender, ListDealerReturnReceiveDetailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnReceiveHeaderAndDetailCompletedEventHandler(object sender, ListDealerReturnReceiveHeaderAndDetailCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerReturnStatusCompletedEventHandler(object sender, ListDealerReturnStatusCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerSimpleCompletedEventHandler(object sender, ListDealerSimpleCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListDealerUserNameExistsCompletedEventHandler(object sender, ListDealerUserNameExistsCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListEmployeeCompletedEventHandler(object sender, ListEmployeeCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListEmployeeListCompletedEventHandler(object sender, ListEmployeeListCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListInventoryAllReportCompletedEventHandler(object sender, ListInventoryAllReportCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListInvoiceStatusCompletedEventHandler(object sender, ListInvoiceStatusCompletedEventArgs e);
    [System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.81.0")]
    public delegate void ListNotificationsCompletedEventHandler(object sender, ListNotificationsCompletedEventArgs e);
}
