// Data contracts of the UtilityService reference that this folder's files use and no file holds, written
// from their callers and the service contract: the members are those the callers read or set; the
// namespaces follow the sibling contracts (the suffix of each BusinessObjectOutOf... name marks its family).
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {

    /// <summary>
    /// ObjectState travels by member name, not by number. No EnumMemberAttribute here sets a Value,
    /// so the message holds the text NONE, NEW, MODIFY or DELETE, and the integers stay on this
    /// side. Renaming a member changes what is sent and accepted, while renumbering one does not.
    /// When the serializer reads a name other than these four, deserialization fails with a
    /// SerializationException instead of falling back to a default.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectState", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public enum ObjectState : int {
        /// <summary>
        /// Zero is the default of every ObjectState variable and array slot. A field of this type
        /// that is never assigned therefore holds NONE and is written as NONE.
        /// </summary>
        [System.Runtime.Serialization.EnumMemberAttribute()] NONE = 0,
        /// <summary>
        /// NEW, MODIFY and DELETE are matched by their exact text. A reply written in another case,
        /// such as New, does not map to this member.
        /// </summary>
        [System.Runtime.Serialization.EnumMemberAttribute()] NEW = 1,
        [System.Runtime.Serialization.EnumMemberAttribute()] MODIFY = 2,
        /// <summary>
        /// DELETE is the last member in the contract. A value cast from an integer outside 0 to 3,
        /// such as (ObjectState)4, has no EnumMember entry and cannot be serialized, so sending it
        /// fails rather than putting a bare number on the wire.
        /// </summary>
        [System.Runtime.Serialization.EnumMemberAttribute()] DELETE = 3,
    }

    /// <summary>
    /// Address adds no members and no ExtensionData of its own. The attribute fixes its contract
    /// Name and Namespace, and anything it carries comes from what ModelBase declares. No envelope
    /// in this file lists it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Address", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Address : ModelBase {
    }

    /// <summary>
    /// AgreementTemplateResult declares no data members, so the serializer puts every child element
    /// the service sends for it into ExtensionData. Code can pass such an object on or send it
    /// back, but cannot read single fields from it. It is the element type of
    /// BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AgreementTemplateResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class AgreementTemplateResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        /// <summary>
        /// ExtensionData has no DataMember attribute because the serializer fills and writes it
        /// through IExtensibleDataObject. On a newly constructed instance it is null, so the object
        /// serializes as an empty element. On an instance received from the service it holds the
        /// elements that were read, and they are written back out unless the serializer is set to
        /// ignore extension data.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Application is the element type of BusinessObjectOutOfApplicationS1uKbDS_S. Items in that
    /// envelope's list are matched against the Name and Namespace given here, which sit in the
    /// Models.Common family while the envelope sits in Models. Changing either string means the
    /// item elements the service writes no longer match this type.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Application", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Application : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ApplicationChannelSetting is the item type of
    /// BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S. Like the other member-less contracts
    /// here, all of its content lives in ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationChannelSetting", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class ApplicationChannelSetting : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ApplicationDataSetUpSearchParam is in the SearchParams namespace and has no data members. An
    /// instance made locally therefore serializes as an empty element. Whatever it sends can only
    /// come from ExtensionData kept from an instance that was received earlier.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationDataSetUpSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class ApplicationDataSetUpSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ApplicationSearchParam follows the same pattern. A new instance carries nothing, and no
    /// envelope in this file returns it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ApplicationSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class ApplicationSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// AppointmentStatusModel is the item type of
    /// BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S. Its fields can be reached only through
    /// ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AppointmentStatusModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class AppointmentStatusModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Authentication is the only contract here besides ReferenceData that declares named members.
    /// Since no DataMember sets an Order, the serializer writes them alphabetically as DealerCode,
    /// Password, UserName, whatever their order in the source. No member is marked IsRequired, so a
    /// reply without one of them leaves that property null instead of failing.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// UserName is null on a new instance. Because EmitDefaultValue is left at its default, a
        /// null member is still written, as a nil element.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string UserName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Password { get; set; }
        /// <summary>
        /// No Name is set on these attributes, so the property name is the wire name. Renaming
        /// DealerCode in code renames the element the service expects.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string DealerCode { get; set; }
    }

    /// <summary>
    /// CacheItemModel is the only type here in the ApplicationDataSetUp namespace. It is the item
    /// type of BusinessObjectOutOfCacheItemModel_Pj1cVbjE.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CacheItemModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ApplicationDataSetUp")]
    public class CacheItemModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ConnectionCategoryNetworkServiceProvider belongs to the Connection namespace. It is the item
    /// type of BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionCategoryNetworkServiceProvider", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Connection")]
    public class ConnectionCategoryNetworkServiceProvider : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ConnectionDurationSearchParams is a SearchParams contract with no members. The matching
    /// envelope, BusinessObjectOutOfConnectionDurationS1uKbDS_S, lists ConnectionDuration items,
    /// not this type.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDurationSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class ConnectionDurationSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustomerData is a Models.Common contract that no envelope here wraps. It can only be passed
    /// around as a whole through its ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustomerData : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustomerSearchParams has no members of its own, so a fresh instance sends an empty element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomerSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class CustomerSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustomizableReportTemplateDetail is the item type of
    /// BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S. The Name string is compared
    /// character for character, spelling included.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomizableReportTemplateDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustomizableReportTemplateDetail : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustoziableReportTemplate is the item type of
    /// BusinessObjectOutOfCustoziableReportTemplateS1uKbDS_S. Keep its Name exactly as written, or
    /// the items will not bind.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustoziableReportTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustoziableReportTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustoziableReportTemplateComplex is a separate contract from CustoziableReportTemplate, with
    /// its own envelope, BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S. One cannot
    /// stand in for the other on the wire.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustoziableReportTemplateComplex", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class CustoziableReportTemplateComplex : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// CustoziableReportTemplateSearchParams is a SearchParams contract with no members. A new
    /// instance carries no criteria.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CustoziableReportTemplateSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class CustoziableReportTemplateSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// DashBoardCampainGetNextProspectToCall belongs to the DashBoard namespace. No envelope in
    /// this file returns it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardCampainGetNextProspectToCall", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class DashBoardCampainGetNextProspectToCall : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// DashBoardCampainProspect is the item type of
    /// BusinessObjectOutOfDashBoardCampainProspectgTURdkBP. Like the other DashBoard items, its
    /// envelope's Name ends in gTURdkBP.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardCampainProspect", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class DashBoardCampainProspect : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// DashBoardNotificationModel is the item type of
    /// BusinessObjectOutOfDashBoardNotificationModelgTURdkBP.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardNotificationModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class DashBoardNotificationModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// DashBoardNotificationModelDetailItem has its own envelope,
    /// BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP. Nothing here nests it
    /// inside DashBoardNotificationModel.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="DashBoardNotificationModelDetailItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class DashBoardNotificationModelDetailItem : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// EmailActionResult is a DashBoard contract and the item type of
    /// BusinessObjectOutOfEmailActionResultgTURdkBP.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailActionResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class EmailActionResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// EmailDetails sits in Models.Common, unlike the DashBoard email types around it. It is the
    /// item type of BusinessObjectOutOfEmailDetailsS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class EmailDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// EmailListItem is a DashBoard contract. The email list envelope in this file carries
    /// EmailListReturnModel items, not this type.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailListItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class EmailListItem : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// EmailSaveModel is in the DashBoard namespace, yet its envelope,
    /// BusinessObjectOutOfEmailSaveModelS1uKbDS_S, ends in the same suffix as the Common family.
    /// Each Name string is used as written.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailSaveModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class EmailSaveModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// EmployeeEnityData is the item type of BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S. Its
    /// Name is matched exactly as spelled.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmployeeEnityData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class EmployeeEnityData : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// IntergrationServiceModel is the item type of
    /// BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="IntergrationServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class IntergrationServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Language derives from ModelBase and declares nothing itself. It is the item type of
    /// BusinessObjectOutOfLanguageS1uKbDS_S, so what each list item holds is what ModelBase
    /// declares.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Language", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Language : ModelBase {
    }

    /// <summary>
    /// LanguageSearchParams has no members, so a new instance sends an empty element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="LanguageSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class LanguageSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Network derives from ModelBase with no members of its own. It is the item type of
    /// BusinessObjectOutOfNetworkS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Network", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Network : ModelBase {
    }

    /// <summary>
    /// NetworkSetupSearchParam is a SearchParams contract with only ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="NetworkSetupSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class NetworkSetupSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// NotificationSearchParams is a SearchParams contract with only ExtensionData. A fresh
    /// instance carries nothing.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="NotificationSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class NotificationSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ObjectNavigSearchParam is matched by its Name as written. It has no members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ObjectNavigSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class ObjectNavigSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// PricebookProductCommissionSearchParams is a SearchParams contract with no members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="PricebookProductCommissionSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class PricebookProductCommissionSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// QueryResultExportSearchParamBM is a SearchParams contract with no members. Its Name,
    /// including the trailing BM, is the wire name.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryResultExportSearchParamBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class QueryResultExportSearchParamBM : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ReferenceData is in the Models namespace and is the item type of
    /// BusinessObjectOutOfReferenceDataS1uKbDS_S. The serializer orders its members alphabetically,
    /// so they appear on the wire as DataType, ID, Name. Members the service adds beyond these
    /// three are kept in ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// ID is a non-nullable int. A reply that leaves it out yields 0, which cannot be told
        /// apart from a real ID of 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ID { get; set; }
        /// <summary>
        /// Name is null when the element is absent and is written as a nil element when unset.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string Name { get; set; }
        /// <summary>
        /// DataType is a plain int rather than an enum. Whatever codes the service uses arrive as
        /// bare numbers, with no mapping in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int DataType { get; set; }
    }

    /// <summary>
    /// ReverseVat is the item type of BusinessObjectOutOfReverseVatS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ReverseVat", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class ReverseVat : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ScreenFields is the item type of BusinessObjectOutOfScreenFieldsS1uKbDS_S. Its fields are
    /// reachable only through ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ScreenFields", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class ScreenFields : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// ServiceProvider is the item type of BusinessObjectOutOfServiceProviderS1uKbDS_S. It is a
    /// different contract from ConnectionCategoryNetworkServiceProvider.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ServiceProvider", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class ServiceProvider : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Site derives from ModelBase and adds nothing. It is the item type of
    /// BusinessObjectOutOfSiteS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Site", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class Site : ModelBase {
    }

    /// <summary>
    /// TaskItemForSave is a DashBoard contract that no envelope here returns.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="TaskItemForSave", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class TaskItemForSave : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// TaskListItem is the item type of BusinessObjectOutOfTaskListItemgTURdkBP. It is distinct
    /// from the TaskListReturnModel items of the other task envelope.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="TaskListItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class TaskListItem : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// TaskListSearchParams is a SearchParams contract with no members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="TaskListSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class TaskListSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// TimeLine is the item type of BusinessObjectOutOfTimeLineS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="TimeLine", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class TimeLine : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// TimeLineSearchParam is a SearchParams contract with no members.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="TimeLineSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class TimeLineSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// UserPermissionSelectParams is in the SearchParams namespace, and a fresh instance sends an
    /// empty element.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="UserPermissionSelectParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.SearchParams")]
    public class UserPermissionSelectParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// WebSessionDataModel is the item type of BusinessObjectOutOfWebSessionDataModelS1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="WebSessionDataModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class WebSessionDataModel : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// Every BusinessObjectOutOf class in this file has the same six members: a result array plus a
    /// count, error fields and a metadata string. Only the array's element type and the contract
    /// Name change between them. The Name, trailing characters included, must equal the service's
    /// name for the reply to deserialize into this class. Members are written alphabetically, which
    /// here matches the declaration order, and none is required. A reply that lacks a member leaves
    /// it at its default.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfAgreementTemplateResultS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// ActualRecordsCount is a separate number from BusinessObjectList.Length, and nothing in
        /// this class keeps the two equal. For example, a list of 20 items with ActualRecordsCount
        /// of 135 is a valid value.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// BusinessObjectList is null when the reply has no list element and an empty array when
        /// the element is present with no items. Code that reads Length or indexes into it has to
        /// handle both cases.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public AgreementTemplateResult[] BusinessObjectList { get; set; }
        /// <summary>
        /// ErrorCode defaults to 0 when absent. This class gives 0 no special meaning apart from
        /// being that default.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        /// <summary>
        /// ErrorMessage is null when the reply does not include it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        /// <summary>
        /// IsError reads as false when the element is absent, so such a reply looks like a success
        /// to any check on this flag alone.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        /// <summary>
        /// MetaData is an opaque string, and this class imposes no format on it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ApplicationChannelSetting items, each of which keeps its content in
    /// ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfApplicationChannelSettingS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ApplicationChannelSetting[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Application items, whose contract is in the Models.Common namespace.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApplicationS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfApplicationS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Application[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ApplicationSetting items. Its Name ends in _Pj1cVbjE rather than
    /// S1uKbDS_S, and that ending has to stay exactly as written to match the service.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfApplicationSetting_Pj1cVbjE", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfApplicationSetting_Pj1cVbjE : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ApplicationSetting[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds AppointmentStatusModel items and otherwise has the same count, error and
    /// metadata members as the others.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfAppointmentStatusModelS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public AppointmentStatusModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds CacheItemModel items from the ApplicationDataSetUp namespace. Like the
    /// ApplicationSetting envelope, its Name ends in _Pj1cVbjE.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCacheItemModel_Pj1cVbjE", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCacheItemModel_Pj1cVbjE : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CacheItemModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Channel items under the shared six-member layout.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfChannelS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfChannelS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Channel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Company items. An empty company list and an absent list read
    /// differently, as an empty array versus null.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCompanyS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCompanyS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Company[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ConnectionCategoryNetworkServiceProvider items from the Connection
    /// namespace. Its Name ends in pgt4QQUI.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfConnectionCategoryNetworkServiceProviderpgt4QQUI : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ConnectionCategoryNetworkServiceProvider[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ConnectionDuration items, not ConnectionDurationSearchParams.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionDurationS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfConnectionDurationS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ConnectionDuration[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds CustomizableReportTemplateDetail items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCustomizableReportTemplateDetailS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CustomizableReportTemplateDetail[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds CustoziableReportTemplateComplex items. It is a different contract from
    /// the plain template envelope below it.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCustoziableReportTemplateComplexS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CustoziableReportTemplateComplex[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds CustoziableReportTemplate items.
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
    /// This envelope holds DashBoardCampainProspect items. It is the first of the envelopes whose
    /// Name ends in gTURdkBP.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDashBoardCampainProspectgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfDashBoardCampainProspectgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public DashBoardCampainProspect[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds DashBoardNotificationModelDetailItem items as a flat list of their own.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfDashBoardNotificationModelDetailItemgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public DashBoardNotificationModelDetailItem[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds DashBoardNotificationModel items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfDashBoardNotificationModelgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfDashBoardNotificationModelgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public DashBoardNotificationModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds EmailActionResult items. Its count and error members work as in the
    /// first envelope.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailActionResultgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmailActionResultgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmailActionResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds EmailDetails items, and its Name ends in S1uKbDS_S.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailDetailsS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmailDetailsS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmailDetails[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds EmailListReturnModel items, not EmailListItem.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailListReturnModelgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmailListReturnModelgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmailListReturnModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds EmailSaveModel items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailSaveModelS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmailSaveModelS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmailSaveModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds EmployeeEnityData items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmployeeEnityDataS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmployeeEnityData[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ImageSlider items, and its Name ends in _Pj1cVbjE.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfImageSlider_Pj1cVbjE", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfImageSlider_Pj1cVbjE : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ImageSlider[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ImportExportTemplates items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfImportExportTemplatesS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfImportExportTemplatesS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ImportExportTemplates[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds IntergrationServiceModel items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfIntergrationServiceModelS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public IntergrationServiceModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Language items, each shaped by ModelBase.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLanguageS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfLanguageS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Language[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds LicenseControl items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfLicenseControlS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfLicenseControlS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public LicenseControl[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Network items, each shaped by ModelBase.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfNetworkS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfNetworkS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Network[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ReferenceData items. Of the item types declared in this file,
    /// ReferenceData is the only one whose fields can be read directly.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfReferenceDataS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfReferenceDataS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ReferenceData[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ReverseVat items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfReverseVatS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfReverseVatS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ReverseVat[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ScheduleListReturnModel items, and its Name ends in gTURdkBP.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfScheduleListReturnModelgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfScheduleListReturnModelgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ScheduleListReturnModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ScreenFields items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfScreenFieldsS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfScreenFieldsS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ScreenFields[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds ServiceProvider items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfServiceProviderS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfServiceProviderS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ServiceProvider[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds Site items, each shaped by ModelBase.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSiteS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfSiteS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public Site[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds SystemSetting items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfSystemSettingS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfSystemSettingS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public SystemSetting[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds TaskListItem items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfTaskListItemgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfTaskListItemgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public TaskListItem[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds TaskListReturnModel items. It is separate from the TaskListItem envelope
    /// above.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfTaskListReturnModelgTURdkBP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfTaskListReturnModelgTURdkBP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public TaskListReturnModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds TimeLine items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfTimeLineS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfTimeLineS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public TimeLine[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds UserRight items, and its Name ends in zoYDJR9s. That ending is unlike
    /// every other envelope here and must be kept as written.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfUserRightzoYDJR9s", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfUserRightzoYDJR9s : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public UserRight[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope holds WebSessionDataModel items.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfWebSessionDataModelS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfWebSessionDataModelS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public WebSessionDataModel[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope uses the XML Schema name base64Binary for its items: BusinessObjectList is an
    /// array of byte arrays, and each one is written as base64 text. For example, a 3-byte array
    /// becomes 4 characters, and a 4-byte array becomes 8 characters with padding.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfbase64Binary", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfbase64Binary : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// The outer array can be null or empty, and any inner byte array can itself be null. A
        /// reader that decodes each entry has to allow for both.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public byte[][] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope uses the XML Schema name boolean for its item type. Its items are plain bools
    /// and cannot be null, though the whole array can be.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfboolean", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfboolean : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// An empty bool array and an absent one differ: the first gives Length 0, the second gives
        /// null.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public bool[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope uses the XML Schema name int. Each item is a 32-bit value, so it holds numbers
    /// up to 2,147,483,647.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// The items in the int array are value types. An item the reply omits does not appear as a
        /// 0 entry; the array is simply shorter.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// This envelope uses the XML Schema name long. It carries 64-bit values, so a number such as
    /// 3,000,000,000, which would overflow the int envelope, fits here.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOflong", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOflong : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        /// <summary>
        /// The long array follows the same null-versus-empty rule as the other lists. Its items are
        /// 64-bit, but ActualRecordsCount in the same envelope stays an int.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public long[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }
}
