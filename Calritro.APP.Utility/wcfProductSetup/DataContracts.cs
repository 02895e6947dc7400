// Data contracts of the wcfProductSetup service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfProductSetup {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// An Authentication instance is the second argument of every operation in
        /// IProductSetupService, passed as pAuthentication, so every call sends these credentials.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// These members have no Order, so DataContractSerializer writes them alphabetically as
        /// DealerCode, Password, UserName, whatever their order here; renaming a property changes
        /// its element name and the service no longer matches it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// A null string is sent as a nil element, not as an empty string, so the service receives
        /// null for any of the three that is left unset.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The DataContract Name above must stay exactly as the service declares it, suffix
        /// included; the C# class name can be changed freely, because only Name and Namespace take
        /// part in matching.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// ActualRecordsCount is an independent int; nothing in this class ties it to
        /// BusinessObjectList.Length, so a count of 100 can arrive with an array of 10 elements.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// When the response has no element for the list, the property stays null rather than
        /// becoming an empty array, so test for null before reading Length or looping.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDashBoardDetail[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// IsError, ErrorCode and ErrorMessage are separate members; nothing here computes one from
        /// another, so each must be read on its own.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is a plain string whose content this class neither parses nor checks.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductDownloadZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductDownloadZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The ProductDownload elements returned here are of the same type that
        /// ProductDetailsImport takes as its input.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Null when the service sends no list; each element's content is kept only in that
        /// element's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDownload[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductSetUpDataeSG3RqeT", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductSetUpDataeSG3RqeT : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Returned by ProductSetupDetailesForProduct, whose input is also a ProductSetUpData, so a
        /// returned element can be passed straight back in.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductSetUpData[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Result wrapper of AddEditSetupForProduct, which sends a whole array of
        /// ProductSetupDataList in one call.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductSetupSaveRespone[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductTangibleVieweSG3RqeT", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductTangibleVieweSG3RqeT : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Result wrapper shared by ProductDetailesForView, productDetailesForPopulateGraph and
        /// ProductDetailesForpriceList; only the Action of the call tells the three responses
        /// apart.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductTangibleView[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductUploadResultZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductUploadResultZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Result wrapper of ProductDetailsImport.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductUploadResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The elements are int values, so no element can be null, but the whole array is still
        /// null when the response carries no list.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Returned by ProductSearchForSetup.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public productSetupSearchResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Returned by ProductUploadHistorySearch, which takes the same ProductSetupSearchParam
        /// input as ProductSearchForSetup.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public productUploadHistorySearchResult[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    /// <summary>
    /// ConfigurationName is the contract name that an endpoint in the client configuration must use
    /// for this interface. Each operation comes as a synchronous method and a Task-returning method
    /// that share the same Action and ReplyAction, so WCF treats both as one operation on the wire.
    /// </summary>
    [System.ServiceModel.ServiceContractAttribute(ConfigurationName="wcfProductSetup.IProductSetupService")]
    public interface IProductSetupService {
        
        /// <summary>
        /// The Action strings must match the service exactly, including case. Parameter names such
        /// as pSearchParams and pAuthentication become element names in the request body, so
        /// renaming them changes the message the service receives.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductSearchForSetup", ReplyAction="http://tempuri.org/IProductSetupService/ProductSearchForSetupResponse")]
        BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ ProductSearchForSetup(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        /// <summary>
        /// With the Task form, faults and communication errors come out when the task is awaited,
        /// not when the method is called.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductSearchForSetup", ReplyAction="http://tempuri.org/IProductSetupService/ProductSearchForSetupResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfproductSetupSearchResultCEE1WaCJ> ProductSearchForSetupAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductUploadHistorySearch", ReplyAction="http://tempuri.org/IProductSetupService/ProductUploadHistorySearchResponse")]
        BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ ProductUploadHistorySearch(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductUploadHistorySearch", ReplyAction="http://tempuri.org/IProductSetupService/ProductUploadHistorySearchResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfproductUploadHistorySearchResultCEE1WaCJ> ProductUploadHistorySearchAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        /// <summary>
        /// ProductSearchForSetup, ProductUploadHistorySearch, ProductDetailsGetForDashBoard and
        /// ProductDetailsDownload all take the same ProductSetupSearchParam and Authentication pair
        /// and differ only in their Action and result type.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsGetForDashBoard", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsGetForDashBoardResponse")]
        BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P ProductDetailsGetForDashBoard(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsGetForDashBoard", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsGetForDashBoardResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductDashBoardDetailZJqFUgk_P> ProductDetailsGetForDashBoardAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsDownload", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsDownloadResponse")]
        BusinessObjectOutOfProductDownloadZJqFUgk_P ProductDetailsDownload(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsDownload", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsDownloadResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductDownloadZJqFUgk_P> ProductDetailsDownloadAsync(ProductSetupSearchParam pSearchParams, Authentication pAuthentication);
        
        /// <summary>
        /// The input parameter is named pSearchParams even though its type is ProductDownload; that
        /// name, not the type, becomes the element name in the request.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsImport", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsImportResponse")]
        BusinessObjectOutOfProductUploadResultZJqFUgk_P ProductDetailsImport(ProductDownload pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailsImport", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailsImportResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductUploadResultZJqFUgk_P> ProductDetailsImportAsync(ProductDownload pSearchParams, Authentication pAuthentication);
        
        /// <summary>
        /// The whole array travels in one request, and a null array is sent as a nil element.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/AddEditSetupForProduct", ReplyAction="http://tempuri.org/IProductSetupService/AddEditSetupForProductResponse")]
        BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT AddEditSetupForProduct(ProductSetupDataList[] lst, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/AddEditSetupForProduct", ReplyAction="http://tempuri.org/IProductSetupService/AddEditSetupForProductResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductSetupSaveResponeeSG3RqeT> AddEditSetupForProductAsync(ProductSetupDataList[] lst, Authentication pAuthentication);
        
        /// <summary>
        /// Takes and returns ProductSetUpData, the same input type as ValidateServiceProvider.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductSetupDetailesForProduct", ReplyAction="http://tempuri.org/IProductSetupService/ProductSetupDetailesForProductResponse")]
        BusinessObjectOutOfProductSetUpDataeSG3RqeT ProductSetupDetailesForProduct(ProductSetUpData productSetup, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductSetupDetailesForProduct", ReplyAction="http://tempuri.org/IProductSetupService/ProductSetupDetailesForProductResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductSetUpDataeSG3RqeT> ProductSetupDetailesForProductAsync(ProductSetUpData productSetup, Authentication pAuthentication);
        
        /// <summary>
        /// ProductDetailesForView, productDetailesForPopulateGraph and ProductDetailesForpriceList
        /// share the same input and result types and differ only in Action.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailesForView", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailesForViewResponse")]
        BusinessObjectOutOfProductTangibleVieweSG3RqeT ProductDetailesForView(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailesForView", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailesForViewResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> ProductDetailesForViewAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        /// <summary>
        /// The operation name and Action start with a lowercase p here; the Action must keep that
        /// case to match the service.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/productDetailesForPopulateGraph", ReplyAction="http://tempuri.org/IProductSetupService/productDetailesForPopulateGraphResponse")]
        BusinessObjectOutOfProductTangibleVieweSG3RqeT productDetailesForPopulateGraph(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/productDetailesForPopulateGraph", ReplyAction="http://tempuri.org/IProductSetupService/productDetailesForPopulateGraphResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> productDetailesForPopulateGraphAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailesForpriceList", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailesForpriceListResponse")]
        BusinessObjectOutOfProductTangibleVieweSG3RqeT ProductDetailesForpriceList(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ProductDetailesForpriceList", ReplyAction="http://tempuri.org/IProductSetupService/ProductDetailesForpriceListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfProductTangibleVieweSG3RqeT> ProductDetailesForpriceListAsync(ProductTangibleSearchParam searchParams, Authentication pAuthentication);
        
        /// <summary>
        /// Returns the int-list wrapper; a successful call can still carry a null
        /// BusinessObjectList, so read it only after checking for null.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ValidateServiceProvider", ReplyAction="http://tempuri.org/IProductSetupService/ValidateServiceProviderResponse")]
        BusinessObjectOutOfint ValidateServiceProvider(ProductSetUpData productSetupData, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ValidateServiceProvider", ReplyAction="http://tempuri.org/IProductSetupService/ValidateServiceProviderResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> ValidateServiceProviderAsync(ProductSetUpData productSetupData, Authentication pAuthentication);
        
        /// <summary>
        /// Uses its own search-parameter and result types, unlike the other list operations in this
        /// contract.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/DeliveryMethodList", ReplyAction="http://tempuri.org/IProductSetupService/DeliveryMethodListResponse")]
        BusinessObjectOutOfDelivaryMethodDataeSG3RqeT DeliveryMethodList(DeliveryMethodSearchParams pSearchParams, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/DeliveryMethodList", ReplyAction="http://tempuri.org/IProductSetupService/DeliveryMethodListResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfDelivaryMethodDataeSG3RqeT> DeliveryMethodListAsync(DeliveryMethodSearchParams pSearchParams, Authentication pAuthentication);
        
        /// <summary>
        /// Shares the BusinessObjectOutOfint result with ValidateServiceProvider; the Action string
        /// keeps the spelling the service uses and must not be changed.
        /// </summary>
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ValidaeProductCategoryCommission", ReplyAction="http://tempuri.org/IProductSetupService/ValidaeProductCategoryCommissionResponse")]
        BusinessObjectOutOfint ValidaeProductCategoryCommission(ProductCategoryValidation vData, Authentication pAuthentication);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://tempuri.org/IProductSetupService/ValidaeProductCategoryCommission", ReplyAction="http://tempuri.org/IProductSetupService/ValidaeProductCategoryCommissionResponse")]
        System.Threading.Tasks.Task<BusinessObjectOutOfint> ValidaeProductCategoryCommissionAsync(ProductCategoryValidation vData, Authentication pAuthentication);
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductDownload", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductDownload : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductDownload declares no data members, so everything the service sends inside it goes
        /// into ExtensionData, and passing the same instance to ProductDetailsImport sends that
        /// content back unchanged; a newly constructed instance is sent as an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetUpData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductSetUpData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ExtensionData is filled only during deserialization, so copying this property from one
        /// ProductSetUpData to another is the way to carry the service's content over.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetupDataList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductSetupDataList : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Instances go into the array sent to AddEditSetupForProduct; a newly constructed one
        /// sends no content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetupSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductSetupSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductSetupSearchParam declares no data members, so a newly constructed instance sends
        /// no search values; only an instance whose ExtensionData came from a response carries any.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductTangibleSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductTangibleSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The same holds for ProductTangibleSearchParam, the input of the three view, graph and
        /// price-list operations.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductDashBoardDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductDashBoardDetail : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Element type of the ProductDetailsGetForDashBoard result; its content is held only here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetupSaveRespone", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductSetupSaveRespone : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Element type of the AddEditSetupForProduct result; its content is held only in
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductTangibleView", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductTangibleView : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Element type shared by the view, graph and price-list results.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductUploadResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class ProductUploadResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Element type of the ProductDetailsImport result.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="productSetupSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class productSetupSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract name starts with a lowercase p and must keep that case to match the
        /// service.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="productUploadHistorySearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ProductSetUp")]
    public partial class productUploadHistorySearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Element type of the ProductUploadHistorySearch result; its contract name also starts
        /// with a lowercase p.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
