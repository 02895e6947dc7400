// Data contracts of the ExternalUtilityService reference that this folder's files use and no file holds, written
// from their callers and the service contract: the members are those the callers read or set; the
// namespaces follow the sibling contracts (the suffix of each BusinessObjectOutOf... name marks its family).
namespace Calritro.RentalDocumentGenerate.wcfExternalUtilityService {

    /// <summary>
    /// Parameter of UpdateEmailStatusForAmazon, the one operation here that returns nothing. The
    /// DataContract name and namespace must equal the service's, because the serializer matches the
    /// element by both; the CLR class name can change freely.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="AmazonEmailSendSaveParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class AmazonEmailSendSaveParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        /// <summary>
        /// This satisfies IExtensibleDataObject: the serializer keeps any element it reads but
        /// cannot map to a member here and writes it back out on the next send, so fields the
        /// service adds survive a read-and-resend round trip.
        /// </summary>
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A member with no DataMember Name travels under its property name, so renaming the
        /// property changes the wire element. An int left unset, or missing from a reply, goes or
        /// comes as 0.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int OwnerId { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActionTypeId { get; set; }
    }

    /// <summary>
    /// Every operation of IExternalUtilityService takes one of these. It is a distinct CLR type
    /// from the wcfRental and wcfUtilityService Authentication classes that ServiceAccessUtility
    /// builds, so those cannot be passed here; copy UserName, Password and DealerCode across
    /// instead.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="Authentication", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class Authentication : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// With no Order set, the serializer writes members alphabetically, so DealerCode,
        /// Password, UserName is the wire order, not the order they are declared in.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string UserName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Password { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string DealerCode { get; set; }
    }

    /// <summary>
    /// Input of LoadProspectByCampaign. Both members are plain ints, so a caller that sets only
    /// CampaignID still sends BatchSize as 0.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignEmailSendSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class CampaignEmailSendSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int BatchSize { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int CampaignID { get; set; }
    }

    /// <summary>
    /// The item type of CampaignEmailTemplateList's result. It carries its own sender settings and
    /// BatchSize rather than inheriting ModelBase like EmailTemplate, so it has no ObjectID or
    /// audit fields.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="CampaignEmailTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class CampaignEmailTemplate : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int BatchSize { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string TemplateContent { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string EmailSubject { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string BccEmail { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ReplyTo { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string FromName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int FromEmployeeId { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string FromEmailAddress { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string FromEmailPassword { get; set; }
    }

    /// <summary>
    /// The Name string must keep this exact spelling, since it is what the serializer matches on
    /// the wire. The class itself could be renamed without affecting the contract.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmaiCampaignProspectResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class EmaiCampaignProspectResult : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A reference member that is absent from the reply stays null rather than becoming an
        /// empty array, so check Prospects before looping over it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public ProspectDetails[] Prospects { get; set; }
        /// <summary>
        /// A count that arrives beside the Prospects array. Nothing in this contract ties it to the
        /// array's length.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int PendingProspectCount { get; set; }
    }

    /// <summary>
    /// Derives from ModelBase, so the serializer writes ModelBase's members first, in ModelBase's
    /// namespace, followed by these in the External namespace. ExtensionData is inherited from the
    /// base rather than redeclared.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailTemplate", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class EmailTemplate : ModelBase {
        [System.Runtime.Serialization.DataMemberAttribute()] public int EmailTypeID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ApplicationID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int SiteID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string LangCode { get; set; }
        /// <summary>
        /// TemplateTypeID and EmailTypeID are separate ints with no defaults beyond 0, so a
        /// template filtered by one still needs the other set explicitly when it is sent.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int TemplateTypeID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string TemplateContent { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string EmailSubject { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string BccEmail { get; set; }
    }

    /// <summary>
    /// Declares no data members. Every element the service sends for an ExternalProcess ends up in
    /// ExtensionData, so reading any field requires adding a DataMember here whose name matches the
    /// service's.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ExternalProcess", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public class ExternalProcess : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// One search contract shared by GetEmailDynamicData, UpdatePendingEmailStatus and
    /// ExternalProcessesList. Any member a caller leaves unset is still sent, as 0.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ExternalUtilitySearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class ExternalUtilitySearchParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// Here OwnerID is an int, whereas ModelBase.OwnerID is a long; copying the long into this
        /// contract needs a cast that overflows past int.MaxValue.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int OwnerID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int EmailTypeID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int PendingEmailQueueID { get; set; }
        /// <summary>
        /// The property name is the wire name, so its spelling must stay exactly as it is, as it
        /// must for PendingEmail's member of the same name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ProccessingStatusID { get; set; }
    }

    /// <summary>
    /// Base contract of EmailTemplate and PendingEmail. Its ExtensionData is the only one those
    /// types have, so unknown elements from either the base or the derived part collect in this one
    /// object.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ModelBase", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class ModelBase : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// A DateTime missing from a reply stays DateTime.MinValue, and an unset one is sent as
        /// MinValue too.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public System.DateTime CreatedDate { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int CreatedUserID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public System.DateTime LastUpdatedDate { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int LastUpdatedUserID { get; set; }
        /// <summary>
        /// ModelType and Status are nested ReferenceData objects and stay null when the reply omits
        /// them.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public ReferenceData ModelType { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public long ObjectID { get; set; }
        /// <summary>
        /// Serialised by member name (NONE, NEW, MODIFY or DELETE). An ObjectState value outside
        /// those four makes serialization throw instead of sending a number.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public ObjectState ObjectState { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public long OwnerID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int OwnerTypeID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ReferenceData Status { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int TypeID { get; set; }
    }

    /// <summary>
    /// PendingEmail is both the input of EmailPendingInsert and the list item that EmailPendingList
    /// and EmailPendingInsert return. The members it declares are written after ModelBase's.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="PendingEmail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class PendingEmail : ModelBase {
        [System.Runtime.Serialization.DataMemberAttribute()] public int EmailTypeID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ProccessingStatusID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ApplicationID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string LangCode { get; set; }
        /// <summary>
        /// Criteria is a plain string that the serializer neither parses nor checks; any structure
        /// inside it is left to the code that builds and reads it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string Criteria { get; set; }
    }

    /// <summary>
    /// The item type of EmaiCampaignProspectResult.Prospects. Its int IDs read as 0 whenever the
    /// reply leaves them out.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class ProspectDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Receiver { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string CompanyName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Address { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ContactPerson { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ContactTitle { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ContactFirstName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int CampaignProspectListID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int CustomerID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ContactID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ContactCommunicationID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int CampaignProspectEmailStatusId { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ProspectTypeID { get; set; }
    }

    /// <summary>
    /// ReferenceData is used by ModelBase for both ModelType and Status: an ID with a Name and a
    /// DataType int.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="ReferenceData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class ReferenceData : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ID { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Name { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int DataType { get; set; }
    }

    /// <summary>
    /// This contract declares no data members. A new instance therefore sends an empty element for
    /// GetRentalDocumentEmailSendDetails, and only content picked up in ExtensionData from an
    /// earlier reply is sent back.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalDocumentEmailSendDetailSearchParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")]
    public class RentalDocumentEmailSendDetailSearchParam : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
    }

    /// <summary>
    /// The single item type returned by both GetRentalSimSwapDetails and GetRentalDIDDetails, so it
    /// carries both the SimSwp and the DID members. Any member a given reply does not carry stays
    /// null.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalEmailDetails", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External.Rental")]
    public class RentalEmailDetails : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ProductName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string SimSwpPhoneNumber { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string SimSwpSite { get; set; }
        /// <summary>
        /// CustmorName, TravalLocation and TravalPeriod are wire names as they stand; respelling
        /// any of these properties stops the reply's value from landing in it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public string CustmorName { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Address { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string PhoneNumber { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string Email { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string DIDPhoneNumber { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string DIDSerial { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string RentalPeriod { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string TravalLocation { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string TravalPeriod { get; set; }
    }

    /// <summary>
    /// The shared input of GetRentalSimSwapDetails and GetRentalDIDDetails; the booking detail ID
    /// is its only member.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalEmailDetailsParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External.Rental")]
    public class RentalEmailDetailsParams : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int RentalBookingDetailId { get; set; }
    }

    /// <summary>
    /// Every BusinessObjectOutOf... wrapper has the same shape, a typed BusinessObjectList plus
    /// count, error and metadata fields, and differs only in element type. This one is the result
    /// of CampaignEmailTemplateList.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        /// <summary>
        /// ActualRecordsCount is a separate int from the list. Take the list's length from
        /// BusinessObjectList itself, which stays null when the reply omits it.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public CampaignEmailTemplate[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        /// <summary>
        /// The error fields come in the same reply as the list, so check IsError and ErrorMessage
        /// before treating a null or empty BusinessObjectList as simply having no rows.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Result of LoadProspectByCampaign; each item in turn wraps a Prospects array and a pending
    /// count.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmaiCampaignProspectResult[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Returned by both EmailTemplateList and EmailTemplateListByEmailType, so the two calls give
    /// the same shape.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfEmailTemplatet2eLgMXP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfEmailTemplatet2eLgMXP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public EmailTemplate[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Result of ExternalProcessesList. Its items carry no declared members, so their data is
    /// reachable only through each item's ExtensionData.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfExternalProcessS1uKbDS_S", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfExternalProcessS1uKbDS_S : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public ExternalProcess[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Returned by both EmailPendingList and EmailPendingInsert, so an insert comes back as a list
    /// of PendingEmail like a query does.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfPendingEmailt2eLgMXP", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfPendingEmailt2eLgMXP : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public PendingEmail[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Returned by both GetRentalSimSwapDetails and GetRentalDIDDetails.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfRentalEmailDetailsDbrSBaXy", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfRentalEmailDetailsDbrSBaXy : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public RentalEmailDetails[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Result of NewEmailProcesser. The list holds bare ints rather than objects, and its Name ends
    /// without the suffix the object wrappers carry.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfint", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfint : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }

    /// <summary>
    /// Result of GetEmailDynamicData, a list of plain strings that this contract does not
    /// interpret.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfstring", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfstring : object, System.Runtime.Serialization.IExtensibleDataObject {
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ActualRecordsCount { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string[] BusinessObjectList { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public int ErrorCode { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string ErrorMessage { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public bool IsError { get; set; }
        [System.Runtime.Serialization.DataMemberAttribute()] public string MetaData { get; set; }
    }
}
