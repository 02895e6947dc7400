namespace Calritro.RentalDocumentGenerate.wcfRental {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class RentalServiceClient : System.ServiceModel.ClientBase<IRentalService>, IRentalService {
        
        public RentalServiceClient() {
        }
        
        public RentalServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public RentalServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public RentalServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public RentalServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public BusinessObjectOutOfRentalProductN4ogI4lK LoadRentalProductDetail(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.LoadRentalProductDetail(rentalProductPaRam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> LoadRentalProductDetailAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.LoadRentalProductDetailAsync(rentalProductPaRam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilityGraphDetail(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductAvailabilityGraphDetail(rentalProductPaRam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilityGraphDetailAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductAvailabilityGraphDetailAsync(rentalProductPaRam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilitySearchForGraph(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductAvailabilitySearchForGraph(rentalProductPaRam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilitySearchForGraphAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductAvailabilitySearchForGraphAsync(rentalProductPaRam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK ValidateRentalProductSetup(ValidationRentalProductParamBM pSearchParams, Authentication pAuthentication) {
            return base.Channel.ValidateRentalProductSetup(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK> ValidateRentalProductSetupAsync(ValidationRentalProductParamBM pSearchParams, Authentication pAuthentication) {
            return base.Channel.ValidateRentalProductSetupAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK GetRentalProductDetails(ProductSetupSearchParamBM pSearchParams, Authentication pAuthentication) {
            return base.Channel.GetRentalProductDetails(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK> GetRentalProductDetailsAsync(ProductSetupSearchParamBM pSearchParams, Authentication pAuthentication) {
            return base.Channel.GetRentalProductDetailsAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalListN4ogI4lK SearchRentalBooking(RentalListPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.SearchRentalBooking(rentalProductPaRam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalListN4ogI4lK> SearchRentalBookingAsync(RentalListPaRam rentalProductPaRam, Authentication pAuthentication) {
            return base.Channel.SearchRentalBookingAsync(rentalProductPaRam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocumentN4ogI4lK SearchRentalDocumentDetails(RentalDocumentSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.SearchRentalDocumentDetails(sParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> SearchRentalDocumentDetailsAsync(RentalDocumentSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.SearchRentalDocumentDetailsAsync(sParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductSaveResultN4ogI4lK SaveRentalProductDetails(RentalProductSaveParamBM saveParam, Authentication pAuthentication) {
            return base.Channel.SaveRentalProductDetails(saveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSaveResultN4ogI4lK> SaveRentalProductDetailsAsync(RentalProductSaveParamBM saveParam, Authentication pAuthentication) {
            return base.Channel.SaveRentalProductDetailsAsync(saveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK SaveRentalDocumentDetails(RentalDocumentSaveParamsBM saveParams, Authentication pAuthentication) {
            return base.Channel.SaveRentalDocumentDetails(saveParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK> SaveRentalDocumentDetailsAsync(RentalDocumentSaveParamsBM saveParams, Authentication pAuthentication) {
            return base.Channel.SaveRentalDocumentDetailsAsync(saveParams, pAuthentication);
        }
        
        public BusinessObjectOutOfProductPricePlanResultN4ogI4lK GetRentalProductPricePlan(PricePlanPanalParam pricePlanPanalParam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductPricePlan(pricePlanPanalParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductPricePlanResultN4ogI4lK> GetRentalProductPricePlanAsync(PricePlanPanalParam pricePlanPanalParam, Authentication pAuthentication) {
            return base.Channel.GetRentalProductPricePlanAsync(pricePlanPanalParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocumentN4ogI4lK GetRentalDocumentDetail(int documentID, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentDetail(documentID, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> GetRentalDocumentDetailAsync(int documentID, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentDetailAsync(documentID, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocumentN4ogI4lK PerfromActionOnRentalDocument(RentalFileSearchParams sPArams, Authentication pAuthentication) {
            return base.Channel.PerfromActionOnRentalDocument(sPArams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> PerfromActionOnRentalDocumentAsync(RentalFileSearchParams sPArams, Authentication pAuthentication) {
            return base.Channel.PerfromActionOnRentalDocumentAsync(sPArams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8 GetRentalBookingDetails(GetRentalBookingSearchServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingDetails(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8> GetRentalBookingDetailsAsync(GetRentalBookingSearchServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingDetailsAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8 SearchAvailableRentalProducts(AvailableProductSearchServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.SearchAvailableRentalProducts(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8> SearchAvailableRentalProductsAsync(AvailableProductSearchServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.SearchAvailableRentalProductsAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfint SaveTemplateDetails(CustoziableReportTemplate pSearchParams, Authentication pAuthentication) {
            return base.Channel.SaveTemplateDetails(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveTemplateDetailsAsync(CustoziableReportTemplate pSearchParams, Authentication pAuthentication) {
            return base.Channel.SaveTemplateDetailsAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S LoadAgreementTemplateHeader(CustoziableReportTemplateSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadAgreementTemplateHeader(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> LoadAgreementTemplateHeaderAsync(CustoziableReportTemplateSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.LoadAgreementTemplateHeaderAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalAgreementListN4ogI4lK SearchAgreementTemplate(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchAgreementTemplate(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalAgreementListN4ogI4lK> SearchAgreementTemplateAsync(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchAgreementTemplateAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK DeleteAgreementTemplate(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.DeleteAgreementTemplate(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK> DeleteAgreementTemplateAsync(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.DeleteAgreementTemplateAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8 AllocateRentalBookingProduct(RentalProductAllocateServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.AllocateRentalBookingProduct(sParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8> AllocateRentalBookingProductAsync(RentalProductAllocateServiceParam sParam, Authentication pAuthentication) {
            return base.Channel.AllocateRentalBookingProductAsync(sParam, pAuthentication);
        }
        
        public BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8 SaveRentalBooking(RentalBookingSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.SaveRentalBooking(saveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8> SaveRentalBookingAsync(RentalBookingSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.SaveRentalBookingAsync(saveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8 SearchRentalProductTrackableDetails(ProductTrackableSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.SearchRentalProductTrackableDetails(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8> SearchRentalProductTrackableDetailsAsync(ProductTrackableSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.SearchRentalProductTrackableDetailsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8 PerformRentalBookingQuickAction(BookingQuickActionServiceSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.PerformRentalBookingQuickAction(saveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8> PerformRentalBookingQuickActionAsync(BookingQuickActionServiceSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.PerformRentalBookingQuickActionAsync(saveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8 PerformRentalBookingProductAction(BookingProductActionServiceSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.PerformRentalBookingProductAction(saveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8> PerformRentalBookingProductActionAsync(BookingProductActionServiceSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.PerformRentalBookingProductActionAsync(saveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8 CalculateRentalProductPricePlan(RentalProductAllocateServiceParam searchParam, Authentication pAuthentication) {
            return base.Channel.CalculateRentalProductPricePlan(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8> CalculateRentalProductPricePlanAsync(RentalProductAllocateServiceParam searchParam, Authentication pAuthentication) {
            return base.Channel.CalculateRentalProductPricePlanAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8 GetCalculatedProductPricePlanDetails(ProductPricePlanGetSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetCalculatedProductPricePlanDetails(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8> GetCalculatedProductPricePlanDetailsAsync(ProductPricePlanGetSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetCalculatedProductPricePlanDetailsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S GetRentalBookingCommonData(RentalBookingCommonDataSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingCommonData(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S> GetRentalBookingCommonDataAsync(RentalBookingCommonDataSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingCommonDataAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S RentalBookingCommonAction(RentalBookingCommonActionSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.RentalBookingCommonAction(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S> RentalBookingCommonActionAsync(RentalBookingCommonActionSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.RentalBookingCommonActionAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S RentalOrderDocumentPrintSave(RentalOrderDocumentPrintSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.RentalOrderDocumentPrintSave(saveParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S> RentalOrderDocumentPrintSaveAsync(RentalOrderDocumentPrintSaveParam saveParam, Authentication pAuthentication) {
            return base.Channel.RentalOrderDocumentPrintSaveAsync(saveParam, pAuthentication);
        }
        
        public BusinessObjectOutOfProductAvailabilityN4ogI4lK GetRentalAvailabilityDetails(ProductAvailabilityParam productAvailabilityParam, Authentication pAuthentication) {
            return base.Channel.GetRentalAvailabilityDetails(productAvailabilityParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfProductAvailabilityN4ogI4lK> GetRentalAvailabilityDetailsAsync(ProductAvailabilityParam productAvailabilityParam, Authentication pAuthentication) {
            return base.Channel.GetRentalAvailabilityDetailsAsync(productAvailabilityParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalSetupN4ogI4lK GetRentalSetupDetails(RentalSetupParam rentalSetupParam, Authentication pAuthentication) {
            return base.Channel.GetRentalSetupDetails(rentalSetupParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalSetupN4ogI4lK> GetRentalSetupDetailsAsync(RentalSetupParam rentalSetupParam, Authentication pAuthentication) {
            return base.Channel.GetRentalSetupDetailsAsync(rentalSetupParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalSettingsN4ogI4lK GetRentalEmailDetails(RentalSetupParam rentalSetupParam, Authentication pAuthentication) {
            return base.Channel.GetRentalEmailDetails(rentalSetupParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalSettingsN4ogI4lK> GetRentalEmailDetailsAsync(RentalSetupParam rentalSetupParam, Authentication pAuthentication) {
            return base.Channel.GetRentalEmailDetailsAsync(rentalSetupParam, pAuthentication);
        }
        
        public BusinessObjectOutOfint RentalsetupDetailsDelete(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication) {
            return base.Channel.RentalsetupDetailsDelete(rentalSetupUpdateParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalsetupDetailsDeleteAsync(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication) {
            return base.Channel.RentalsetupDetailsDeleteAsync(rentalSetupUpdateParam, pAuthentication);
        }
        
        public BusinessObjectOutOfint RentalsetupDetailsSave(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication) {
            return base.Channel.RentalsetupDetailsSave(rentalSetupUpdateParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalsetupDetailsSaveAsync(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication) {
            return base.Channel.RentalsetupDetailsSaveAsync(rentalSetupUpdateParam, pAuthentication);
        }

        public BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8 SaveRentalBookingPayment(RentalBookingSaveParamsBM saveParams, Authentication pAuthentication) {
            return base.Channel.SaveRentalBookingPayment(saveParams, pAuthentication);
        }

        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8> SaveRentalBookingPaymentAsync(RentalBookingSaveParamsBM saveParams, Authentication pAuthentication)
        {
            return base.Channel.SaveRentalBookingPaymentAsync(saveParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalProductSummaryN4ogI4lK GetRetanlBookingProductSummary(RentalProductSummaryParm rentalProductSummaryParm, Authentication pAuthentication) {
            return base.Channel.GetRetanlBookingProductSummary(rentalProductSummaryParm, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSummaryN4ogI4lK> GetRetanlBookingProductSummaryAsync(RentalProductSummaryParm rentalProductSummaryParm, Authentication pAuthentication) {
            return base.Channel.GetRetanlBookingProductSummaryAsync(rentalProductSummaryParm, pAuthentication);
        }
        
        public BusinessObjectOutOfint SaveRentalEmailTemplate(RentalEmailTemplate Parm, Authentication pAuthentication) {
            return base.Channel.SaveRentalEmailTemplate(Parm, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveRentalEmailTemplateAsync(RentalEmailTemplate Parm, Authentication pAuthentication) {
            return base.Channel.SaveRentalEmailTemplateAsync(Parm, pAuthentication);
        }
        
        public BusinessObjectOutOfint SaveEmailDetails(RentalSettings RentalSettings, Authentication pAuthentication) {
            return base.Channel.SaveEmailDetails(RentalSettings, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveEmailDetailsAsync(RentalSettings RentalSettings, Authentication pAuthentication) {
            return base.Channel.SaveEmailDetailsAsync(RentalSettings, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalEmailTemplateN4ogI4lK GetRentalEmailTemplate(RentalSetupParam Parm, Authentication pAuthentication) {
            return base.Channel.GetRentalEmailTemplate(Parm, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalEmailTemplateN4ogI4lK> GetRentalEmailTemplateAsync(RentalSetupParam Parm, Authentication pAuthentication) {
            return base.Channel.GetRentalEmailTemplateAsync(Parm, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingFinancialN4ogI4lK GetRentalBookingFinancialSummary(RentalBookingFinancialParm rentalBookingFinancialParm, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingFinancialSummary(rentalBookingFinancialParm, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingFinancialN4ogI4lK> GetRentalBookingFinancialSummaryAsync(RentalBookingFinancialParm rentalBookingFinancialParm, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingFinancialSummaryAsync(rentalBookingFinancialParm, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8 GetRentalBookingCustomerPaymentDetails(RentalBookingCustomerCardTokenSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingCustomerPaymentDetails(sParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8> GetRentalBookingCustomerPaymentDetailsAsync(RentalBookingCustomerCardTokenSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.GetRentalBookingCustomerPaymentDetailsAsync(sParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK RentalDashboardSearch(RentalDashboardSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalDashboardSearch(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK> RentalDashboardSearchAsync(RentalDashboardSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalDashboardSearchAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK RentalDashboardHeaderSectionLoad(RentalDashboardHeaderSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalDashboardHeaderSectionLoad(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK> RentalDashboardHeaderSectionLoadAsync(RentalDashboardHeaderSearchparams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalDashboardHeaderSectionLoadAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalBookingAuditfmXGsXf8 SearchRentalBookingAuditDetails(RentalBookingAuditSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchRentalBookingAuditDetails(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingAuditfmXGsXf8> SearchRentalBookingAuditDetailsAsync(RentalBookingAuditSearchParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.SearchRentalBookingAuditDetailsAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfExternalSupplierfmXGsXf8 GetExternalSupplierDetails(ExternalSupplierSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.GetExternalSupplierDetails(sParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfExternalSupplierfmXGsXf8> GetExternalSupplierDetailsAsync(ExternalSupplierSearchParams sParams, Authentication pAuthentication) {
            return base.Channel.GetExternalSupplierDetailsAsync(sParams, pAuthentication);
        }
        
        public BusinessObjectOutOfstring GetSerialList(RentalClearParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.GetSerialList(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfstring> GetSerialListAsync(RentalClearParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.GetSerialListAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfint RentalReplacementItemClear(RentalClearParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalReplacementItemClear(pSearchParams, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalReplacementItemClearAsync(RentalClearParams pSearchParams, Authentication pAuthentication) {
            return base.Channel.RentalReplacementItemClearAsync(pSearchParams, pAuthentication);
        }
        
        public BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 GetRentalDocumentPrintDetails(RentalDocumentPrintSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintDetails(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8> GetRentalDocumentPrintDetailsAsync(RentalDocumentPrintSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintDetailsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 GetRentalDocumentPrintConfigurationDetails(RentalDocumentConfigurationSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintConfigurationDetails(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8> GetRentalDocumentPrintConfigurationDetailsAsync(RentalDocumentConfigurationSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintConfigurationDetailsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 GetRentalDocumentPrintCommonDetails(RentalDocPrintCommonDetailSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintCommonDetails(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8> GetRentalDocumentPrintCommonDetailsAsync(RentalDocPrintCommonDetailSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalDocumentPrintCommonDetailsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8 GetRentalOrderPrintAddtionalDocuments(RentalDocAddtionalDocumentSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalOrderPrintAddtionalDocuments(searchParam, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8> GetRentalOrderPrintAddtionalDocumentsAsync(RentalDocAddtionalDocumentSearchParam searchParam, Authentication pAuthentication) {
            return base.Channel.GetRentalOrderPrintAddtionalDocumentsAsync(searchParam, pAuthentication);
        }
        
        public BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8 GetFreezeDepositPaymentsGoingToExpire(int RefreezeDateAmount, Authentication pAuthentication) {
            return base.Channel.GetFreezeDepositPaymentsGoingToExpire(RefreezeDateAmount, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8> GetFreezeDepositPaymentsGoingToExpireAsync(int RefreezeDateAmount, Authentication pAuthentication) {
            return base.Channel.GetFreezeDepositPaymentsGoingToExpireAsync(RefreezeDateAmount, pAuthentication);
        }
        
        public BusinessObjectOutOfint UpdateFreezeDepositPayments(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Authentication pAuthentication) {
            return base.Channel.UpdateFreezeDepositPayments(CustomerCardFreezePaymentID, NewFreezeExpireDate, pAuthentication);
        }
        
        public System.Threading.Tasks.Task<BusinessObjectOutOfint> UpdateFreezeDepositPaymentsAsync(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Authentication pAuthentication) {
            return base.Channel.UpdateFreezeDepositPaymentsAsync(CustomerCardFreezePaymentID, NewFreezeExpireDate, pAuthentication);
        }
    }
}
