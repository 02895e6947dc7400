// Data contracts of the wcfStock service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfStock {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicatioProductSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ApplicatioProductSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name must keep the exact spelling the service uses. Renaming the CLR class
        /// is harmless only while the attribute's Name stays as it is, since the serializer matches
        /// on that Name.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationProductCategoryListByDepartmentSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ApplicationProductCategoryListByDepartmentSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This parameter declares no members, so a new instance sends an empty element in the
        /// .Stock namespace and carries no department or category criteria.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This Authentication has the same contract name and namespace as the one in wcfSecurity,
        /// but the two are distinct CLR types. Passing credentials to both clients means copying
        /// the three values from one into the other.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Alphabetical serialization order applies here too, so DealerCode goes out first and
        /// UserName last, whatever the declaration order.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// All three members stay null when absent on read, and nothing here fills them in before a
        /// call.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BestSellingProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class BestSellingProductSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// BestSellingProductSearchParam has no typed criteria; only ExtensionData from an earlier
        /// deserialized instance gives it content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApplicationProductZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfApplicationProductZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name, trailing characters included, must match the service exactly, or the
        /// reply fails to bind to this type.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// Nothing here keeps ActualRecordsCount equal to BusinessObjectList.Length. Iterate using
        /// the array's Length, and treat this count as a separate value sent by the service.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ApplicationProduct entry exposes its fields only through ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ApplicationProduct[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// ErrorCode is 0 when the element is missing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// IsError being false does not mean the list is non-null; check BusinessObjectList
        /// separately.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDeliveryMethodsZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfDeliveryMethodsZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// This is the same six-member result shape, listing DeliveryMethods entries.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A null list and a zero-length list are different cases: the first means the element was
        /// absent or nil, the second that it was present but empty.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public DeliveryMethods[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// A message that omits IsError deserializes as false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfItemHistoryMovementItemViewZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfItemHistoryMovementItemViewZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The result shape is repeated per element type because each one is its own data contract.
        /// A generic wrapper would need its contract Name to match these exact strings.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// ItemHistoryMovementItemView entries carry no typed members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ItemHistoryMovementItemView[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage stays null, not empty, when the element is absent, so string comparisons
        /// should handle null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfItemHistoryViewZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfItemHistoryViewZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps ItemHistoryView; it has the same members and default-on-absence
        /// behaviour as the other wrappers.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Guard against both null and empty before reading this list.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ItemHistoryView[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfItemHistoryZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfItemHistoryZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps ItemHistory.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ItemHistory[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is an opaque string to this class: it is neither parsed nor checked here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfItemTrackableNumberSaveResultsZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfItemTrackableNumberSaveResultsZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps ItemTrackableNumberSaveResults, the reply type for a trackable-number
        /// save.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Entries expose their fields only through ExtensionData, so save outcomes must be read
        /// from there or through added members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ItemTrackableNumberSaveResults[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// MetaData is null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductImageZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductImageZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps ProductImage entries.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each ProductImage keeps its content in ExtensionData; no image data is reachable through
        /// a typed property here.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductImage[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps Product entries.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An absent list is null, so a loop over it needs a null check first.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Product[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// IsError falls back to false on a missing element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfTrackableNumberEditZJqFUgk_P", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfTrackableNumberEditZJqFUgk_P : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This result wraps TrackableNumberEdit entries.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TrackableNumberEdit[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// ErrorMessage may be null even when IsError is true, since nothing here requires the
        /// message to be present.
        /// </summary>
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
        
        /// <summary>
        /// This result wraps plain int values rather than a data contract type.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// A null or empty list means no value was returned, which differs from {0}, an explicit
        /// zero. Reading BusinessObjectList[0] without checking the length throws on the empty
        /// case.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] BusinessObjectList { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// This wrapper has the same MetaData member as the others, null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="FrequentlyBoughtProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class FrequentlyBoughtProductSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// FrequentlyBoughtProductSearchParam declares no criteria members; a new instance
        /// serializes as an empty element.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemHistorySearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemHistorySearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemHistorySearchParam carries content only through ExtensionData filled by an earlier
        /// read.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemHistoryViewSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemHistoryViewSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemHistoryViewSearchParam is empty on the wire when newly constructed.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemTrackableNumberSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemTrackableNumberSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemTrackableNumberSaveParam has no typed members, so the numbers to save cannot be set
        /// through properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="NewArrivalsProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class NewArrivalsProductSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// NewArrivalsProductSearchParam serializes as an empty element in the .Stock namespace
        /// unless ExtensionData was populated.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductDeliverySearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductDeliverySearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductDeliverySearchParam has no typed criteria.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductImageSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductImageSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductImageSearchParam has no typed members; any product reference it carries lives in
        /// ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductPriceListSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductPriceListSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductPriceListSearchParam sends no criteria when newly built.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductSearchParam has no typed criteria members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSearchSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductSearchSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductSearchSearchParam is a separate contract from ProductSearchParam, with its own
        /// Name, so the two cannot be swapped.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductTaxRateandCostListSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductTaxRateandCostListSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The Name must keep the service's exact casing and spelling, since the serializer matches
        /// names case-sensitively.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="StockAvailabiltySearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class StockAvailabiltySearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The contract Name is matched character for character; the class name can change but the
        /// attribute's Name cannot.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="TrackablHistorySelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class TrackablHistorySelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// TrackablHistorySelectParam sends an empty element unless ExtensionData came from an
        /// earlier deserialization.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ApplicationProduct : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ApplicationProduct is the element type of the ApplicationProduct result list; its fields
        /// survive only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DeliveryMethods", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class DeliveryMethods : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DeliveryMethods entries are round-tripped intact but expose no typed fields.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemHistoryMovementItemView", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemHistoryMovementItemView : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemHistoryMovementItemView has no typed members.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemHistoryView", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemHistoryView : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemHistoryView keeps all of its received content in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemHistory", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemHistory : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemHistory fields are reachable only by adding data members that match the service's
        /// element names.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ItemTrackableNumberSaveResults", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ItemTrackableNumberSaveResults : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ItemTrackableNumberSaveResults exposes nothing through typed properties.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductImage", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class ProductImage : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductImage keeps whatever it receives in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Product", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class Product : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Product shares its contract namespace with the other .Stock types, so any added data
        /// member must use an element name that matches the service's.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="TrackableNumberEdit", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public partial class TrackableNumberEdit : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// TrackableNumberEdit is the element type of the TrackableNumberEdit result list, with its
        /// content held only in ExtensionData.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
