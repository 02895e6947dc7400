// Data contracts of the wcfSale service reference that its client names and no file held, written from the
// service contract and the callers: members where a caller uses them, else the contract alone (unknown members
// are kept in ExtensionData). Wrapper results (BusinessObjectOutOf...) carry the service's common result shape.
namespace Calritro.APP.Utility.wcfSale {
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Address : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The DataContractSerializer fills this when an incoming Address holds elements the class
        /// has no member for, and writes them back when that same instance is serialized again.
        /// Address declares no DataMember, so every child element it receives is kept here. An
        /// Address built with new leaves this null and is written with no child elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="AddressVerification", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class AddressVerification : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// AddressVerification also declares no members, so all of its received content sits here.
        /// That content is sent back only by reserializing the instance that was read. A new
        /// AddressVerification goes out empty.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Keeps any Authentication elements the service contract defines beyond the three members
        /// below, so they survive a read-and-resend instead of being dropped.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// No Order is set, so the serializer writes members alphabetically, not in declaration
        /// order: these three go out as DealerCode, Password, UserName. Renaming a property changes
        /// both its element name and that position, and the service would no longer bind it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName { get; set; }
        
        /// <summary>
        /// EmitDefaultValue is left at its default of true. A null here is therefore written as a
        /// nil element rather than omitted, and the same holds for UserName and DealerCode.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password { get; set; }
        
        /// <summary>
        /// An empty string and null differ on the wire: the first is sent as an empty element and
        /// the second as a nil one, so the service can tell them apart.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DealerCode { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleOrderDetailProduct", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleOrderDetailProduct : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleOrderDetailProduct has no declared members, so its data is reachable only through
        /// this property. The serializer fills it on read, and a locally built instance has nothing
        /// in it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleSaveParam declares no members. Whatever the service sent for it is held here, and
        /// that is all that is written when the instance is sent back.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// With no declared members, a B2BSaleSearchParam created in client code serializes with no
        /// child elements; this property is the whole of its content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleSelectParam follows the same pattern: deserialization fills ExtensionData, and
        /// serializing that same instance replays it.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BankAccount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class BankAccount : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// BankAccount keeps all received content here. An instance constructed in client code
        /// therefore has no child elements on the wire.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BProofDocumentM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BProofDocumentM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Elements of this result that match none of the six members below land here and are
        /// replayed if the object is serialized again.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The six members are declared in alphabetical order, which is also the order the
        /// serializer writes and expects. An element arriving out of that order is not bound to its
        /// member. A new member must be placed by its name: one called Count would fall between
        /// BusinessObjectList and ErrorCode, not at the end. ActualRecordsCount reads 0 when
        /// absent, and nothing here ties it to BusinessObjectList.Length, so each is read as sent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An absent element leaves this null, while an empty list element gives a zero-length
        /// array. Callers need to handle both cases before indexing. The items are
        /// B2BProofDocument, whose content is reached through each item's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BProofDocument[] BusinessObjectList { get; set; }
        
        /// <summary>
        /// Reads 0 when the element is absent, because the member is not marked IsRequired and the
        /// auto-property keeps its default.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode { get; set; }
        
        /// <summary>
        /// Null when the element is absent or sent as nil.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage { get; set; }
        
        /// <summary>
        /// Defaults to false when absent. IsError, ErrorCode and ErrorMessage are separate members
        /// read as sent, and no code here checks that they agree.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError { get; set; }
        
        /// <summary>
        /// A plain string that this class passes through as received without parsing it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BSaleAdditionalCommissionM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BSaleAdditionalCommissionM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper has the same six-member shape as the B2BProofDocument one. The contract
        /// Name, suffix included, must match the service's exactly, because the serializer matches
        /// types by Name and Namespace together.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each item is a B2BSaleAdditionalCommission, which has no declared members, so item
        /// content is reached through each item's own ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleAdditionalCommission[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BSaleOrderDetailM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BSaleOrderDetailM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper's Namespace is the Models one, while its items' contract is resolved in its
        /// own namespace. Each contract is matched within its own namespace, so the two namespaces
        /// are not interchangeable.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// An absent list leaves null and an empty one gives a zero-length array, exactly as in the
        /// other wrappers.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderDetail[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BSaleOrderM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BSaleOrderM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The wrapper uses the Models namespace, while its item type B2BSaleOrder uses
        /// Models.Sale. Each is matched within its own namespace, so moving either one to the other
        /// namespace breaks deserialization.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are B2BSaleOrder instances. B2BSaleOrder declares no members, so everything
        /// read for an item stays in that item's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrder[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BSaleOrderNavigationM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfB2BSaleOrderNavigationM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper follows the same alphabetical member order as the others. Reordering the
        /// declarations does not change the wire order, but renaming a member does.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are B2BSaleOrderNavigation, another member-less contract whose data lives in
        /// each item's ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BSaleOrderNavigation[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfKitFundAndCashBackInfoM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfKitFundAndCashBackInfoM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The Name, suffix included, is copied as the service defines it; any change to it stops
        /// the serializer from recognising the result.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// KitFundAndCashBackInfo items arrive with all content in their ExtensionData, since the
        /// type declares no members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public KitFundAndCashBackInfo[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfProductCommissionResultpgt4QQUI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfProductCommissionResultpgt4QQUI : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This Name ends in a different suffix from the other object wrappers. It is taken as the
        /// service defines it, and altering it breaks the match.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are ProductCommissionResult, which has no declared members, so each item's
        /// data is held in its ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductCommissionResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSaleOrderM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfSaleOrderM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// The same six members and defaults apply here: 0 for the counts and codes, false for
        /// IsError, and null for the strings and the list when absent.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// SaleOrder is declared directly as the item type here. Its listing among ModelBase's
        /// known types also lets it stand in where a ModelBase is declared.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public SaleOrder[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSaleStockAllocateResultM4IKnpqj", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfSaleStockAllocateResultM4IKnpqj : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper follows the same shape and ordering rules as the other BusinessObjectOutOf
        /// types.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// The items are SaleStockAllocateResult, which declares no members, so each item's content
        /// sits in its ExtensionData.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public SaleStockAllocateResult[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfbase64Binary", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfbase64Binary : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper carries raw byte arrays instead of objects. Its Name uses the XML schema
        /// type name rather than a hashed suffix.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each inner array is written as one base64Binary element. For example, a list of a 3-byte
        /// array and a 0-byte array gives two elements, the second empty, while a null inner array
        /// is written as nil. An absent list leaves the outer array null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[][] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfboolean", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfboolean : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper carries plain bool values rather than objects.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Each bool becomes one element. For example, [true, false] is written as two elements
        /// holding true and false, and an absent list leaves null rather than an empty array.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfstring", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public partial class BusinessObjectOutOfstring : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// This wrapper carries strings rather than objects.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount { get; set; }
        
        /// <summary>
        /// Entries can themselves be null: a nil item element is read as a null string inside the
        /// array, so callers iterating the items need to allow for null entries as well as a null
        /// array.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string[] BusinessObjectList { get; set; }
        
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
    [System.Runtime.Serialization.DataContractAttribute(Name="Company", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Company : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Company declares no members; received content is kept here and a new Company is written
        /// empty.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Connection", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Connection : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Connection likewise keeps all of its received elements here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Contact", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Contact : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Contact has no declared members, so this property is the only holder of its content.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ContactCommunication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class ContactCommunication : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ContactCommunication content received from the service is kept here and replayed only
        /// when the same instance is serialized.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerDealCommission", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class CustomerDealCommission : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// CustomerDealCommission declares no members, so a locally created instance serializes
        /// with no child elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="DeliveryInfo", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class DeliveryInfo : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// DeliveryInfo keeps all of its received elements here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Despatch", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Despatch : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Despatch follows the same member-less pattern; anything read for it sits in this
        /// property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="InvoiceDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class InvoiceDetail : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// InvoiceDetail's received content is held here, since the class declares no DataMember.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Customer))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(CustomerOpportunity))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Invoice))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(PaymentCard))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(PaymentVoucher))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(Proof))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(ProofFieldValue))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(PurchaseOrder))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(SaleOrder))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(SupplierReturn))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(SupplierReturnDetails))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(SupplierReturnItem))]
    [System.Runtime.Serialization.KnownTypeAttribute(typeof(UserLogin))]
    public partial class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Because the extension data sits on the base class, it also captures unknown elements for
        /// each known derived type listed above. Those derived types need not implement
        /// IExtensibleDataObject themselves.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The base members are written before any member of a derived type, and among themselves
        /// in alphabetical order, which matches their declaration order here. An absent CreatedDate
        /// reads as DateTime.MinValue.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate { get; set; }
        
        /// <summary>
        /// Reads 0 when absent, like the other int and long members of this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CreatedUserID { get; set; }
        
        /// <summary>
        /// Reads DateTime.MinValue when absent, the same as CreatedDate.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastUpdatedDate { get; set; }
        
        /// <summary>
        /// An int like CreatedUserID, whose type must match the service schema for the element to
        /// bind.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LastUpdatedUserID { get; set; }
        
        /// <summary>
        /// Null when absent. When present, its DataType, ID and Name are read as ReferenceData
        /// defines them below.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ModelType { get; set; }
        
        /// <summary>
        /// A long rather than an int, so identifiers above int.MaxValue, such as 3000000000, are
        /// carried without overflow.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long ObjectID { get; set; }
        
        /// <summary>
        /// Serialized under ObjectState's own contract. A missing element leaves the property at
        /// its type's default.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ObjectState ObjectState { get; set; }
        
        /// <summary>
        /// A long, like ObjectID, while OwnerTypeID beside it is an int.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public long OwnerID { get; set; }
        
        /// <summary>
        /// Defaults to 0 when the element is absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerTypeID { get; set; }
        
        /// <summary>
        /// Shares the ReferenceData contract with ModelType, so both carry the same three fields
        /// and are each null when absent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Status { get; set; }
        
        /// <summary>
        /// The last base member alphabetically, and so the last one written before a derived type's
        /// own members.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID { get; set; }
        
        /// <summary>
        /// The event is part of INotifyPropertyChanged. The auto-properties above do not raise it,
        /// so a notification happens only when RaisePropertyChanged is called.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Derived partial declarations can call this from their property setters to notify bound
        /// listeners of a change to the named property.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // The delegate is read into a local so that a handler unsubscribing on another thread
            // between the null check and the call cannot make the invocation throw.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // The delegate is null when nobody has subscribed, in which case nothing is raised.
            if ((propertyChanged != null)) {
                // The sender is this instance, and the argument carries the given property name
                // unchanged, including null or an empty string if one is passed.
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Payment", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Payment : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Payment declares no members, so all of its received content is kept here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="PaymentTerm", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class PaymentTerm : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// PaymentTerm keeps its received elements here and is written empty when created in client
        /// code.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Product", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Product : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Product has no declared members; this property is the only holder of its data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductAgreedCommissionSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class ProductAgreedCommissionSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductAgreedCommissionSearchParams declares no members, so an instance built locally
        /// sends no criteria elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ReferenceData is in the Models.Common namespace, unlike the Sale contracts, and the
        /// serializer matches it there. Unknown elements are kept here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        
        /// <summary>
        /// The wire order is DataType, ID, Name, which is alphabetical and matches the
        /// declarations. An absent DataType reads 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DataType { get; set; }
        
        /// <summary>
        /// Reads 0 when absent, so a ReferenceData received without an ID cannot be told apart from
        /// one whose ID is 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ID { get; set; }
        
        /// <summary>
        /// Null when absent or nil.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleOrderDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class SaleOrderDetail : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// SaleOrderDetail declares no members, so its content is kept entirely in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class SaleSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// SaleSearchParam has no declared members; a locally built one is sent with no child
        /// elements.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class SaleSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// SaleSelectParam keeps whatever the service sent for it here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleStockAllocateRequest", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class SaleStockAllocateRequest : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// SaleStockAllocateRequest declares no members, so only content previously read into this
        /// property is written out.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Site", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Site : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Site keeps all of its received elements here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Supplier", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class Supplier : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// Supplier has no declared members; its data lives only in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="WelcomeLetterSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class WelcomeLetterSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// WelcomeLetterSearchParam is written with no child elements unless this property was
        /// filled by an earlier read.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BProofDocument", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BProofDocument : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BProofDocument items in the proof-document wrapper keep their content here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleAdditionalCommission", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleAdditionalCommission : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleAdditionalCommission items keep all of their received elements in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleOrder", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleOrder : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleOrder declares no members, so each order's data is held here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BSaleOrderNavigation", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class B2BSaleOrderNavigation : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// B2BSaleOrderNavigation content is kept here and replayed on reserialization of the same
        /// instance.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="KitFundAndCashBackInfo", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class KitFundAndCashBackInfo : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// KitFundAndCashBackInfo keeps its received elements here.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProductCommissionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class ProductCommissionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// ProductCommissionResult has no declared members; all of its data sits in this property.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="SaleStockAllocateResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sale")]
    public partial class SaleStockAllocateResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        
        /// <summary>
        /// SaleStockAllocateResult items keep their content here, as do the other member-less item
        /// types.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }
}
