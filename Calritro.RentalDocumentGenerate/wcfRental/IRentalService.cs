namespace Calritro.RentalDocumentGenerate.wcfRental {
    using System.ServiceModel;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfRental.IRentalService")]
    public interface IRentalService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalProductDetail", ReplyAction="http://tempuri.org/IRentalService/LoadRentalProductDetailResponse")]
        BusinessObjectOutOfRentalProductN4ogI4lK LoadRentalProductDetail(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalProductDetail", ReplyAction="http://tempuri.org/IRentalService/LoadRentalProductDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> LoadRentalProductDetailAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetailResponse")]
        BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilityGraphDetail(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilityGraphDetailAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraph", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraphResponse")]
        BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilitySearchForGraph(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraph", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraphResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilitySearchForGraphAsync(RentalProductPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalProductSetup", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalProductSetupResponse")]
        BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK ValidateRentalProductSetup(ValidationRentalProductParamBM pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalProductSetup", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalProductSetupResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK> ValidateRentalProductSetupAsync(ValidationRentalProductParamBM pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductDetailsResponse")]
        BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK GetRentalProductDetails(ProductSetupSearchParamBM pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK> GetRentalProductDetailsAsync(ProductSetupSearchParamBM pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingResponse")]
        BusinessObjectOutOfRentalListN4ogI4lK SearchRentalBooking(RentalListPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalListN4ogI4lK> SearchRentalBookingAsync(RentalListPaRam rentalProductPaRam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalDocumentDetailsResponse")]
        BusinessObjectOutOfRentalDocumentN4ogI4lK SearchRentalDocumentDetails(RentalDocumentSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalDocumentDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> SearchRentalDocumentDetailsAsync(RentalDocumentSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalProductDetailsResponse")]
        BusinessObjectOutOfRentalProductSaveResultN4ogI4lK SaveRentalProductDetails(RentalProductSaveParamBM saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalProductDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSaveResultN4ogI4lK> SaveRentalProductDetailsAsync(RentalProductSaveParamBM saveParam, Authentication pAuthentication);

        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalDocumentDetailsResponse")]
        BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK SaveRentalDocumentDetails(RentalDocumentSaveParamsBM saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalDocumentDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK> SaveRentalDocumentDetailsAsync(RentalDocumentSaveParamsBM saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductPricePlanResponse")]
        BusinessObjectOutOfProductPricePlanResultN4ogI4lK GetRentalProductPricePlan(PricePlanPanalParam pricePlanPanalParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductPricePlanResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductPricePlanResultN4ogI4lK> GetRentalProductPricePlanAsync(PricePlanPanalParam pricePlanPanalParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentDetailResponse")]
        BusinessObjectOutOfRentalDocumentN4ogI4lK GetRentalDocumentDetail(int documentID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentDetailResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> GetRentalDocumentDetailAsync(int documentID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerfromActionOnRentalDocument", ReplyAction="http://tempuri.org/IRentalService/PerfromActionOnRentalDocumentResponse")]
        BusinessObjectOutOfRentalDocumentN4ogI4lK PerfromActionOnRentalDocument(RentalFileSearchParams sPArams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerfromActionOnRentalDocument", ReplyAction="http://tempuri.org/IRentalService/PerfromActionOnRentalDocumentResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentN4ogI4lK> PerfromActionOnRentalDocumentAsync(RentalFileSearchParams sPArams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingDetailsResponse")]
        BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8 GetRentalBookingDetails(GetRentalBookingSearchServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8> GetRentalBookingDetailsAsync(GetRentalBookingSearchServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAvailableRentalProducts", ReplyAction="http://tempuri.org/IRentalService/SearchAvailableRentalProductsResponse")]
        BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8 SearchAvailableRentalProducts(AvailableProductSearchServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAvailableRentalProducts", ReplyAction="http://tempuri.org/IRentalService/SearchAvailableRentalProductsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8> SearchAvailableRentalProductsAsync(AvailableProductSearchServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveTemplateDetails", ReplyAction="http://tempuri.org/IRentalService/SaveTemplateDetailsResponse")]
        BusinessObjectOutOfint SaveTemplateDetails(CustoziableReportTemplate pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveTemplateDetails", ReplyAction="http://tempuri.org/IRentalService/SaveTemplateDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveTemplateDetailsAsync(CustoziableReportTemplate pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadAgreementTemplateHeader", ReplyAction="http://tempuri.org/IRentalService/LoadAgreementTemplateHeaderResponse")]
        BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S LoadAgreementTemplateHeader(CustoziableReportTemplateSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadAgreementTemplateHeader", ReplyAction="http://tempuri.org/IRentalService/LoadAgreementTemplateHeaderResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> LoadAgreementTemplateHeaderAsync(CustoziableReportTemplateSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/SearchAgreementTemplateResponse")]
        BusinessObjectOutOfRentalAgreementListN4ogI4lK SearchAgreementTemplate(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/SearchAgreementTemplateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalAgreementListN4ogI4lK> SearchAgreementTemplateAsync(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/DeleteAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/DeleteAgreementTemplateResponse")]
        BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK DeleteAgreementTemplate(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/DeleteAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/DeleteAgreementTemplateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK> DeleteAgreementTemplateAsync(RentalAgreementSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/AllocateRentalBookingProduct", ReplyAction="http://tempuri.org/IRentalService/AllocateRentalBookingProductResponse")]
        BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8 AllocateRentalBookingProduct(RentalProductAllocateServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/AllocateRentalBookingProduct", ReplyAction="http://tempuri.org/IRentalService/AllocateRentalBookingProductResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8> AllocateRentalBookingProductAsync(RentalProductAllocateServiceParam sParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingResponse")]
        BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8 SaveRentalBooking(RentalBookingSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8> SaveRentalBookingAsync(RentalBookingSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetailsResponse")]
        BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8 SearchRentalProductTrackableDetails(ProductTrackableSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8> SearchRentalProductTrackableDetailsAsync(ProductTrackableSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingQuickAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingQuickActionResponse")]
        BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8 PerformRentalBookingQuickAction(BookingQuickActionServiceSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingQuickAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingQuickActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8> PerformRentalBookingQuickActionAsync(BookingQuickActionServiceSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingProductAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingProductActionResponse")]
        BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8 PerformRentalBookingProductAction(BookingProductActionServiceSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingProductAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingProductActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8> PerformRentalBookingProductActionAsync(BookingProductActionServiceSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/CalculateRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/CalculateRentalProductPricePlanResponse")]
        BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8 CalculateRentalProductPricePlan(RentalProductAllocateServiceParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/CalculateRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/CalculateRentalProductPricePlanResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8> CalculateRentalProductPricePlanAsync(RentalProductAllocateServiceParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetails", ReplyAction="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetailsResponse")]
        BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8 GetCalculatedProductPricePlanDetails(ProductPricePlanGetSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetails", ReplyAction="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8> GetCalculatedProductPricePlanDetailsAsync(ProductPricePlanGetSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCommonData", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCommonDataResponse")]
        BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S GetRentalBookingCommonData(RentalBookingCommonDataSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCommonData", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCommonDataResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S> GetRentalBookingCommonDataAsync(RentalBookingCommonDataSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalBookingCommonAction", ReplyAction="http://tempuri.org/IRentalService/RentalBookingCommonActionResponse")]
        BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S RentalBookingCommonAction(RentalBookingCommonActionSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalBookingCommonAction", ReplyAction="http://tempuri.org/IRentalService/RentalBookingCommonActionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S> RentalBookingCommonActionAsync(RentalBookingCommonActionSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSave", ReplyAction="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSaveResponse")]
        BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S RentalOrderDocumentPrintSave(RentalOrderDocumentPrintSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSave", ReplyAction="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S> RentalOrderDocumentPrintSaveAsync(RentalOrderDocumentPrintSaveParam saveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalAvailabilityDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalAvailabilityDetailsResponse")]
        BusinessObjectOutOfProductAvailabilityN4ogI4lK GetRentalAvailabilityDetails(ProductAvailabilityParam productAvailabilityParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalAvailabilityDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalAvailabilityDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductAvailabilityN4ogI4lK> GetRentalAvailabilityDetailsAsync(ProductAvailabilityParam productAvailabilityParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalSetupDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalSetupDetailsResponse")]
        BusinessObjectOutOfRentalSetupN4ogI4lK GetRentalSetupDetails(RentalSetupParam rentalSetupParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalSetupDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalSetupDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalSetupN4ogI4lK> GetRentalSetupDetailsAsync(RentalSetupParam rentalSetupParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailDetailsResponse")]
        BusinessObjectOutOfRentalSettingsN4ogI4lK GetRentalEmailDetails(RentalSetupParam rentalSetupParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalSettingsN4ogI4lK> GetRentalEmailDetailsAsync(RentalSetupParam rentalSetupParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsDelete", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsDeleteResponse")]
        BusinessObjectOutOfint RentalsetupDetailsDelete(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsDelete", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsDeleteResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalsetupDetailsDeleteAsync(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsSave", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsSaveResponse")]
        BusinessObjectOutOfint RentalsetupDetailsSave(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsSave", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsSaveResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalsetupDetailsSaveAsync(RentalSetupUpdateParam rentalSetupUpdateParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBookingPayment", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingPaymentResponse")]
        BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8 SaveRentalBookingPayment(RentalBookingSaveParamsBM saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBookingPayment", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingPaymentResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8> SaveRentalBookingPaymentAsync(RentalBookingSaveParamsBM saveParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRetanlBookingProductSummary", ReplyAction="http://tempuri.org/IRentalService/GetRetanlBookingProductSummaryResponse")]
        BusinessObjectOutOfRentalProductSummaryN4ogI4lK GetRetanlBookingProductSummary(RentalProductSummaryParm rentalProductSummaryParm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRetanlBookingProductSummary", ReplyAction="http://tempuri.org/IRentalService/GetRetanlBookingProductSummaryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalProductSummaryN4ogI4lK> GetRetanlBookingProductSummaryAsync(RentalProductSummaryParm rentalProductSummaryParm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/SaveRentalEmailTemplateResponse")]
        BusinessObjectOutOfint SaveRentalEmailTemplate(RentalEmailTemplate Parm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/SaveRentalEmailTemplateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveRentalEmailTemplateAsync(RentalEmailTemplate Parm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveEmailDetails", ReplyAction="http://tempuri.org/IRentalService/SaveEmailDetailsResponse")]
        BusinessObjectOutOfint SaveEmailDetails(RentalSettings RentalSettings, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveEmailDetails", ReplyAction="http://tempuri.org/IRentalService/SaveEmailDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> SaveEmailDetailsAsync(RentalSettings RentalSettings, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailTemplateResponse")]
        BusinessObjectOutOfRentalEmailTemplateN4ogI4lK GetRentalEmailTemplate(RentalSetupParam Parm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailTemplateResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalEmailTemplateN4ogI4lK> GetRentalEmailTemplateAsync(RentalSetupParam Parm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummary", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummaryResponse")]
        BusinessObjectOutOfRentalBookingFinancialN4ogI4lK GetRentalBookingFinancialSummary(RentalBookingFinancialParm rentalBookingFinancialParm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummary", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummaryResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingFinancialN4ogI4lK> GetRentalBookingFinancialSummaryAsync(RentalBookingFinancialParm rentalBookingFinancialParm, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetailsResponse")]
        BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8 GetRentalBookingCustomerPaymentDetails(RentalBookingCustomerCardTokenSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8> GetRentalBookingCustomerPaymentDetailsAsync(RentalBookingCustomerCardTokenSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardSearch", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardSearchResponse")]
        BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK RentalDashboardSearch(RentalDashboardSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardSearch", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardSearchResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK> RentalDashboardSearchAsync(RentalDashboardSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoad", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoadResponse")]
        BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK RentalDashboardHeaderSectionLoad(RentalDashboardHeaderSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoad", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoadResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK> RentalDashboardHeaderSectionLoadAsync(RentalDashboardHeaderSearchparams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetailsResponse")]
        BusinessObjectOutOfRentalBookingAuditfmXGsXf8 SearchRentalBookingAuditDetails(RentalBookingAuditSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalBookingAuditfmXGsXf8> SearchRentalBookingAuditDetailsAsync(RentalBookingAuditSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetExternalSupplierDetails", ReplyAction="http://tempuri.org/IRentalService/GetExternalSupplierDetailsResponse")]
        BusinessObjectOutOfExternalSupplierfmXGsXf8 GetExternalSupplierDetails(ExternalSupplierSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetExternalSupplierDetails", ReplyAction="http://tempuri.org/IRentalService/GetExternalSupplierDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfExternalSupplierfmXGsXf8> GetExternalSupplierDetailsAsync(ExternalSupplierSearchParams sParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetSerialList", ReplyAction="http://tempuri.org/IRentalService/GetSerialListResponse")]
        BusinessObjectOutOfstring GetSerialList(RentalClearParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetSerialList", ReplyAction="http://tempuri.org/IRentalService/GetSerialListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfstring> GetSerialListAsync(RentalClearParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalReplacementItemClear", ReplyAction="http://tempuri.org/IRentalService/RentalReplacementItemClearResponse")]
        BusinessObjectOutOfint RentalReplacementItemClear(RentalClearParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalReplacementItemClear", ReplyAction="http://tempuri.org/IRentalService/RentalReplacementItemClearResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> RentalReplacementItemClearAsync(RentalClearParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetailsResponse")]
        BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 GetRentalDocumentPrintDetails(RentalDocumentPrintSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8> GetRentalDocumentPrintDetailsAsync(RentalDocumentPrintSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetailsResponse")]
        BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 GetRentalDocumentPrintConfigurationDetails(RentalDocumentConfigurationSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8> GetRentalDocumentPrintConfigurationDetailsAsync(RentalDocumentConfigurationSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetailsResponse")]
        BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 GetRentalDocumentPrintCommonDetails(RentalDocPrintCommonDetailSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetailsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8> GetRentalDocumentPrintCommonDetailsAsync(RentalDocPrintCommonDetailSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetFreezeDepositPaymentsGoingToExpire", ReplyAction="http://tempuri.org/IRentalService/GetFreezeDepositPaymentsGoingToExpireResponse")]
        BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8 GetFreezeDepositPaymentsGoingToExpire(int RefreezeDateAmount, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetFreezeDepositPaymentsGoingToExpire", ReplyAction="http://tempuri.org/IRentalService/GetFreezeDepositPaymentsGoingToExpireResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8> GetFreezeDepositPaymentsGoingToExpireAsync(int RefreezeDateAmount, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/UpdateFreezeDepositPayments", ReplyAction="http://tempuri.org/IRentalService/UpdateFreezeDepositPaymentsResponse")]
        BusinessObjectOutOfint UpdateFreezeDepositPayments(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/UpdateFreezeDepositPayments", ReplyAction="http://tempuri.org/IRentalService/UpdateFreezeDepositPaymentsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> UpdateFreezeDepositPaymentsAsync(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocuments", ReplyAction="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocumentsResponse")]
        BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8 GetRentalOrderPrintAddtionalDocuments(RentalDocAddtionalDocumentSearchParam searchParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocuments", ReplyAction="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocumentsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8> GetRentalOrderPrintAddtionalDocumentsAsync(RentalDocAddtionalDocumentSearchParam searchParam, Authentication pAuthentication);
    }
}
