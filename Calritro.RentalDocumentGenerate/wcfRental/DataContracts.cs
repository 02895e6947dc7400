// Data contracts of the RentalService reference that this folder's files use and no file holds, written
// from their callers and the service contract: the members are those the callers read or set; the
// namespaces follow the sibling contracts (the suffix of each BusinessObjectOutOf... name marks its family).
namespace Calritro.RentalDocumentGenerate.wcfRental {

    /// <summary>
    /// Declares the wire contract Authentication in the Calritro.Business.Models namespace.
    /// DataContractSerializer matches XML to this class by that exact name and namespace pair, so
    /// changing either string, even in letter case, leaves the service unable to read the element.
    /// The CLR class name is not used on the wire because Name is given explicitly. A type of the
    /// same name in wcfExternalUtilityService is a separate CLR type, so an instance of one cannot
    /// be passed where the other is expected.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        /// <summary>
        /// DataContractSerializer fills this with any child elements it reads that match no
        /// DataMember here, and writes them back out when the same instance is serialized again.
        /// The property is not itself a data member, so it never appears as an element of its own.
        /// A newly constructed Authentication has it null and sends only the three properties
        /// below.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// No Name argument is given, so the property name is the element name; renaming the
        /// property renames the element, and the service would stop filling or reading it.
        /// IsRequired defaults to false, so if the element is absent on input the value stays null
        /// and no error is raised.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string UserName { get; set; }
        /// <summary>
        /// With no Order set, the serializer writes members in ordinal order of their names.
        /// Password therefore goes second, between DealerCode and UserName, whatever order the
        /// properties are declared in.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string Password { get; set; }
        /// <summary>
        /// Sorts first among the three ('D' &lt; 'P' &lt; 'U'), so it is the first child element
        /// written. On reading, an element met out of the expected order is not bound to its
        /// property. It is kept in ExtensionData instead, and this value stays null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string DealerCode { get; set; }
    }

    /// <summary>
    /// Sent as an operation parameter under the Rental namespace, while most result types nearby
    /// sit under Rental.Booking, so the two suffixes must not be swapped when copying attributes.
    /// It declares no DataMember properties. A new instance therefore serializes as an empty
    /// element, and an instance received earlier sends back only what ExtensionData captured.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AvailableProductSearchServiceParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class AvailableProductSearchServiceParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        /// <summary>
        /// This is the only member of the type. Any content the service sends for this contract
        /// lands here rather than in readable properties, so callers cannot inspect it without
        /// adding DataMember properties whose names match the service's elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item type of BusinessObjectList in
    /// BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8. Each list item is written as an
    /// element named AvailableProductServiceResult that uses this Rental.Booking contract, so the
    /// name and namespace here must agree with what the service emits, or the items will not be
    /// recognised.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AvailableProductServiceResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class AvailableProductServiceResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name keeps the spelling AvailbleProduct exactly. Because Name is set
    /// explicitly, the CLR class could be renamed without touching the wire, but correcting the
    /// spelling inside the Name string would break the match with the service.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AvailbleProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class AvailbleProduct : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item type for BookingProductActionSaveResult lists in the fmXGsXf8 wrapper. It
    /// has no data members, so a received item keeps all of its content only in ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BookingProductActionSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class BookingProductActionSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the result item for the quick-action save wrapper. It uses the Rental.Booking
    /// namespace, the same as the BookingQuickActionServiceSaveParam it pairs with by name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BookingQuickActionSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class BookingQuickActionSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This parameter contract is sent to the service. With only ExtensionData present, a freshly
    /// constructed instance carries no values, so an operation taking it receives an empty element
    /// unless the instance came back from an earlier response.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BookingQuickActionServiceSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class BookingQuickActionServiceSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item type of BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8. It lives
    /// under Rental.Booking, while ProductTrackableSearchParam, the similarly named search input
    /// further down, lives under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BookingTrackableSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class BookingTrackableSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the list item for BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8. Both the
    /// wrapper and this item must keep their exact names for the result to deserialize into these
    /// classes.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CalculatedProductPriceResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class CalculatedProductPriceResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Declared under the Common namespace rather than Rental, so it is one of the few contracts
    /// here whose namespace ends in .Common. Any copy of this attribute to a new type must keep
    /// that suffix if the service defines the type there.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerAddress", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustomerAddress : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name keeps the spelling CustoziableReportTemplate. It is under Common, and its
    /// wrapper carries the S1uKbDS_S suffix rather than fmXGsXf8 or N4ogI4lK, which is why that
    /// wrapper's Name string ends differently from its neighbours.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustoziableReportTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustoziableReportTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This supplier item is returned in BusinessObjectOutOfExternalSupplierfmXGsXf8 under
    /// Rental.Booking. Its search input, ExternalSupplierSearchParams, is declared under Rental, so
    /// the two namespaces differ even though the types belong together by name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ExternalSupplier", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class ExternalSupplier : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This search parameter for suppliers sits under the Rental namespace. It has no DataMember
    /// properties, so only ExtensionData content is ever sent.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ExternalSupplierSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ExternalSupplierSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the list item of the FreezeDepositPaymentDetails wrapper, declared under
    /// Rental.Booking. It holds no readable members, so callers can only count or forward the
    /// items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="FreezeDepositPaymentDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class FreezeDepositPaymentDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This booking search parameter is under Rental.Booking. As with the other parameter contracts
    /// that only have ExtensionData, a new instance sends an empty element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="GetRentalBookingSearchServiceParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class GetRentalBookingSearchServiceParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item of BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8 in the
    /// Rental.Booking namespace.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="PricePlanCalculateResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class PricePlanCalculateResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name keeps the spelling PricePlanPanalParam exactly, and it is declared under
    /// Rental. The Name string is what the serializer compares, so it must stay as written.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="PricePlanPanalParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class PricePlanPanalParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This availability query parameter is under Rental. The matching result wrapper,
    /// BusinessObjectOutOfProductAvailabilityN4ogI4lK, uses the N4ogI4lK suffix.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductAvailabilityParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductAvailabilityParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This product contract is under Rental. It declares no DataMember properties, so only
    /// ExtensionData travels with it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This parameter is for fetching product price plans under Rental. Its results come back as
    /// ProductPricePlanResult items inside the N4ogI4lK wrapper.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductPricePlanGetSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductPricePlanGetSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item type of BusinessObjectOutOfProductPricePlanResultN4ogI4lK. It shares the
    /// Rental namespace with its search parameter.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductPricePlanResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductPricePlanResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This setup search input is under Rental; the BM ending is part of the contract name and must
    /// be kept as written.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetupSearchParamBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductSetupSearchParamBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the item of BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK. The wrapper's
    /// Name places the suffix directly after the BM ending, with no separator.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductSetupSearchResultBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductSetupSearchResultBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This trackable search input is under Rental. Its result type, BookingTrackableSearchResult,
    /// is under Rental.Booking.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductTrackableSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ProductTrackableSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// A small reference contract under the base Calritro.Business.Models namespace, the same
    /// namespace as Authentication and all the BusinessObjectOutOf wrappers. It carries three data
    /// members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// On the wire the members come in ordinal order DataType, ID, Name, so ID is the second
        /// element. An int that is absent on input keeps its default of 0, and the serializer does
        /// not distinguish that from an explicit 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ID { get; set; }
        /// <summary>
        /// The element is named Name after the property. If it is missing from a response, this
        /// stays null and no error is raised.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string Name { get; set; }
        /// <summary>
        /// An int like ID. A received message that omits it leaves 0, which callers cannot tell
        /// apart from a real value of 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int DataType { get; set; }
    }

    /// <summary>
    /// The contract name keeps the spelling RentaDocumentPrintResult, without the l. This is the
    /// only contract in the file that carries printed document bytes as a named member. It is the
    /// item of BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentaDocumentPrintResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentaDocumentPrintResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A byte array data member is written by DataContractSerializer as base64 text in a single
        /// element. A missing element leaves it null, while an empty element gives an empty array,
        /// so callers should handle both before reading the length.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public byte[] DocumentData { get; set; }
    }

    /// <summary>
    /// This is the item of the RentalAgreementDeletedCounts wrapper under Rental. It has no
    /// readable members, so the counts its name refers to are not exposed as properties here.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalAgreementDeletedCounts", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalAgreementDeletedCounts : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This agreement list item is under Rental and is wrapped by
    /// BusinessObjectOutOfRentalAgreementListN4ogI4lK.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalAgreementList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalAgreementList : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name ends in lowercase params (RentalAgreementSearchparams). The serializer
    /// compares names case-sensitively, so this casing must not be normalised.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalAgreementSearchparams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalAgreementSearchparams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This audit record is under Rental.Booking and is returned in
    /// BusinessObjectOutOfRentalBookingAuditfmXGsXf8.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingAudit", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingAudit : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This audit search input is under Rental.Booking, the same namespace as the audit record it
    /// queries for.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingAuditSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingAuditSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is an action result declared under Common, while its search parameter
    /// RentalBookingCommonActionSearchParam is under Rental.Booking. Its wrapper uses the S1uKbDS_S
    /// suffix.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCommonActionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class RentalBookingCommonActionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This action search parameter is under Rental.Booking. Only ExtensionData is carried.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCommonActionSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingCommonActionSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This common data result is under Common, paired by name with
    /// RentalBookingCommonDataSearchParam under Rental.Booking. It is the item type of the
    /// S1uKbDS_S wrapper below.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCommonDataResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class RentalBookingCommonDataResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the search parameter for common booking data. A new instance sends an empty element,
    /// because no DataMember properties are declared.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCommonDataSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingCommonDataSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This card record is under Rental.Booking and is the item of
    /// BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8. It exposes no readable members, so any
    /// card data the service sends stays inside ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCustomerCard", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingCustomerCard : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This token search input is for customer cards under Rental.Booking. It declares no data
    /// members of its own.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCustomerCardTokenSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingCustomerCardTokenSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This financial record is under Rental. Its wrapper uses the N4ogI4lK suffix, unlike the
    /// fmXGsXf8 wrappers around most Rental.Booking items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingFinancial", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalBookingFinancial : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name ends in Parm and is under Rental.Booking, while its result
    /// RentalBookingFinancial sits under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingFinancialParm", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingFinancialParm : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This dispatch site contract is under Rental.Booking. The BM ending is part of its contract
    /// name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingProductDispatchSiteBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingProductDispatchSiteBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This booking save input is under Rental.Booking. Its result comes back as
    /// SaveRentalBookingResult inside the fmXGsXf8 wrapper.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is a second booking save contract, distinct on the wire from RentalBookingSaveParam
    /// because the names differ. The two are not interchangeable even though both carry only
    /// ExtensionData here.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingSaveParamsBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingSaveParamsBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This tax product contract is under Rental.Booking.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingTaxProductBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingTaxProductBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This travel detail contract is under Rental.Booking, with no data members declared.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingTravelDetailBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingTravelDetailBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This clear parameter is under Rental. It carries only ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalClearParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalClearParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This template contract is under Rental.Booking. It exposes one string member, and it appears
    /// as the item type of the TemplateContent array in RentalDocumentConfigurationResult.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalCustomizableReportTemplateModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalCustomizableReportTemplateModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A single string element. A missing element leaves null and an empty element gives an
        /// empty string, so code reading it must handle both.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string TemplateContent { get; set; }
    }

    /// <summary>
    /// This dashboard header result is under Rental. It carries only ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDashboardHeaderSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDashboardHeaderSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name ends in lowercase params, matching the spelling the serializer compares
    /// exactly.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDashboardHeaderSearchparams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDashboardHeaderSearchparams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This additional-document result is under Rental.Booking. It holds an array of
    /// RentalDocument, and it is the item type of
    /// BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8, so reaching the documents
    /// means going through two arrays: the wrapper list, then Documents.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocAdditionalDocumentResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocAdditionalDocumentResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// The Documents element is in this type's Rental.Booking namespace, while each item uses
        /// the RentalDocument contract declared under Rental. A missing Documents element leaves
        /// null rather than an empty array, so callers need a null check before looping.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocument[] Documents { get; set; }
    }

    /// <summary>
    /// The contract name keeps the spelling Addtional, which differs from the Additional in its
    /// result type's name. Each spelling must stay as written in its own Name string.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocAddtionalDocumentSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocAddtionalDocumentSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A single string rather than an array of ids. Its format is whatever the caller builds,
        /// because this type neither splits nor checks it. An unset value goes out as null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string RentalDetailIDs { get; set; }
    }

    /// <summary>
    /// This print detail result is under Rental.Booking and is wrapped by
    /// BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocPrintCommonDetailResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocPrintCommonDetailResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is the search input for common print details. A new instance sends only an empty
    /// element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocPrintCommonDetailSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocPrintCommonDetailSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This document contract is under Rental. It is used both as the item of
    /// BusinessObjectOutOfRentalDocumentN4ogI4lK and as the item of the Documents array in
    /// RentalDocAdditionalDocumentResult, so any change here affects both results.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocument", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDocument : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Typed as a byte array, so the serializer writes and reads it as base64 text whatever its
        /// name suggests. Null when the element is absent; empty when the element is present but
        /// has no content.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public byte[] RentalDocumentPath { get; set; }
    }

    /// <summary>
    /// Each instance is one row of the mapping list in
    /// RentalDocumentConfigurationResult.MappingDetails. Its six members are serialized in ordinal
    /// name order, which here matches their declaration order.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentConfigurationMapModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocumentConfigurationMapModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// An int defaulting to 0 when absent. Like every member here, its element name is the
        /// property name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int CustomizableDataMappingId { get; set; }
        /// <summary>
        /// The same property name appears on RentalDocumentConfigurationSearchParam. The two are
        /// separate members of separate contracts, and nothing in these types copies one to the
        /// other.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int CustomizableReportTypeId { get; set; }
        /// <summary>
        /// Declared as an int, so the service must send an integer value for it; a non-numeric
        /// value fails deserialization of the whole response.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int DataColumn { get; set; }
        /// <summary>
        /// A string that stays null if the service omits it. Any code that uses it as a search key
        /// must handle null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string ReplaceTag { get; set; }
        /// <summary>
        /// The property keeps the spelling TabelIndex, and since no Name is set that spelling is
        /// also the element name. Correcting it in code would make the serializer stop filling it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int TabelIndex { get; set; }
        /// <summary>
        /// Sorts last ordinally among the six members ('T','a','g' after 'T','a','b' of
        /// TabelIndex), so it is the final element of each mapping row.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string TagParent { get; set; }
    }

    /// <summary>
    /// This is the configuration result under Rental.Booking. It returns two arrays, mapping rows
    /// and template contents, as siblings. It is the item type of the fmXGsXf8 configuration
    /// wrapper, so one wrapper item holds both arrays.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentConfigurationResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocumentConfigurationResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Written before TemplateContent because 'M' sorts before 'T'. Null if the service omits
        /// the element, empty if it sends an empty one.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocumentConfigurationMapModel[] MappingDetails { get; set; }
        /// <summary>
        /// An array property that shares its name with the string property inside its item type.
        /// Reading the text of the first template is therefore TemplateContent[0].TemplateContent,
        /// after checking that the array is non-null and non-empty.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalCustomizableReportTemplateModel[] TemplateContent { get; set; }
    }

    /// <summary>
    /// This is the search input for document configuration. It is the only Rental.Booking parameter
    /// in this file that declares readable members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentConfigurationSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocumentConfigurationSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Sent even when left at 0, because value-type members are always emitted. A caller that
        /// forgets to set it therefore asks for id 0 rather than omitting the filter.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int CustomizableReportTypeId { get; set; }
        /// <summary>
        /// Written after CustomizableReportTypeId because 'R' sorts after 'C'. An unset value is
        /// sent as 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int RentalBookingId { get; set; }
    }

    /// <summary>
    /// This print request parameter is under Rental.Booking. Its six members go on the wire in
    /// ordinal order DetailIDs, EmployeeId, PaymentId, RentalBookingId, RentalDocTypeId, bReprint;
    /// the lowercase b sorts after every uppercase letter, so bReprint comes last.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentPrintSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalDocumentPrintSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Always serialized, so leaving it unset sends 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int RentalBookingId { get; set; }
        /// <summary>
        /// An int sent alongside RentalBookingId. As with every int member here, 0 goes out when it
        /// is not assigned.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int RentalDocTypeId { get; set; }
        /// <summary>
        /// Defaults to 0 when not assigned. Because ints are always written, there is no way to
        /// send no value other than 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int PaymentId { get; set; }
        /// <summary>
        /// Always written as true or false, false if never set. It is the last element of this
        /// contract because of the ordinal sort.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public bool bReprint { get; set; }
        /// <summary>
        /// An int that defaults to 0. It is emitted second, after DetailIDs.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int EmployeeId { get; set; }
        /// <summary>
        /// A single string and the first element written. It goes out null if unset, and its
        /// content is not parsed or checked by this type.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string DetailIDs { get; set; }
    }

    /// <summary>
    /// This document save input is under Rental and carries only ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentSaveParamsBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDocumentSaveParamsBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This document search input is under Rental, with no DataMember properties.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalDocumentSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This email template item is under Rental and is wrapped by
    /// BusinessObjectOutOfRentalEmailTemplateN4ogI4lK. Its name is unrelated on the wire to the
    /// email template types in wcfExternalUtilityService.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalEmailTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalEmailTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This file search input is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalFileSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalFileSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This list item is under Rental and is returned in BusinessObjectOutOfRentalListN4ogI4lK.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalList", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalList : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This print save input is under Rental. Its result type, RentalOrderDocumentPrintSaveResult,
    /// is under Common.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalOrderDocumentPrintSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalOrderDocumentPrintSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This print save result is under Common and is the item of the S1uKbDS_S wrapper for this
    /// contract.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalOrderDocumentPrintSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class RentalOrderDocumentPrintSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This product contract is under Rental and is the item of
    /// BusinessObjectOutOfRentalProductN4ogI4lK.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProduct : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This allocation result is under Rental.Booking, while its input
    /// RentalProductAllocateServiceParam is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductAllocateResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalProductAllocateResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This allocation input is under Rental. It carries only ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductAllocateServiceParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductAllocateServiceParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This product attribute contract is under Rental. The BM ending is part of the contract name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductAttributeBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductAttributeBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This is a second product attribute contract under Rental, distinct on the wire from
    /// RentalProductAttributeBM by name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductAttributeServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductAttributeServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The contract name keeps the mixed casing PaRam, which the serializer compares exactly.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductPaRam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductPaRam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This price rule contract is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductPriceRuleBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductPriceRuleBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This country-level price rule contract is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductPriceRuleCountryServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductPriceRuleCountryServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This price rule service model is under Rental, separate from RentalProductPriceRuleBM on the
    /// wire.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductPriceRuleServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductPriceRuleServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This return site contract is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductReturnSiteLocationBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductReturnSiteLocationBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This validation result is under Rental and is wrapped by
    /// BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductSetupValidationResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductSetupValidationResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This summary item is under Rental. Its input contract name ends in Parm.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductSummary", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductSummary : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This summary input is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalProductSummaryParm", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalProductSummaryParm : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This setup item is under Rental and is wrapped by BusinessObjectOutOfRentalSetupN4ogI4lK.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalSetup", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalSetup : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This setup input is under Rental.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalSetupParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalSetupParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This booking save result is under Rental.Booking and is the item of the fmXGsXf8 wrapper.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="SaveRentalBookingResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class SaveRentalBookingResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This document save result is under Rental and is the item of the N4ogI4lK wrapper.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="SaveRentalDocumentResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class SaveRentalDocumentResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// This validation input is under Rental. The BM ending is part of the contract name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ValidationRentalProductParamBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class ValidationRentalProductParamBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The result envelope for available products. Every BusinessObjectOutOf class in this file has
    /// the same six members in the base Models namespace and differs only in the item type of
    /// BusinessObjectList and in the Name string. Nothing in these types ties IsError, ErrorCode,
    /// ErrorMessage or the list together; each is filled independently from its own element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfAvailableProductServiceResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Written first of the six because the members sort ordinally as ActualRecordsCount,
        /// BusinessObjectList, ErrorCode, ErrorMessage, IsError, MetaData. It is an int of its own
        /// and is not computed from the array length, so the two can differ.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// Null if the element is missing and empty if it is present with no items. Callers should
        /// check for null before indexing, even when IsError is false.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public AvailableProductServiceResult[] BusinessObjectList { get; set; }
        /// <summary>
        /// An int defaulting to 0 if the service omits it, so 0 alone does not show that the
        /// element was sent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        /// <summary>
        /// Null when absent. It is a plain string, and nothing in this type sets it from ErrorCode.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        /// <summary>
        /// Defaults to false when the element is missing, so an envelope with no IsError element
        /// reads as not an error.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        /// <summary>
        /// A free-form string member, null when not sent, and the last element of the envelope.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for booking product action saves, with items of type
    /// BookingProductActionSaveResult under Rental.Booking.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfBookingProductActionSaveResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public BookingProductActionSaveResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for quick-action saves. Its list holds BookingQuickActionSaveResult items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfBookingQuickActionSaveResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public BookingQuickActionSaveResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for trackable search results. Its items come from the Rental.Booking
    /// namespace while the envelope itself stays in the base Models namespace.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfBookingTrackableSearchResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public BookingTrackableSearchResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for price calculation results. It uses the fmXGsXf8 suffix like the other
    /// wrappers whose items are under Rental.Booking.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCalculatedProductPriceResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CalculatedProductPriceResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope's items are CustoziableReportTemplate from the Common namespace. Its Name ends
    /// in S1uKbDS_S, an underscore-bearing suffix that must be copied exactly.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CustoziableReportTemplate[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for external suppliers. A failed call that still returns the envelope
    /// leaves BusinessObjectList possibly null.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfExternalSupplierfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfExternalSupplierfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ExternalSupplier[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for freeze deposit payment details.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfFreezeDepositPaymentDetailsfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public FreezeDepositPaymentDetails[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for price plan calculation results.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfPricePlanCalculateResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public PricePlanCalculateResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope's item type is ProductAvailability. It carries the N4ogI4lK suffix used by the
    /// wrappers around Rental-namespace items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductAvailabilityN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfProductAvailabilityN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ProductAvailability[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductPricePlanResultN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfProductPricePlanResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ProductPricePlanResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfProductSetupSearchResultBMN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ProductSetupSearchResultBM[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope carries RentaDocumentPrintResult items. The bytes of a printed document sit in
    /// BusinessObjectList[i].DocumentData, so reading them needs a non-null list, an index within
    /// range, and a non-null byte array.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentaDocumentPrintResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalAgreementDeletedCountsN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalAgreementDeletedCounts[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalAgreementListN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalAgreementListN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalAgreementList[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingAuditfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingAuditfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingAudit[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingCommonActionResultS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingCommonActionResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingCommonDataResultS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingCommonDataResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingCustomerCardfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingCustomerCard[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingFinancialN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingFinancialN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingFinancial[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingOrderServiceModelfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingOrderServiceModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalBookingPaymentSaveResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalBookingPaymentSaveResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDashboardSearchResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDashboardSearchResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope nests arrays. Each item is a RentalDocAdditionalDocumentResult whose Documents
    /// array holds RentalDocument items, so reaching one document's bytes takes two index steps and
    /// a null check at each level.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDocAdditionalDocumentResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocAdditionalDocumentResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocPrintCommonDetailResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for document configuration. Each item carries both MappingDetails and
    /// TemplateContent arrays, so a caller typically reads item 0 of BusinessObjectList and then
    /// both arrays from it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocumentConfigurationResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds RentalDocument items directly, unlike the additional-document envelope,
    /// which nests them one level deeper.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalDocumentN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalDocumentN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalDocument[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalEmailTemplateN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalEmailTemplateN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalEmailTemplate[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalListN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalListN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalList[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for print save results from the Common namespace. It uses the S1uKbDS_S
    /// suffix.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalOrderDocumentPrintSaveResultS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalOrderDocumentPrintSaveResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalProductAllocateResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalProductAllocateResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalProductN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalProductN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalProduct[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalProductSaveResultN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalProductSaveResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalProductSaveResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalProductSetupValidationResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalProductSetupValidationResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalProductSummaryN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalProductSummaryN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalProductSummary[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalSettingsN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalSettingsN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalSettings[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalSetupN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalSetupN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalSetup[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfSaveRentalBookingResultfmXGsXf8 : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public SaveRentalBookingResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope is for document save results, with the N4ogI4lK suffix.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfSaveRentalDocumentResultN4ogI4lK : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public SaveRentalDocumentResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// An envelope whose list holds plain ints. The type name BusinessObjectOutOfint has no suffix,
    /// because the item is a primitive rather than a contract from this file. A same-named class
    /// exists in wcfExternalUtilityService, but the two are separate CLR types.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// An int array is serialized with the serializer's built-in array contract for int, so the
        /// items are plain int elements and no contract from this file is involved. It is null if
        /// the element is missing.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// An envelope whose list holds strings. Like the int form it has no suffix. It is distinct at
    /// compile time from the BusinessObjectOutOfstring returned by GetEmailDynamicData in
    /// wcfExternalUtilityService, even though both use the same contract name and namespace.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfstring", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfstring : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// Each item is a string element that can be null. An empty list and a missing list are
        /// different values here, an empty array versus null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }
}
