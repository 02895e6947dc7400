namespace Calritro.UtilityServices.EmailManagerNew.wcfRental {
    using System;

    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfRental.IRentalService")]
    public interface IRentalService {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalProductDetail", ReplyAction="http://tempuri.org/IRentalService/LoadRentalProductDetailResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK LoadRentalProductDetail(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalProductDetail", ReplyAction="http://tempuri.org/IRentalService/LoadRentalProductDetailResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK> LoadRentalProductDetailAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetailResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilityGraphDetail(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilityGraphDetailResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilityGraphDetailAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraph", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraphResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK GetRentalProductAvailabilitySearchForGraph(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraph", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductAvailabilitySearchForGraphResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductN4ogI4lK> GetRentalProductAvailabilitySearchForGraphAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalProductSetup", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalProductSetupResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK ValidateRentalProductSetup(Calritro.UtilityServices.EmailManagerNew.wcfRental.ValidationRentalProductParamBM pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalProductSetup", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalProductSetupResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK> ValidateRentalProductSetupAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ValidationRentalProductParamBM pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK GetRentalProductDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductSetupSearchParamBM pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK> GetRentalProductDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductSetupSearchParamBM pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalListN4ogI4lK SearchRentalBooking(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalListPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalListN4ogI4lK> SearchRentalBookingAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalListPaRam rentalProductPaRam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalDocumentDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK SearchRentalDocumentDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalDocumentDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK> SearchRentalDocumentDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalProductDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSaveResultN4ogI4lK SaveRentalProductDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductSaveParamBM saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalProductDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalProductDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSaveResultN4ogI4lK> SaveRentalProductDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductSaveParamBM saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalDocumentDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK SaveRentalDocumentDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentSaveParamsBM saveParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalDocumentDetails", ReplyAction="http://tempuri.org/IRentalService/SaveRentalDocumentDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK> SaveRentalDocumentDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentSaveParamsBM saveParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductPricePlanResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductPricePlanResultN4ogI4lK GetRentalProductPricePlan(Calritro.UtilityServices.EmailManagerNew.wcfRental.PricePlanPanalParam pricePlanPanalParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/GetRentalProductPricePlanResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductPricePlanResultN4ogI4lK> GetRentalProductPricePlanAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.PricePlanPanalParam pricePlanPanalParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentDetailResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK GetRentalDocumentDetail(int documentID, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentDetail", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentDetailResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK> GetRentalDocumentDetailAsync(int documentID, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerfromActionOnRentalDocument", ReplyAction="http://tempuri.org/IRentalService/PerfromActionOnRentalDocumentResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK PerfromActionOnRentalDocument(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalFileSearchParams sPArams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerfromActionOnRentalDocument", ReplyAction="http://tempuri.org/IRentalService/PerfromActionOnRentalDocumentResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentN4ogI4lK> PerfromActionOnRentalDocumentAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalFileSearchParams sPArams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8 GetRentalBookingDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.GetRentalBookingSearchServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8> GetRentalBookingDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.GetRentalBookingSearchServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAvailableRentalProducts", ReplyAction="http://tempuri.org/IRentalService/SearchAvailableRentalProductsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8 SearchAvailableRentalProducts(Calritro.UtilityServices.EmailManagerNew.wcfRental.AvailableProductSearchServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAvailableRentalProducts", ReplyAction="http://tempuri.org/IRentalService/SearchAvailableRentalProductsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8> SearchAvailableRentalProductsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.AvailableProductSearchServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveTemplateDetails", ReplyAction="http://tempuri.org/IRentalService/SaveTemplateDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint SaveTemplateDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.CustoziableReportTemplate pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveTemplateDetails", ReplyAction="http://tempuri.org/IRentalService/SaveTemplateDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> SaveTemplateDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.CustoziableReportTemplate pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadAgreementTemplateHeader", ReplyAction="http://tempuri.org/IRentalService/LoadAgreementTemplateHeaderResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S LoadAgreementTemplateHeader(Calritro.UtilityServices.EmailManagerNew.wcfRental.CustoziableReportTemplateSearchParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadAgreementTemplateHeader", ReplyAction="http://tempuri.org/IRentalService/LoadAgreementTemplateHeaderResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S> LoadAgreementTemplateHeaderAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.CustoziableReportTemplateSearchParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/SearchAgreementTemplateResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalAgreementListN4ogI4lK SearchAgreementTemplate(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalAgreementSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/SearchAgreementTemplateResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalAgreementListN4ogI4lK> SearchAgreementTemplateAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalAgreementSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/DeleteAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/DeleteAgreementTemplateResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK DeleteAgreementTemplate(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalAgreementSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/DeleteAgreementTemplate", ReplyAction="http://tempuri.org/IRentalService/DeleteAgreementTemplateResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK> DeleteAgreementTemplateAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalAgreementSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/AllocateRentalBookingProduct", ReplyAction="http://tempuri.org/IRentalService/AllocateRentalBookingProductResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8 AllocateRentalBookingProduct(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductAllocateServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/AllocateRentalBookingProduct", ReplyAction="http://tempuri.org/IRentalService/AllocateRentalBookingProductResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8> AllocateRentalBookingProductAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductAllocateServiceParam sParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalBookingCommon", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalBookingCommonResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8 ValidateRentalBookingCommon(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonValidateSearchParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/ValidateRentalBookingCommon", ReplyAction="http://tempuri.org/IRentalService/ValidateRentalBookingCommonResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8> ValidateRentalBookingCommonAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonValidateSearchParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8 SaveRentalBooking(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBooking", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8> SaveRentalBookingAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8 SearchRentalProductTrackableDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductTrackableSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalProductTrackableDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8> SearchRentalProductTrackableDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductTrackableSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingQuickAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingQuickActionResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8 PerformRentalBookingQuickAction(Calritro.UtilityServices.EmailManagerNew.wcfRental.BookingQuickActionServiceSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingQuickAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingQuickActionResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8> PerformRentalBookingQuickActionAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.BookingQuickActionServiceSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingProductAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingProductActionResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8 PerformRentalBookingProductAction(Calritro.UtilityServices.EmailManagerNew.wcfRental.BookingProductActionServiceSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/PerformRentalBookingProductAction", ReplyAction="http://tempuri.org/IRentalService/PerformRentalBookingProductActionResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8> PerformRentalBookingProductActionAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.BookingProductActionServiceSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/CalculateRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/CalculateRentalProductPricePlanResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8 CalculateRentalProductPricePlan(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductAllocateServiceParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/CalculateRentalProductPricePlan", ReplyAction="http://tempuri.org/IRentalService/CalculateRentalProductPricePlanResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8> CalculateRentalProductPricePlanAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductAllocateServiceParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetails", ReplyAction="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8 GetCalculatedProductPricePlanDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductPricePlanGetSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetails", ReplyAction="http://tempuri.org/IRentalService/GetCalculatedProductPricePlanDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8> GetCalculatedProductPricePlanDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductPricePlanGetSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCommonData", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCommonDataResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S GetRentalBookingCommonData(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonDataSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCommonData", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCommonDataResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S> GetRentalBookingCommonDataAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonDataSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalBookingCommonAction", ReplyAction="http://tempuri.org/IRentalService/RentalBookingCommonActionResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S RentalBookingCommonAction(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonActionSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalBookingCommonAction", ReplyAction="http://tempuri.org/IRentalService/RentalBookingCommonActionResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S> RentalBookingCommonActionAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCommonActionSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSave", ReplyAction="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSaveResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S RentalOrderDocumentPrintSave(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalOrderDocumentPrintSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSave", ReplyAction="http://tempuri.org/IRentalService/RentalOrderDocumentPrintSaveResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S> RentalOrderDocumentPrintSaveAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalOrderDocumentPrintSaveParam saveParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalAvailabilityDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalAvailabilityDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductAvailabilityN4ogI4lK GetRentalAvailabilityDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductAvailabilityParam productAvailabilityParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalAvailabilityDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalAvailabilityDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfProductAvailabilityN4ogI4lK> GetRentalAvailabilityDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ProductAvailabilityParam productAvailabilityParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalSetupDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalSetupDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalSetupN4ogI4lK GetRentalSetupDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam rentalSetupParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalSetupDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalSetupDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalSetupN4ogI4lK> GetRentalSetupDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam rentalSetupParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalApplicationSetting", ReplyAction="http://tempuri.org/IRentalService/GetRentalApplicationSettingResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalSettingsN4ogI4lK GetRentalApplicationSetting(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam rentalSetupParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalApplicationSetting", ReplyAction="http://tempuri.org/IRentalService/GetRentalApplicationSettingResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalSettingsN4ogI4lK> GetRentalApplicationSettingAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam rentalSetupParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsDelete", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsDeleteResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint RentalsetupDetailsDelete(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupUpdateParam rentalSetupUpdateParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsDelete", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsDeleteResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> RentalsetupDetailsDeleteAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupUpdateParam rentalSetupUpdateParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsSave", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsSaveResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint RentalsetupDetailsSave(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupUpdateParam rentalSetupUpdateParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalsetupDetailsSave", ReplyAction="http://tempuri.org/IRentalService/RentalsetupDetailsSaveResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> RentalsetupDetailsSaveAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupUpdateParam rentalSetupUpdateParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBookingPayment", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingPaymentResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8 SaveRentalBookingPayment(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingSaveParamsBM saveParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalBookingPayment", ReplyAction="http://tempuri.org/IRentalService/SaveRentalBookingPaymentResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8> SaveRentalBookingPaymentAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingSaveParamsBM saveParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRetanlBookingProductSummary", ReplyAction="http://tempuri.org/IRentalService/GetRetanlBookingProductSummaryResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSummaryN4ogI4lK GetRetanlBookingProductSummary(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductSummaryParm rentalProductSummaryParm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRetanlBookingProductSummary", ReplyAction="http://tempuri.org/IRentalService/GetRetanlBookingProductSummaryResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalProductSummaryN4ogI4lK> GetRetanlBookingProductSummaryAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalProductSummaryParm rentalProductSummaryParm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/SaveRentalEmailTemplateResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint SaveRentalEmailTemplate(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalEmailTemplate Parm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/SaveRentalEmailTemplateResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> SaveRentalEmailTemplateAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalEmailTemplate Parm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalApplicationSetting", ReplyAction="http://tempuri.org/IRentalService/SaveRentalApplicationSettingResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint SaveRentalApplicationSetting(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSettings RentalSettings, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SaveRentalApplicationSetting", ReplyAction="http://tempuri.org/IRentalService/SaveRentalApplicationSettingResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> SaveRentalApplicationSettingAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSettings RentalSettings, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailTemplateResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalEmailTemplateN4ogI4lK GetRentalEmailTemplate(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam Parm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalEmailTemplate", ReplyAction="http://tempuri.org/IRentalService/GetRentalEmailTemplateResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalEmailTemplateN4ogI4lK> GetRentalEmailTemplateAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalSetupParam Parm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummary", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummaryResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingFinancialN4ogI4lK GetRentalBookingFinancialSummary(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingFinancialParm rentalBookingFinancialParm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummary", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingFinancialSummaryResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingFinancialN4ogI4lK> GetRentalBookingFinancialSummaryAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingFinancialParm rentalBookingFinancialParm, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8 GetRentalBookingCustomerPaymentDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCustomerCardTokenSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalBookingCustomerPaymentDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8> GetRentalBookingCustomerPaymentDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingCustomerCardTokenSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardSearch", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardSearchResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK RentalDashboardSearch(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDashboardSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardSearch", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardSearchResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK> RentalDashboardSearchAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDashboardSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoad", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoadResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK RentalDashboardHeaderSectionLoad(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDashboardHeaderSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoad", ReplyAction="http://tempuri.org/IRentalService/RentalDashboardHeaderSectionLoadResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDashboardHeaderSearchResultN4ogI4lK> RentalDashboardHeaderSectionLoadAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDashboardHeaderSearchparams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingAuditfmXGsXf8 SearchRentalBookingAuditDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingAuditSearchParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetails", ReplyAction="http://tempuri.org/IRentalService/SearchRentalBookingAuditDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalBookingAuditfmXGsXf8> SearchRentalBookingAuditDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalBookingAuditSearchParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetExternalSupplierDetails", ReplyAction="http://tempuri.org/IRentalService/GetExternalSupplierDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfExternalSupplierfmXGsXf8 GetExternalSupplierDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.ExternalSupplierSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetExternalSupplierDetails", ReplyAction="http://tempuri.org/IRentalService/GetExternalSupplierDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfExternalSupplierfmXGsXf8> GetExternalSupplierDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.ExternalSupplierSearchParams sParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetSerialList", ReplyAction="http://tempuri.org/IRentalService/GetSerialListResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfstring GetSerialList(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalClearParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetSerialList", ReplyAction="http://tempuri.org/IRentalService/GetSerialListResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfstring> GetSerialListAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalClearParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalReplacementItemClear", ReplyAction="http://tempuri.org/IRentalService/RentalReplacementItemClearResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint RentalReplacementItemClear(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalClearParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/RentalReplacementItemClear", ReplyAction="http://tempuri.org/IRentalService/RentalReplacementItemClearResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> RentalReplacementItemClearAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalClearParams pSearchParams, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 GetRentalDocumentPrintDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentPrintSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8> GetRentalDocumentPrintDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentPrintSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 GetRentalDocumentPrintConfigurationDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentConfigurationSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintConfigurationDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8> GetRentalDocumentPrintConfigurationDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocumentConfigurationSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetailsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 GetRentalDocumentPrintCommonDetails(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocPrintCommonDetailSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetails", ReplyAction="http://tempuri.org/IRentalService/GetRentalDocumentPrintCommonDetailsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8> GetRentalDocumentPrintCommonDetailsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocPrintCommonDetailSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalDataForFreeze", ReplyAction="http://tempuri.org/IRentalService/LoadRentalDataForFreezeResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8 LoadRentalDataForFreeze(int RefreezeDateAmount, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/LoadRentalDataForFreeze", ReplyAction="http://tempuri.org/IRentalService/LoadRentalDataForFreezeResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8> LoadRentalDataForFreezeAsync(int RefreezeDateAmount, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/UpdateFreezeDepositPayments", ReplyAction="http://tempuri.org/IRentalService/UpdateFreezeDepositPaymentsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint UpdateFreezeDepositPayments(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/UpdateFreezeDepositPayments", ReplyAction="http://tempuri.org/IRentalService/UpdateFreezeDepositPaymentsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfint> UpdateFreezeDepositPaymentsAsync(int CustomerCardFreezePaymentID, System.DateTime NewFreezeExpireDate, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocuments", ReplyAction="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocumentsResponse")]
        Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8 GetRentalOrderPrintAddtionalDocuments(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocAddtionalDocumentSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocuments", ReplyAction="http://tempuri.org/IRentalService/GetRentalOrderPrintAddtionalDocumentsResponse")]
        System.Threading.Tasks.Task<Calritro.UtilityServices.EmailManagerNew.wcfRental.BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8> GetRentalOrderPrintAddtionalDocumentsAsync(Calritro.UtilityServices.EmailManagerNew.wcfRental.RentalDocAddtionalDocumentSearchParam searchParam, Calritro.UtilityServices.EmailManagerNew.wcfRental.Authentication pAuthentication);
    }
}
