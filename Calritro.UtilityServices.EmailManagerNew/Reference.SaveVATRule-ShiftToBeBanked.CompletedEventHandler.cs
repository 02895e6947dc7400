namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
	using System.Web.Services;
	using System.ComponentModel;
	using System.Web.Services.Protocols;
	using System.Xml.Serialization;

	
	/// <remarks/>
	public delegate void SaveVATRuleCompletedEventHandler(object sender, SaveVATRuleCompletedEventArgs e);

	/// <remarks/>
	public delegate void VATRuleGetLatestVATRateDetailsCompletedEventHandler(object sender, VATRuleGetLatestVATRateDetailsCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetLatestVATRateCompletedEventHandler(object sender, GetLatestVATRateCompletedEventArgs e);

	/// <remarks/>
	public delegate void ListVATRuleCompletedEventHandler(object sender, ListVATRuleCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetVATRuleByIDCompletedEventHandler(object sender, GetVATRuleByIDCompletedEventArgs e);

	/// <remarks/>
	public delegate void UpdateVATRuleCompletedEventHandler(object sender, UpdateVATRuleCompletedEventArgs e);

	/// <remarks/>
	public delegate void AddVATRuleCompletedEventHandler(object sender, AddVATRuleCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetVatRateCompletedEventHandler(object sender, GetVatRateCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelectProductImportCompletedEventHandler(object sender, SelectProductImportCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelectedCountryCompletedEventHandler(object sender, SelectedCountryCompletedEventArgs e);

	/// <remarks/>
	public delegate void VATRuleReportCompletedEventHandler(object sender, VATRuleReportCompletedEventArgs e);

	/// <remarks/>
	public delegate void ChequeBankSaveCompletedEventHandler(object sender, ChequeBankSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void ChequeBankSearchCompletedEventHandler(object sender, ChequeBankSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchUserGroupsCompletedEventHandler(object sender, SearchUserGroupsCompletedEventArgs e);

	/// <remarks/>
	public delegate void DataSyncExportCompletedEventHandler(object sender, DataSyncExportCompletedEventArgs e);

	/// <remarks/>
	public delegate void DataSyncImportCompletedEventHandler(object sender, DataSyncImportCompletedEventArgs e);

	/// <remarks/>
	public delegate void DataSyncGetSynchronizationClassListCompletedEventHandler(object sender, DataSyncGetSynchronizationClassListCompletedEventArgs e);

	/// <remarks/>
	public delegate void DataSyncSearchConfigurationsCompletedEventHandler(object sender, DataSyncSearchConfigurationsCompletedEventArgs e);

	/// <remarks/>
	public delegate void DataSyncDeleteConfigurationsCompletedEventHandler(object sender, DataSyncDeleteConfigurationsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchMasterDataForSynchronzeCompletedEventHandler(object sender, SearchMasterDataForSynchronzeCompletedEventArgs e);

	/// <remarks/>
	public delegate void ContractReportOverviewCompletedEventHandler(object sender, ContractReportOverviewCompletedEventArgs e);

	/// <remarks/>
	public delegate void ContractTypeListCompletedEventHandler(object sender, ContractTypeListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ContractDurationListCompletedEventHandler(object sender, ContractDurationListCompletedEventArgs e);

	/// <remarks/>
	public delegate void JobFunctionListCompletedEventHandler(object sender, JobFunctionListCompletedEventArgs e);

	/// <remarks/>
	public delegate void JobDepartmentListCompletedEventHandler(object sender, JobDepartmentListCompletedEventArgs e);

	/// <remarks/>
	public delegate void AttachmentCategoryListCompletedEventHandler(object sender, AttachmentCategoryListCompletedEventArgs e);

	/// <remarks/>
	public delegate void MaritalStatusListCompletedEventHandler(object sender, MaritalStatusListCompletedEventArgs e);

	/// <remarks/>
	public delegate void HistoryCloseCompletedEventHandler(object sender, HistoryCloseCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetUserSignature_StoreCompletedEventHandler(object sender, GetUserSignature_StoreCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetUserSignature_SecureCompletedEventHandler(object sender, GetUserSignature_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetUserSignatureCompletedEventHandler(object sender, GetUserSignatureCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityIsUserHavingFunctionPermissionCompletedEventHandler(object sender, SecurityIsUserHavingFunctionPermissionCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupSaveCompletedEventHandler(object sender, SecurityGroupSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupSave_SecureCompletedEventHandler(object sender, SecurityGroupSave_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupListCompletedEventHandler(object sender, SecurityGroupListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupList_SecureCompletedEventHandler(object sender, SecurityGroupList_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetAutoGenaratedPasswordCompletedEventHandler(object sender, GetAutoGenaratedPasswordCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupRightsSaveCompletedEventHandler(object sender, SecurityGroupRightsSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupRightsSave_SecureCompletedEventHandler(object sender, SecurityGroupRightsSave_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityFunctionListCompletedEventHandler(object sender, SecurityFunctionListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupRightsListCompletedEventHandler(object sender, SecurityGroupRightsListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityGroupRightsList_SecureCompletedEventHandler(object sender, SecurityGroupRightsList_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityFunctionCategoryListCompletedEventHandler(object sender, SecurityFunctionCategoryListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SecurityFunctionCategoryList_SecureCompletedEventHandler(object sender, SecurityFunctionCategoryList_SecureCompletedEventArgs e);

	/// <remarks/>
	public delegate void ProfileUserGroupListCompletedEventHandler(object sender, ProfileUserGroupListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftLastestIDSelectCompletedEventHandler(object sender, ShiftLastestIDSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftLastSelectCompletedEventHandler(object sender, ShiftLastSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftPettyCashSaveCompletedEventHandler(object sender, ShiftPettyCashSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftOpenUpdateCompletedEventHandler(object sender, ShiftOpenUpdateCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftEndSelectCompletedEventHandler(object sender, ShiftEndSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftEndSelect_AuCompletedEventHandler(object sender, ShiftEndSelect_AuCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftEndUpdateCompletedEventHandler(object sender, ShiftEndUpdateCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftOpenSelectCompletedEventHandler(object sender, ShiftOpenSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftPettyCashListCompletedEventHandler(object sender, ShiftPettyCashListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftPettyCashListForShiftPettyCashIDCompletedEventHandler(object sender, ShiftPettyCashListForShiftPettyCashIDCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftReportSelectCompletedEventHandler(object sender, ShiftReportSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftReprintSelectCompletedEventHandler(object sender, ShiftReprintSelectCompletedEventArgs e);

	/// <remarks/>
	public delegate void ScheduleSaveCompletedEventHandler(object sender, ScheduleSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkNecklessUpdatedProductCompletedEventHandler(object sender, BatchWorkNecklessUpdatedProductCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkNecklessUpdatedProductHistoryCompletedEventHandler(object sender, BatchWorkNecklessUpdatedProductHistoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void ScheduleListCompletedEventHandler(object sender, ScheduleListCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkNecklessUpdatedProductCountryCompletedEventHandler(object sender, BatchWorkNecklessUpdatedProductCountryCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkNecklessUpdatedProductCountryHistoryCompletedEventHandler(object sender, BatchWorkNecklessUpdatedProductCountryHistoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkReportBatchWorkProductHistoryByIDCompletedEventHandler(object sender, BatchWorkReportBatchWorkProductHistoryByIDCompletedEventArgs e);

	/// <remarks/>
	public delegate void BatchWorkReportBatchWorkProductHistoryCompletedEventHandler(object sender, BatchWorkReportBatchWorkProductHistoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfbillSearchCompletedEventHandler(object sender, SelfbillSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void WholesalePriceGroupListByProductCompletedEventHandler(object sender, WholesalePriceGroupListByProductCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveMailMergeDocumentCompletedEventHandler(object sender, SaveMailMergeDocumentCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveMailMergeFeildsCompletedEventHandler(object sender, SaveMailMergeFeildsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveMailMergeTemplateFieldConfigurationCompletedEventHandler(object sender, SaveMailMergeTemplateFieldConfigurationCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchInvoiceWithOrderRefCompletedEventHandler(object sender, SearchInvoiceWithOrderRefCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchSelfInvoicesForFreeTextOnlyCompletedEventHandler(object sender, SearchSelfInvoicesForFreeTextOnlyCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchSelfInvoicesForFreeTextOnly1CompletedEventHandler(object sender, SearchSelfInvoicesForFreeTextOnly1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchSelfInvoicesForPeriodCompletedEventHandler(object sender, SearchSelfInvoicesForPeriodCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchSelfInvoicesForPeriod1CompletedEventHandler(object sender, SearchSelfInvoicesForPeriod1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchSelfInvoicesForPeriod2CompletedEventHandler(object sender, SearchSelfInvoicesForPeriod2CompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchMailMergeDocumentsCompletedEventHandler(object sender, SearchMailMergeDocumentsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchMailMergeDocumentsListCompletedEventHandler(object sender, SearchMailMergeDocumentsListCompletedEventArgs e);

	/// <remarks/>
	public delegate void EntryHistoryListCompletedEventHandler(object sender, EntryHistoryListCompletedEventArgs e);

	/// <remarks/>
	public delegate void AttachmentListByGuidCompletedEventHandler(object sender, AttachmentListByGuidCompletedEventArgs e);

	/// <remarks/>
	public delegate void AttachmentListByGuidFromDBCompletedEventHandler(object sender, AttachmentListByGuidFromDBCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchContractGuidListCompletedEventHandler(object sender, NotePadSearchContractGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchAccountManagerGuidListCompletedEventHandler(object sender, NotePadSearchAccountManagerGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchAccountGuidListCompletedEventHandler(object sender, NotePadSearchAccountGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchActiveAccountManagerGuidListCompletedEventHandler(object sender, NotePadSearchActiveAccountManagerGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchActiveContractGuidListCompletedEventHandler(object sender, NotePadSearchActiveContractGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchFinishedContractGuidListCompletedEventHandler(object sender, NotePadSearchFinishedContractGuidListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveSelfBillByteCompletedEventHandler(object sender, SaveSelfBillByteCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveSelfBillByte1CompletedEventHandler(object sender, SaveSelfBillByte1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveSelfBillCompletedEventHandler(object sender, SaveSelfBillCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearchCompletedEventHandler(object sender, NotePadSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void AttachmentListByGuidFromDBCompletedEventHandler1(object sender, AttachmentListByGuidFromDBCompletedEventArgs1 e);

	/// <remarks/>
	public delegate void SelfBillTypeListCompletedEventHandler(object sender, SelfBillTypeListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillTablesListCompletedEventHandler(object sender, SelfBillTablesListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillAutoContraListCompletedEventHandler(object sender, SelfBillAutoContraListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateSearchByDateCompletedEventHandler(object sender, ExchangeRateSearchByDateCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateGetLatestCompletedEventHandler(object sender, ExchangeRateGetLatestCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateSaveCompletedEventHandler(object sender, ExchangeRateSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateSearchCompletedEventHandler(object sender, ExchangeRateSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateSearchAllCompletedEventHandler(object sender, ExchangeRateSearchAllCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExchangeRateCurrenctListCompletedEventHandler(object sender, ExchangeRateCurrenctListCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockActualCostTrackableLevelDetailCompletedEventHandler(object sender, StockActualCostTrackableLevelDetailCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockActualCostSummaryWithGrnCompletedEventHandler(object sender, StockActualCostSummaryWithGrnCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockActualCostDetailWithLocationCompletedEventHandler(object sender, StockActualCostDetailWithLocationCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockCloningSearchForCloningCompletedEventHandler(object sender, StockCloningSearchForCloningCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockCloningSearchForCloningHeaderCategoryCompletedEventHandler(object sender, StockCloningSearchForCloningHeaderCategoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockCloningSearchServicesForCloningCompletedEventHandler(object sender, StockCloningSearchServicesForCloningCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockCloningSearchArticlesForCloningCompletedEventHandler(object sender, StockCloningSearchArticlesForCloningCompletedEventArgs e);

	/// <remarks/>
	public delegate void CommonLocationSearchCompletedEventHandler(object sender, CommonLocationSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationScreensSaveCompletedEventHandler(object sender, WorkstationScreensSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void DocumentPrintCompletedEventHandler(object sender, DocumentPrintCompletedEventArgs e);

	/// <remarks/>
	public delegate void PrintPreviewCompletedEventHandler(object sender, PrintPreviewCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsSaveCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsListForPrintingCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsListForPrintingCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsGetForPrintingCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsGetForPrintingCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsListCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsListCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsGetLocalPrintCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsGetLocalPrintCompletedEventArgs e);

	/// <remarks/>
	public delegate void WorkstationAdvancedPrintSettingsGetCompletedEventHandler(object sender, WorkstationAdvancedPrintSettingsGetCompletedEventArgs e);

	/// <remarks/>
	public delegate void TrackingInfoListCompletedEventHandler(object sender, TrackingInfoListCompletedEventArgs e);

	/// <remarks/>
	public delegate void NotePadSearch1CompletedEventHandler(object sender, NotePadSearch1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetailsCompletedEventHandler(object sender, SelfBillCommissionStatmentDetailsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetailsAF1CompletedEventHandler(object sender, SelfBillCommissionStatmentDetailsAF1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetails1CompletedEventHandler(object sender, SelfBillCommissionStatmentDetails1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetailsRePrintCompletedEventHandler(object sender, SelfBillCommissionStatmentDetailsRePrintCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventHandler(object sender, SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentDetailsRePrint1CompletedEventHandler(object sender, SelfBillCommissionStatmentDetailsRePrint1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillCommissionStatmentElementDetailsRePrintCompletedEventHandler(object sender, SelfBillCommissionStatmentElementDetailsRePrintCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetPhysicalFolderArchivedPathCompletedEventHandler(object sender, GetPhysicalFolderArchivedPathCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetLogoImageListCompletedEventHandler(object sender, GetLogoImageListCompletedEventArgs e);

	/// <remarks/>
	public delegate void WarehouseInvoiceGetCompletedEventHandler(object sender, WarehouseInvoiceGetCompletedEventArgs e);

	/// <remarks/>
	public delegate void ValidateEmailCustomerCompletedEventHandler(object sender, ValidateEmailCustomerCompletedEventArgs e);

	/// <remarks/>
	public delegate void ValidateEmailLeadCompletedEventHandler(object sender, ValidateEmailLeadCompletedEventArgs e);

	/// <remarks/>
	public delegate void StartJobScheduleCompletedEventHandler(object sender, StartJobScheduleCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveStockTakeCompletedEventHandler(object sender, SaveStockTakeCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveTrackableItemsForDiscrepancyCompletedEventHandler(object sender, SaveTrackableItemsForDiscrepancyCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetProductRegionRestrictionDetailsCompletedEventHandler(object sender, GetProductRegionRestrictionDetailsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveProductPriceProtectionCompletedEventHandler(object sender, SaveProductPriceProtectionCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveProductSupplierCompletedEventHandler(object sender, SaveProductSupplierCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveProductCommissionCountryCompletedEventHandler(object sender, SaveProductCommissionCountryCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveProductCommissionCountryForSynchronizingCompletedEventHandler(object sender, SaveProductCommissionCountryForSynchronizingCompletedEventArgs e);

	/// <remarks/>
	public delegate void RePrintNetTermsSelfbillCommissionStatementCompletedEventHandler(object sender, RePrintNetTermsSelfbillCommissionStatementCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveNetworkIntegTransactionCompletedEventHandler(object sender, SaveNetworkIntegTransactionCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetLastNetworkIntegSyncDateCompletedEventHandler(object sender, GetLastNetworkIntegSyncDateCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveItemReceivingConfigurationCompletedEventHandler(object sender, SaveItemReceivingConfigurationCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveItemReceivingConfigurationDetailCompletedEventHandler(object sender, SaveItemReceivingConfigurationDetailCompletedEventArgs e);

	/// <remarks/>
	public delegate void ItemReceivingCompletedEventHandler(object sender, ItemReceivingCompletedEventArgs e);

	/// <remarks/>
	public delegate void ItemReceivingWithPopupSettingsCompletedEventHandler(object sender, ItemReceivingWithPopupSettingsCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetReceivingItemsForGrnCompletedEventHandler(object sender, GetReceivingItemsForGrnCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetReceivingItemsForGrnForSupplierDebitNoteCompletedEventHandler(object sender, GetReceivingItemsForGrnForSupplierDebitNoteCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetItemReceivingConfigurationWithDefaultValueCompletedEventHandler(object sender, GetItemReceivingConfigurationWithDefaultValueCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveJobCompletedEventHandler(object sender, SaveJobCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetJobCompletedEventHandler(object sender, GetJobCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetJobListCompletedEventHandler(object sender, GetJobListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveSaleAudioOnlyCompletedEventHandler(object sender, SaveSaleAudioOnlyCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveSaleAndCustomerAudioCompletedEventHandler(object sender, SaveSaleAndCustomerAudioCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetSalesAudioFileCompletedEventHandler(object sender, GetSalesAudioFileCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetSalesAudioCompletedEventHandler(object sender, GetSalesAudioCompletedEventArgs e);

	/// <remarks/>
	public delegate void SaveWorkstationCompletedEventHandler(object sender, SaveWorkstationCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetFileByteArrayCompletedEventHandler(object sender, GetFileByteArrayCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteNumberSeriesUpdateCompletedEventHandler(object sender, SiteNumberSeriesUpdateCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteLocationSaveCompletedEventHandler(object sender, SiteLocationSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteLocationListCompletedEventHandler(object sender, SiteLocationListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteDetailSaveCompletedEventHandler(object sender, SiteDetailSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelList1CompletedEventHandler(object sender, SiteChannelList1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelListCompletedEventHandler(object sender, SiteChannelListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelTargetSaveCompletedEventHandler(object sender, SiteChannelTargetSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelTargetListCompletedEventHandler(object sender, SiteChannelTargetListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelTargetListWithSiteNamesCompletedEventHandler(object sender, SiteChannelTargetListWithSiteNamesCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteDefultListCompletedEventHandler(object sender, SiteDefultListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteTargetListCompletedEventHandler(object sender, SiteTargetListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteTargetSaveCompletedEventHandler(object sender, SiteTargetSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteSaveCompletedEventHandler(object sender, SiteSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteChannelSaveCompletedEventHandler(object sender, SiteChannelSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteLisenceSaveCompletedEventHandler(object sender, SiteLisenceSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteCategorySaveCompletedEventHandler(object sender, SiteCategorySaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteLocationList1CompletedEventHandler(object sender, SiteLocationList1CompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteIntegrationListCompletedEventHandler(object sender, SiteIntegrationListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteTypeCompletedEventHandler(object sender, SiteTypeCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteCategoryListCompletedEventHandler(object sender, SiteCategoryListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteLisenceListCompletedEventHandler(object sender, SiteLisenceListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteDataCompletedEventHandler(object sender, SiteDataCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteListCompletedEventHandler(object sender, SiteListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteListNewCompletedEventHandler(object sender, SiteListNewCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteSearchCompletedEventHandler(object sender, SiteSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void ArticleTypeCompletedEventHandler(object sender, ArticleTypeCompletedEventArgs e);

	/// <remarks/>
	public delegate void ItemReceivingConditionCompletedEventHandler(object sender, ItemReceivingConditionCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteAddressListwithDefualtCompletedEventHandler(object sender, SiteAddressListwithDefualtCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetClearingCoordinatorCompletedEventHandler(object sender, GetClearingCoordinatorCompletedEventArgs e);

	/// <remarks/>
	public delegate void SiteVatRegistrationNumberCompletedEventHandler(object sender, SiteVatRegistrationNumberCompletedEventArgs e);

	/// <remarks/>
	public delegate void SourceListCompletedEventHandler(object sender, SourceListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SourceUpdateCompletedEventHandler(object sender, SourceUpdateCompletedEventArgs e);

	/// <remarks/>
	public delegate void StageListCompletedEventHandler(object sender, StageListCompletedEventArgs e);

	/// <remarks/>
	public delegate void StatusListCompletedEventHandler(object sender, StatusListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ServiceLevelListCompletedEventHandler(object sender, ServiceLevelListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ContractDataForContractProcedureSubreportCompletedEventHandler(object sender, ContractDataForContractProcedureSubreportCompletedEventArgs e);

	/// <remarks/>
	public delegate void ServiceProviderListCompletedEventHandler(object sender, ServiceProviderListCompletedEventArgs e);

	/// <remarks/>
	public delegate void AddAccountHistoryCompletedEventHandler(object sender, AddAccountHistoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchLeadForDisplayingCompletedEventHandler(object sender, SearchLeadForDisplayingCompletedEventArgs e);

	/// <remarks/>
	public delegate void SetLeadAsCustomerCompletedEventHandler(object sender, SetLeadAsCustomerCompletedEventArgs e);

	/// <remarks/>
	public delegate void SendMethodListCompletedEventHandler(object sender, SendMethodListCompletedEventArgs e);

	/// <remarks/>
	public delegate void AccountOwnerListCompletedEventHandler(object sender, AccountOwnerListCompletedEventArgs e);

	/// <remarks/>
	public delegate void AddEfitCompletedEventHandler(object sender, AddEfitCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetDealerByProductCompletedEventHandler(object sender, GetDealerByProductCompletedEventArgs e);

	/// <remarks/>
	public delegate void AddArticleCompletedEventHandler(object sender, AddArticleCompletedEventArgs e);

	/// <remarks/>
	public delegate void AddNumberSeriesCompletedEventHandler(object sender, AddNumberSeriesCompletedEventArgs e);

	/// <remarks/>
	public delegate void StockActualCostTrackableLevelDetailWithDateRangeCompletedEventHandler(object sender, StockActualCostTrackableLevelDetailWithDateRangeCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchConnectionsCompletedEventHandler(object sender, SearchConnectionsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchEquipmentPendingConnectionsCompletedEventHandler(object sender, SearchEquipmentPendingConnectionsCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchConnectionsByteCompletedEventHandler(object sender, SearchConnectionsByteCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchEquipmentPendingConnectionsByteCompletedEventHandler(object sender, SearchEquipmentPendingConnectionsByteCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler(object sender, SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler(object sender, SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchVoucherCompletedEventHandler(object sender, SearchVoucherCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchPendingInvoiceCompletedEventHandler(object sender, SearchPendingInvoiceCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchInvoicewithSaleNoteCompletedEventHandler(object sender, SearchInvoicewithSaleNoteCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchInvoiceCompletedEventHandler(object sender, SearchInvoiceCompletedEventArgs e);

	/// <remarks/>
	public delegate void SearchPrintPendingInvoiceCompletedEventHandler(object sender, SearchPrintPendingInvoiceCompletedEventArgs e);

	/// <remarks/>
	public delegate void SingleInvoiceSaleOrderSearchCompletedEventHandler(object sender, SingleInvoiceSaleOrderSearchCompletedEventArgs e);

	/// <remarks/>
	public delegate void SimCardTrackableItemListCompletedEventHandler(object sender, SimCardTrackableItemListCompletedEventArgs e);

	/// <remarks/>
	public delegate void SimCardTrackableItemListForProductCompletedEventHandler(object sender, SimCardTrackableItemListForProductCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetSimApprovedTrackableItemsCompletedEventHandler(object sender, GetSimApprovedTrackableItemsCompletedEventArgs e);

	/// <remarks/>
	public delegate void TrackableItemFlexibleVariablesListCompletedEventHandler(object sender, TrackableItemFlexibleVariablesListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ArticleTypeTrackableItemListCompletedEventHandler(object sender, ArticleTypeTrackableItemListCompletedEventArgs e);

	/// <remarks/>
	public delegate void ArticleTypeTrackableItemListForProductCompletedEventHandler(object sender, ArticleTypeTrackableItemListForProductCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetScreenCompletedEventHandler(object sender, GetScreenCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillingPeriodListCompletedEventHandler(object sender, SelfBillingPeriodListCompletedEventArgs e);

	/// <remarks/>
	public delegate void StaffCommissionDetailListCompletedEventHandler(object sender, StaffCommissionDetailListCompletedEventArgs e);

	/// <remarks/>
	public delegate void StaffCommissionDetailSaveCompletedEventHandler(object sender, StaffCommissionDetailSaveCompletedEventArgs e);

	/// <remarks/>
	public delegate void GenarateCommissionForAlcatelCompletedEventHandler(object sender, GenarateCommissionForAlcatelCompletedEventArgs e);

	/// <remarks/>
	public delegate void NumberSeriesFindBatchNumberBySiteCompletedEventHandler(object sender, NumberSeriesFindBatchNumberBySiteCompletedEventArgs e);

	/// <remarks/>
	public delegate void ExportCommissionStatementsCompletedEventHandler(object sender, ExportCommissionStatementsCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetIrelandBillPreViewCompletedEventHandler(object sender, GetIrelandBillPreViewCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillAutoSettleCompletedEventHandler(object sender, System.ComponentModel.AsyncCompletedEventArgs e);

	/// <remarks/>
	public delegate void ImportCommissionDocCompletedEventHandler(object sender, ImportCommissionDocCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelfBillExportCompletedEventHandler(object sender, SelfBillExportCompletedEventArgs e);

	/// <remarks/>
	public delegate void GetAWFileCompletedEventHandler(object sender, GetAWFileCompletedEventArgs e);

	/// <remarks/>
	public delegate void StaffCommissionGPBreakDownReportCompletedEventHandler(object sender, StaffCommissionGPBreakDownReportCompletedEventArgs e);

	/// <remarks/>
	public delegate void EvbeToSelfBillCommissionSummaryProcedureSubreportCompletedEventHandler(object sender, EvbeToSelfBillCommissionSummaryProcedureSubreportCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShowHistoryCompletedEventHandler(object sender, ShowHistoryCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShowHistoryForContraCompletedEventHandler(object sender, ShowHistoryForContraCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelectNetworkDealerForImportCompletedEventHandler(object sender, SelectNetworkDealerForImportCompletedEventArgs e);

	/// <remarks/>
	public delegate void SelectSoldTrackableItemCompletedEventHandler(object sender, SelectSoldTrackableItemCompletedEventArgs e);

	/// <remarks/>
	public delegate void ShiftToBeBankedCompletedEventHandler(object sender, ShiftToBeBankedCompletedEventArgs e);
}
