namespace Calritro.APP.Utility.wcfStock {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfStock.IStockService")]
    public interface IStockService {
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductList", ReplyAction="http://tempuri.org/IStockService/ApplicationProductListResponse")]
        BusinessObjectOutOfApplicationProductZJqFUgk_P ApplicationProductList(ProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductList", ReplyAction="http://tempuri.org/IStockService/ApplicationProductListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApplicationProductZJqFUgk_P> ApplicationProductListAsync(ProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductImageList", ReplyAction="http://tempuri.org/IStockService/ApplicationProductImageListResponse")]
        BusinessObjectOutOfProductImageZJqFUgk_P ApplicationProductImageList(ProductImageSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductImageList", ReplyAction="http://tempuri.org/IStockService/ApplicationProductImageListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductImageZJqFUgk_P> ApplicationProductImageListAsync(ProductImageSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/FrequentlyBoughtProductList", ReplyAction="http://tempuri.org/IStockService/FrequentlyBoughtProductListResponse")]
        BusinessObjectOutOfProductZJqFUgk_P FrequentlyBoughtProductList(FrequentlyBoughtProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/FrequentlyBoughtProductList", ReplyAction="http://tempuri.org/IStockService/FrequentlyBoughtProductListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> FrequentlyBoughtProductListAsync(FrequentlyBoughtProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/SimilarProductList", ReplyAction="http://tempuri.org/IStockService/SimilarProductListResponse")]
        BusinessObjectOutOfProductZJqFUgk_P SimilarProductList(int pProductID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/SimilarProductList", ReplyAction="http://tempuri.org/IStockService/SimilarProductListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> SimilarProductListAsync(int pProductID, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/DeliveryProductListAndMethods", ReplyAction="http://tempuri.org/IStockService/DeliveryProductListAndMethodsResponse")]
        BusinessObjectOutOfDeliveryMethodsZJqFUgk_P DeliveryProductListAndMethods(ProductDeliverySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/DeliveryProductListAndMethods", ReplyAction="http://tempuri.org/IStockService/DeliveryProductListAndMethodsResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfDeliveryMethodsZJqFUgk_P> DeliveryProductListAndMethodsAsync(ProductDeliverySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductPriceList", ReplyAction="http://tempuri.org/IStockService/ProductPriceListResponse")]
        BusinessObjectOutOfProductZJqFUgk_P ProductPriceList(ProductPriceListSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductPriceList", ReplyAction="http://tempuri.org/IStockService/ProductPriceListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> ProductPriceListAsync(ProductPriceListSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/StockAvailabilityList", ReplyAction="http://tempuri.org/IStockService/StockAvailabilityListResponse")]
        BusinessObjectOutOfProductZJqFUgk_P StockAvailabilityList(StockAvailabiltySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/StockAvailabilityList", ReplyAction="http://tempuri.org/IStockService/StockAvailabilityListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> StockAvailabilityListAsync(StockAvailabiltySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductSearch", ReplyAction="http://tempuri.org/IStockService/ProductSearchResponse")]
        BusinessObjectOutOfApplicationProductZJqFUgk_P ProductSearch(ProductSearchSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductSearch", ReplyAction="http://tempuri.org/IStockService/ProductSearchResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApplicationProductZJqFUgk_P> ProductSearchAsync(ProductSearchSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/BestSellingProductSearch", ReplyAction="http://tempuri.org/IStockService/BestSellingProductSearchResponse")]
        BusinessObjectOutOfProductZJqFUgk_P BestSellingProductSearch(BestSellingProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/BestSellingProductSearch", ReplyAction="http://tempuri.org/IStockService/BestSellingProductSearchResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> BestSellingProductSearchAsync(BestSellingProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/NewArrivalProductSearch", ReplyAction="http://tempuri.org/IStockService/NewArrivalProductSearchResponse")]
        BusinessObjectOutOfProductZJqFUgk_P NewArrivalProductSearch(NewArrivalsProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/NewArrivalProductSearch", ReplyAction="http://tempuri.org/IStockService/NewArrivalProductSearchResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> NewArrivalProductSearchAsync(NewArrivalsProductSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductSelect", ReplyAction="http://tempuri.org/IStockService/ApplicationProductSelectResponse")]
        BusinessObjectOutOfApplicationProductZJqFUgk_P ApplicationProductSelect(ApplicatioProductSelectParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductSelect", ReplyAction="http://tempuri.org/IStockService/ApplicationProductSelectResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfApplicationProductZJqFUgk_P> ApplicationProductSelectAsync(ApplicatioProductSelectParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductCategoryListByDepartment", ReplyAction="http://tempuri.org/IStockService/ApplicationProductCategoryListByDepartmentRespo" +
            "nse")]
        BusinessObjectOutOfint ApplicationProductCategoryListByDepartment(ApplicationProductCategoryListByDepartmentSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ApplicationProductCategoryListByDepartment", ReplyAction="http://tempuri.org/IStockService/ApplicationProductCategoryListByDepartmentRespo" +
            "nse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> ApplicationProductCategoryListByDepartmentAsync(ApplicationProductCategoryListByDepartmentSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductTaxRateandCostList", ReplyAction="http://tempuri.org/IStockService/ProductTaxRateandCostListResponse")]
        BusinessObjectOutOfProductZJqFUgk_P ProductTaxRateandCostList(ProductTaxRateandCostListSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ProductTaxRateandCostList", ReplyAction="http://tempuri.org/IStockService/ProductTaxRateandCostListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductZJqFUgk_P> ProductTaxRateandCostListAsync(ProductTaxRateandCostListSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/TrackableSerachForWeb", ReplyAction="http://tempuri.org/IStockService/TrackableSerachForWebResponse")]
        BusinessObjectOutOfItemHistoryZJqFUgk_P TrackableSerachForWeb(ItemHistorySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/TrackableSerachForWeb", ReplyAction="http://tempuri.org/IStockService/TrackableSerachForWebResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfItemHistoryZJqFUgk_P> TrackableSerachForWebAsync(ItemHistorySearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/TrackableHistoryViewForWeb", ReplyAction="http://tempuri.org/IStockService/TrackableHistoryViewForWebResponse")]
        BusinessObjectOutOfItemHistoryViewZJqFUgk_P TrackableHistoryViewForWeb(ItemHistoryViewSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/TrackableHistoryViewForWeb", ReplyAction="http://tempuri.org/IStockService/TrackableHistoryViewForWebResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfItemHistoryViewZJqFUgk_P> TrackableHistoryViewForWebAsync(ItemHistoryViewSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ItemTrackableAuditDetailSelect", ReplyAction="http://tempuri.org/IStockService/ItemTrackableAuditDetailSelectResponse")]
        BusinessObjectOutOfItemHistoryMovementItemViewZJqFUgk_P ItemTrackableAuditDetailSelect(TrackablHistorySelectParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/ItemTrackableAuditDetailSelect", ReplyAction="http://tempuri.org/IStockService/ItemTrackableAuditDetailSelectResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfItemHistoryMovementItemViewZJqFUgk_P> ItemTrackableAuditDetailSelectAsync(TrackablHistorySelectParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/GetTrackableNumbersForItem", ReplyAction="http://tempuri.org/IStockService/GetTrackableNumbersForItemResponse")]
        BusinessObjectOutOfTrackableNumberEditZJqFUgk_P GetTrackableNumbersForItem(ItemHistoryViewSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/GetTrackableNumbersForItem", ReplyAction="http://tempuri.org/IStockService/GetTrackableNumbersForItemResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfTrackableNumberEditZJqFUgk_P> GetTrackableNumbersForItemAsync(ItemHistoryViewSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/SaveTrackableNumbersForItem", ReplyAction="http://tempuri.org/IStockService/SaveTrackableNumbersForItemResponse")]
        BusinessObjectOutOfItemTrackableNumberSaveResultsZJqFUgk_P SaveTrackableNumbersForItem(ItemTrackableNumberSaveParam pSaveParam, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IStockService/SaveTrackableNumbersForItem", ReplyAction="http://tempuri.org/IStockService/SaveTrackableNumbersForItemResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfItemTrackableNumberSaveResultsZJqFUgk_P> SaveTrackableNumbersForItemAsync(ItemTrackableNumberSaveParam pSaveParam, Authentication pAuthentication);
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectState", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public enum ObjectState : int {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NONE = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NEW = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        MODIFY = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DELETE = 3,
    }
}
