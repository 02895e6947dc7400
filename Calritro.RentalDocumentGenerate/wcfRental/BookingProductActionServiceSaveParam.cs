using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.ServiceModel;

namespace Calritro.RentalDocumentGenerate.wcfRental
{
    [Serializable]
    [System.Diagnostics.DebuggerStepThrough]
    [DataContract(Name = "BookingProductActionServiceSaveParam", Namespace = "http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    [System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0")]
    public class BookingProductActionServiceSaveParam : IExtensibleDataObject, INotifyPropertyChanged
    {
        [NonSerialized]
        private ExtensionDataObject _ExtensionData;
        [Browsable(false)]
        public ExtensionDataObject ExtensionData
        {
            get
            {
                return _ExtensionData;
            }
            set
            {
                _ExtensionData = value;
            }
        }
        [OptionalField]
        private int _ActionTypeId;
        [DataMember]
        public int ActionTypeId
        {
            get
            {
                return _ActionTypeId;
            }
            set
            {
                if ((_ActionTypeId.Equals(value) != true))
                {
                    _ActionTypeId = value;
                    this.RaisePropertyChanged("ActionTypeId");
                }
            }
        }
        [OptionalField]
        private string _AddtionalItemIDs;
        [DataMember]
        public string AddtionalItemIDs
        {
            get
            {
                return _AddtionalItemIDs;
            }
            set
            {
                if ((object.ReferenceEquals(_AddtionalItemIDs, value) != true))
                {
                    _AddtionalItemIDs = value;
                    this.RaisePropertyChanged("AddtionalItemIDs");
                }
            }
        }
        [OptionalField]
        private int _ApplicationProductId;
        [DataMember]
        public int ApplicationProductId
        {
            get
            {
                return _ApplicationProductId;
            }
            set
            {
                if ((_ApplicationProductId.Equals(value) != true))
                {
                    _ApplicationProductId = value;
                    this.RaisePropertyChanged("ApplicationProductId");
                }
            }
        }
        [OptionalField]
        private string _BuildingName;        [DataMember]
        public string BuildingName
        {
            get
            {
                return _BuildingName;
            }
            set
            {
                if ((object.ReferenceEquals(_BuildingName, value) != true))
                {
                    _BuildingName = value;
                    this.RaisePropertyChanged("BuildingName");
                }
            }
        }
        [OptionalField]
        private string _BuildingNumber;        [DataMember]
        public string BuildingNumber
        {
            get
            {
                return _BuildingNumber;
            }
            set
            {
                if ((object.ReferenceEquals(_BuildingNumber, value) != true))
                {
                    _BuildingNumber = value;
                    this.RaisePropertyChanged("BuildingNumber");
                }
            }
        }
        [OptionalField]
        private string _City;        [DataMember]
        public string City
        {
            get
            {
                return _City;
            }
            set
            {
                if ((object.ReferenceEquals(_City, value) != true))
                {
                    _City = value;
                    this.RaisePropertyChanged("City");
                }
            }
        }
        [OptionalField]
        private string _CollectByUser;        [DataMember]
        public string CollectByUser
        {
            get
            {
                return _CollectByUser;
            }
            set
            {
                if ((object.ReferenceEquals(_CollectByUser, value) != true))
                {
                    _CollectByUser = value;
                    this.RaisePropertyChanged("CollectByUser");
                }
            }
        }
        [OptionalField]
        private string _CollectByUserIDNo;        [DataMember]
        public string CollectByUserIDNo
        {
            get
            {
                return _CollectByUserIDNo;
            }
            set
            {
                if ((object.ReferenceEquals(_CollectByUserIDNo, value) != true))
                {
                    _CollectByUserIDNo = value;
                    this.RaisePropertyChanged("CollectByUserIDNo");
                }
            }
        }
        [OptionalField]
        private string _CollectByUserPhoneNo;        [DataMember]
        public string CollectByUserPhoneNo
        {
            get
            {
                return _CollectByUserPhoneNo;
            }
            set
            {
                if ((object.ReferenceEquals(_CollectByUserPhoneNo, value) != true))
                {
                    _CollectByUserPhoneNo = value;
                    this.RaisePropertyChanged("CollectByUserPhoneNo");
                }
            }
        }
        [OptionalField]
        private int _CollectionSiteId;        [DataMember]
        public int CollectionSiteId
        {
            get
            {
                return _CollectionSiteId;
            }
            set
            {
                if ((_CollectionSiteId.Equals(value) != true))
                {
                    _CollectionSiteId = value;
                    this.RaisePropertyChanged("CollectionSiteId");
                }
            }
        }
        [OptionalField]
        private string _Country;        [DataMember]
        public string Country
        {
            get
            {
                return _Country;
            }
            set
            {
                if ((object.ReferenceEquals(_Country, value) != true))
                {
                    _Country = value;
                    this.RaisePropertyChanged("Country");
                }
            }
        }
        [OptionalField]
        private int _CountryId;        [DataMember]
        public int CountryId
        {
            get
            {
                return _CountryId;
            }
            set
            {
                if ((_CountryId.Equals(value) != true))
                {
                    _CountryId = value;
                    this.RaisePropertyChanged("CountryId");
                }
            }
        }
        [OptionalField]
        private int _CustomerAddressId;
        [DataMember]
        public int CustomerAddressId
        {
            get
            {
                return _CustomerAddressId;
            }
            set
            {
                if ((_CustomerAddressId.Equals(value) != true))
                {
                    _CustomerAddressId = value;
                    this.RaisePropertyChanged("CustomerAddressId");
                }
            }
        }
        [OptionalField]
        private string _DIDNo;
        [DataMember]
        public string DIDNo
        {
            get
            {
                return _DIDNo;
            }
            set
            {
                if ((object.ReferenceEquals(_DIDNo, value) != true))
                {
                    _DIDNo = value;
                    this.RaisePropertyChanged("DIDNo");
                }
            }
        }
        [OptionalField]
        private int _DamageChargeProductId;        [DataMember]
        public int DamageChargeProductId
        {
            get
            {
                return _DamageChargeProductId;
            }
            set
            {
                if ((_DamageChargeProductId.Equals(value) != true))
                {
                    _DamageChargeProductId = value;
                    this.RaisePropertyChanged("DamageChargeProductId");
                }
            }
        }
        [OptionalField]
        private string _DamageChargeProductName;        [DataMember]
        public string DamageChargeProductName
        {
            get
            {
                return _DamageChargeProductName;
            }
            set
            {
                if ((object.ReferenceEquals(_DamageChargeProductName, value) != true))
                {
                    _DamageChargeProductName = value;
                    this.RaisePropertyChanged("DamageChargeProductName");
                }
            }
        }
        [OptionalField]
        private decimal _DamageChargeTaxAmount;        [DataMember]
        public decimal DamageChargeTaxAmount
        {
            get
            {
                return _DamageChargeTaxAmount;
            }
            set
            {
                if ((_DamageChargeTaxAmount.Equals(value) != true))
                {
                    _DamageChargeTaxAmount = value;
                    this.RaisePropertyChanged("DamageChargeTaxAmount");
                }
            }
        }
        [OptionalField]
        private int _DamageChargeTaxGroupId;        [DataMember]
        public int DamageChargeTaxGroupId
        {
            get
            {
                return _DamageChargeTaxGroupId;
            }
            set
            {
                if ((_DamageChargeTaxGroupId.Equals(value) != true))
                {
                    _DamageChargeTaxGroupId = value;
                    this.RaisePropertyChanged("DamageChargeTaxGroupId");
                }
            }
        }
        [OptionalField]
        private decimal _DamageChargeTaxRate;        [DataMember]
        public decimal DamageChargeTaxRate
        {
            get
            {
                return _DamageChargeTaxRate;
            }
            set
            {
                if ((_DamageChargeTaxRate.Equals(value) != true))
                {
                    _DamageChargeTaxRate = value;
                    this.RaisePropertyChanged("DamageChargeTaxRate");
                }
            }
        }
        [OptionalField]
        private decimal _DamageReplaceCost;
        [DataMember]
        public decimal DamageReplaceCost
        {
            get
            {
                return _DamageReplaceCost;
            }
            set
            {
                if ((_DamageReplaceCost.Equals(value) != true))
                {
                    _DamageReplaceCost = value;
                    this.RaisePropertyChanged("DamageReplaceCost");
                }
            }
        }
        [OptionalField]
        private string _DefectNote;        [DataMember]
        public string DefectNote
        {
            get
            {
                return _DefectNote;
            }
            set
            {
                if ((object.ReferenceEquals(_DefectNote, value) != true))
                {
                    _DefectNote = value;
                    this.RaisePropertyChanged("DefectNote");
                }
            }
        }
        [OptionalField]
        private decimal _DeliveryCharge;        [DataMember]
        public decimal DeliveryCharge
        {
            get
            {
                return _DeliveryCharge;
            }
            set
            {
                if ((_DeliveryCharge.Equals(value) != true))
                {
                    _DeliveryCharge = value;
                    this.RaisePropertyChanged("DeliveryCharge");
                }
            }
        }
        [OptionalField]
        private decimal _DeliveryCost;        [DataMember]
        public decimal DeliveryCost
        {
            get
            {
                return _DeliveryCost;
            }
            set
            {
                if ((_DeliveryCost.Equals(value) != true))
                {
                    _DeliveryCost = value;
                    this.RaisePropertyChanged("DeliveryCost");
                }
            }
        }
        [OptionalField]
        private int _DeliveryMethodId;        [DataMember]
        public int DeliveryMethodId
        {
            get
            {
                return _DeliveryMethodId;
            }
            set
            {
                if ((_DeliveryMethodId.Equals(value) != true))
                {
                    _DeliveryMethodId = value;
                    this.RaisePropertyChanged("DeliveryMethodId");
                }
            }
        }
        [OptionalField]
        private decimal _DeliveryTaxAmount;
        [DataMember]
        public decimal DeliveryTaxAmount
        {
            get
            {
                return _DeliveryTaxAmount;
            }
            set
            {
                if ((_DeliveryTaxAmount.Equals(value) != true))
                {
                    _DeliveryTaxAmount = value;
                    this.RaisePropertyChanged("DeliveryTaxAmount");
                }
            }
        }
        [OptionalField]
        private int _DeliveryTaxGroupId;        [DataMember]
        public int DeliveryTaxGroupId
        {
            get
            {
                return _DeliveryTaxGroupId;
            }
            set
            {
                if ((_DeliveryTaxGroupId.Equals(value) != true))
                {
                    _DeliveryTaxGroupId = value;
                    this.RaisePropertyChanged("DeliveryTaxGroupId");
                }
            }
        }
        [OptionalField]
        private decimal _DeliveryTaxRate;        [DataMember]
        public decimal DeliveryTaxRate
        {
            get
            {
                return _DeliveryTaxRate;
            }
            set
            {
                if ((_DeliveryTaxRate.Equals(value) != true))
                {
                    _DeliveryTaxRate = value;
                    this.RaisePropertyChanged("DeliveryTaxRate");
                }
            }
        }
        [OptionalField]
        private string _DispatchDamageNote;        [DataMember]
        public string DispatchDamageNote
        {
            get
            {
                return _DispatchDamageNote;
            }
            set
            {
                if ((object.ReferenceEquals(_DispatchDamageNote, value) != true))
                {
                    _DispatchDamageNote = value;
                    this.RaisePropertyChanged("DispatchDamageNote");
                }
            }
        }
        [OptionalField]
        private Nullable<System.DateTime> _DispatchDate;        [DataMember]
        public Nullable<System.DateTime> DispatchDate
        {
            get
            {
                return _DispatchDate;
            }
            set
            {
                if ((_DispatchDate.Equals(value) != true))
                {
                    _DispatchDate = value;
                    this.RaisePropertyChanged("DispatchDate");
                }
            }
        }
        [OptionalField]
        private int _DispatchModeId;        [DataMember]
        public int DispatchModeId
        {
            get
            {
                return _DispatchModeId;
            }
            set
            {
                if ((_DispatchModeId.Equals(value) != true))
                {
                    _DispatchModeId = value;
                    this.RaisePropertyChanged("DispatchModeId");
                }
            }
        }
        [OptionalField]
        private string _DocumentIDs;        [DataMember]
        public string DocumentIDs
        {
            get
            {
                return _DocumentIDs;
            }
            set
            {
                if ((object.ReferenceEquals(_DocumentIDs, value) != true))
                {
                    _DocumentIDs = value;
                    this.RaisePropertyChanged("DocumentIDs");
                }
            }
        }
        [OptionalField]
        private int _EmployeeId;        [DataMember]
        public int EmployeeId
        {
            get
            {
                return _EmployeeId;
            }
            set
            {
                if ((_EmployeeId.Equals(value) != true))
                {
                    _EmployeeId = value;
                    this.RaisePropertyChanged("EmployeeId");
                }
            }
        }
        [OptionalField]
        private Nullable<System.DateTime> _EstimateDeliveryDate;        [DataMember]
        public Nullable<System.DateTime> EstimateDeliveryDate
        {
            get
            {
                return _EstimateDeliveryDate;
            }
            set
            {
                if ((_EstimateDeliveryDate.Equals(value) != true))
                {
                    _EstimateDeliveryDate = value;
                    this.RaisePropertyChanged("EstimateDeliveryDate");
                }
            }
        }
        [OptionalField]
        private Nullable<System.DateTime> _EstimateDeliveryTime;        [DataMember]
        public Nullable<System.DateTime> EstimateDeliveryTime
        {
            get
            {
                return _EstimateDeliveryTime;
            }
            set
            {
                if ((_EstimateDeliveryTime.Equals(value) != true))
                {
                    _EstimateDeliveryTime = value;
                    this.RaisePropertyChanged("EstimateDeliveryTime");
                }
            }
        }
        [OptionalField]
        private string _ExternalNote;        [DataMember]
        public string ExternalNote
        {
            get
            {
                return _ExternalNote;
            }
            set
            {
                if ((object.ReferenceEquals(_ExternalNote, value) != true))
                {
                    _ExternalNote = value;
                    this.RaisePropertyChanged("ExternalNote");
                }
            }
        }
        [OptionalField]
        private string _FlatSubPremise;        [DataMember]
        public string FlatSubPremise
        {
            get
            {
                return _FlatSubPremise;
            }
            set
            {
                if ((object.ReferenceEquals(_FlatSubPremise, value) != true))
                {
                    _FlatSubPremise = value;
                    this.RaisePropertyChanged("FlatSubPremise");
                }
            }
        }
        [OptionalField]
        private string _InternalNote;        [DataMember]
        public string InternalNote
        {
            get
            {
                return _InternalNote;
            }
            set
            {
                if ((object.ReferenceEquals(_InternalNote, value) != true))
                {
                    _InternalNote = value;
                    this.RaisePropertyChanged("InternalNote");
                }
            }
        }
        [OptionalField]
        private byte[] _LastUpdated;        [DataMember]
        public byte[] LastUpdated
        {
            get
            {
                return _LastUpdated;
            }
            set
            {
                if ((object.ReferenceEquals(_LastUpdated, value) != true))
                {
                    _LastUpdated = value;
                    this.RaisePropertyChanged("LastUpdated");
                }
            }
        }
        [OptionalField]
        private int _LateReturnChargeProductId;        [DataMember]
        public int LateReturnChargeProductId
        {
            get
            {
                return _LateReturnChargeProductId;
            }
            set
            {
                if ((_LateReturnChargeProductId.Equals(value) != true))
                {
                    _LateReturnChargeProductId = value;
                    this.RaisePropertyChanged("LateReturnChargeProductId");
                }
            }
        }
        [OptionalField]
        private string _LateReturnChargeProductName;        [DataMember]
        public string LateReturnChargeProductName
        {
            get
            {
                return _LateReturnChargeProductName;
            }
            set
            {
                if ((object.ReferenceEquals(_LateReturnChargeProductName, value) != true))
                {
                    _LateReturnChargeProductName = value;
                    this.RaisePropertyChanged("LateReturnChargeProductName");
                }
            }
        }
        [OptionalField]
        private decimal _LateReturnChargeTaxAmount;        [DataMember]
        public decimal LateReturnChargeTaxAmount
        {
            get
            {
                return _LateReturnChargeTaxAmount;
            }
            set
            {
                if ((_LateReturnChargeTaxAmount.Equals(value) != true))
                {
                    _LateReturnChargeTaxAmount = value;
                    this.RaisePropertyChanged("LateReturnChargeTaxAmount");
                }
            }
        }
        [OptionalField]
        private int _LateReturnChargeTaxGroupId;        [DataMember]
        public int LateReturnChargeTaxGroupId
        {
            get
            {
                return _LateReturnChargeTaxGroupId;
            }
            set
            {
                if ((_LateReturnChargeTaxGroupId.Equals(value) != true))
                {
                    _LateReturnChargeTaxGroupId = value;
                    this.RaisePropertyChanged("LateReturnChargeTaxGroupId");
                }
            }
        }
        [OptionalField]
        private decimal _LateReturnChargeTaxRate;        [DataMember]
        public decimal LateReturnChargeTaxRate
        {
            get
            {
                return _LateReturnChargeTaxRate;
            }
            set
            {
                if ((_LateReturnChargeTaxRate.Equals(value) != true))
                {
                    _LateReturnChargeTaxRate = value;
                    this.RaisePropertyChanged("LateReturnChargeTaxRate");
                }
            }
        }
        [OptionalField]
        private decimal _LateReturnCost;        [DataMember]
        public decimal LateReturnCost
        {
            get
            {
                return _LateReturnCost;
            }
            set
            {
                if ((_LateReturnCost.Equals(value) != true))
                {
                    _LateReturnCost = value;
                    this.RaisePropertyChanged("LateReturnCost");
                }
            }
        }
        [OptionalField]
        private int _LostReplaceChargeProductId;        [DataMember]
        public int LostReplaceChargeProductId
        {
            get
            {
                return _LostReplaceChargeProductId;
            }
            set
            {
                if ((_LostReplaceChargeProductId.Equals(value) != true))
                {
                    _LostReplaceChargeProductId = value;
                    this.RaisePropertyChanged("LostReplaceChargeProductId");
                }
            }
        }
        [OptionalField]
        private string _LostReplaceChargeProductName;        [DataMember]
        public string LostReplaceChargeProductName
        {
            get
            {
                return _LostReplaceChargeProductName;
            }
            set
            {
                if ((object.ReferenceEquals(_LostReplaceChargeProductName, value) != true))
                {
                    _LostReplaceChargeProductName = value;
                    this.RaisePropertyChanged("LostReplaceChargeProductName");
                }
            }
        }
        [OptionalField]
        private decimal _LostReplaceChargeTaxAmount;        [DataMember]
        public decimal LostReplaceChargeTaxAmount
        {
            get
            {
                return _LostReplaceChargeTaxAmount;
            }
            set
            {
                if ((_LostReplaceChargeTaxAmount.Equals(value) != true))
                {
                    _LostReplaceChargeTaxAmount = value;
                    this.RaisePropertyChanged("LostReplaceChargeTaxAmount");
                }
            }
        }
        [OptionalField]
        private int _LostReplaceChargeTaxGroupId;        [DataMember]
        public int LostReplaceChargeTaxGroupId
        {
            get
            {
                return _LostReplaceChargeTaxGroupId;
            }
            set
            {
                if ((_LostReplaceChargeTaxGroupId.Equals(value) != true))
                {
                    _LostReplaceChargeTaxGroupId = value;
                    this.RaisePropertyChanged("LostReplaceChargeTaxGroupId");
                }
            }
        }
        [OptionalField]
        private decimal _LostReplaceChargeTaxRate;        [DataMember]
        public decimal LostReplaceChargeTaxRate
        {
            get
            {
                return _LostReplaceChargeTaxRate;
            }
            set
            {
                if ((_LostReplaceChargeTaxRate.Equals(value) != true))
                {
                    _LostReplaceChargeTaxRate = value;
                    this.RaisePropertyChanged("LostReplaceChargeTaxRate");
                }
            }
        }
        [OptionalField]
        private decimal _LostReplaceCost;        [DataMember]
        public decimal LostReplaceCost
        {
            get
            {
                return _LostReplaceCost;
            }
            set
            {
                if ((_LostReplaceCost.Equals(value) != true))
                {
                    _LostReplaceCost = value;
                    this.RaisePropertyChanged("LostReplaceCost");
                }
            }
        }
        [OptionalField]
        private Nullable<System.DateTime> _PickupDate;        [DataMember]
        public Nullable<System.DateTime> PickupDate
        {
            get
            {
                return _PickupDate;
            }
            set
            {
                if ((_PickupDate.Equals(value) != true))
                {
                    _PickupDate = value;
                    this.RaisePropertyChanged("PickupDate");
                }
            }
        }
        [OptionalField]
        private string _PostCode;        [DataMember]
        public string PostCode
        {
            get
            {
                return _PostCode;
            }
            set
            {
                if ((object.ReferenceEquals(_PostCode, value) != true))
                {
                    _PostCode = value;
                    this.RaisePropertyChanged("PostCode");
                }
            }
        }
        [OptionalField]
        private RentalProductAttributeServiceModel[] _ProductAttributes;
        [DataMember]
        public RentalProductAttributeServiceModel[] ProductAttributes
        {
            get
            {
                return _ProductAttributes;
            }
            set
            {
                if ((object.ReferenceEquals(_ProductAttributes, value) != true))
                {
                    _ProductAttributes = value;
                    this.RaisePropertyChanged("ProductAttributes");
                }
            }
        }
        [OptionalField]
        private decimal _ProductTotal;        [DataMember]
        public decimal ProductTotal
        {
            get
            {
                return _ProductTotal;
            }
            set
            {
                if ((_ProductTotal.Equals(value) != true))
                {
                    _ProductTotal = value;
                    this.RaisePropertyChanged("ProductTotal");
                }
            }
        }
        [OptionalField]
        private int _RentalBookingAddressId;
        [DataMember]
        public int RentalBookingAddressId
        {
            get
            {
                return _RentalBookingAddressId;
            }
            set
            {
                if ((_RentalBookingAddressId.Equals(value) != true))
                {
                    _RentalBookingAddressId = value;
                    this.RaisePropertyChanged("RentalBookingAddressId");
                }
            }
        }
        [OptionalField]
        private int _RentalBookingDetailId;        [DataMember]
        public int RentalBookingDetailId
        {
            get
            {
                return _RentalBookingDetailId;
            }
            set
            {
                if ((_RentalBookingDetailId.Equals(value) != true))
                {
                    _RentalBookingDetailId = value;
                    this.RaisePropertyChanged("RentalBookingDetailId");
                }
            }
        }
        [OptionalField]
        private int _RentalBookingId;        [DataMember]
        public int RentalBookingId
        {
            get
            {
                return _RentalBookingId;
            }
            set
            {
                if ((_RentalBookingId.Equals(value) != true))
                {
                    _RentalBookingId = value;
                    this.RaisePropertyChanged("RentalBookingId");
                }
            }
        }
        [OptionalField]
        private int _ReturnChargeProductId;        [DataMember]
        public int ReturnChargeProductId
        {
            get
            {
                return _ReturnChargeProductId;
            }
            set
            {
                if ((_ReturnChargeProductId.Equals(value) != true))
                {
                    _ReturnChargeProductId = value;
                    this.RaisePropertyChanged("ReturnChargeProductId");
                }
            }
        }
        [OptionalField]
        private string _ReturnChargeProductName;        [DataMember]
        public string ReturnChargeProductName
        {
            get
            {
                return _ReturnChargeProductName;
            }
            set
            {
                if ((object.ReferenceEquals(_ReturnChargeProductName, value) != true))
                {
                    _ReturnChargeProductName = value;
                    this.RaisePropertyChanged("ReturnChargeProductName");
                }
            }
        }
        [OptionalField]
        private decimal _ReturnChargeTaxAmount;        [DataMember]
        public decimal ReturnChargeTaxAmount
        {
            get
            {
                return _ReturnChargeTaxAmount;
            }
            set
            {
                if ((_ReturnChargeTaxAmount.Equals(value) != true))
                {
                    _ReturnChargeTaxAmount = value;
                    this.RaisePropertyChanged("ReturnChargeTaxAmount");
                }
            }
        }
        [OptionalField]
        private int _ReturnChargeTaxGroupId;        [DataMember]
        public int ReturnChargeTaxGroupId
        {
            get
            {
                return _ReturnChargeTaxGroupId;
            }
            set
            {
                if ((_ReturnChargeTaxGroupId.Equals(value) != true))
                {
                    _ReturnChargeTaxGroupId = value;
                    this.RaisePropertyChanged("ReturnChargeTaxGroupId");
                }
            }
        }
        [OptionalField]
        private decimal _ReturnChargeTaxRate;        [DataMember]
        public decimal ReturnChargeTaxRate
        {
            get
            {
                return _ReturnChargeTaxRate;
            }
            set
            {
                if ((_ReturnChargeTaxRate.Equals(value) != true))
                {
                    _ReturnChargeTaxRate = value;
                    this.RaisePropertyChanged("ReturnChargeTaxRate");
                }
            }
        }
        [OptionalField]
        private decimal _ReturnCost;        [DataMember]
        public decimal ReturnCost
        {
            get
            {
                return _ReturnCost;
            }
            set
            {
                if ((_ReturnCost.Equals(value) != true))
                {
                    _ReturnCost = value;
                    this.RaisePropertyChanged("ReturnCost");
                }
            }
        }
        [OptionalField]
        private string _ReturnDamageNote;        [DataMember]
        public string ReturnDamageNote
        {
            get
            {
                return _ReturnDamageNote;
            }
            set
            {
                if ((object.ReferenceEquals(_ReturnDamageNote, value) != true))
                {
                    _ReturnDamageNote = value;
                    this.RaisePropertyChanged("ReturnDamageNote");
                }
            }
        }
        [OptionalField]
        private Nullable<System.DateTime> _ReturnDate;        [DataMember]
        public Nullable<System.DateTime> ReturnDate
        {
            get
            {
                return _ReturnDate;
            }
            set
            {
                if ((_ReturnDate.Equals(value) != true))
                {
                    _ReturnDate = value;
                    this.RaisePropertyChanged("ReturnDate");
                }
            }
        }
        [OptionalField]
        private int _ReturnLocationId;        [DataMember]
        public int ReturnLocationId
        {
            get
            {
                return _ReturnLocationId;
            }
            set
            {
                if ((_ReturnLocationId.Equals(value) != true))
                {
                    _ReturnLocationId = value;
                    this.RaisePropertyChanged("ReturnLocationId");
                }
            }
        }
        [OptionalField]
        private int _ReturnModeId;        [DataMember]
        public int ReturnModeId
        {
            get
            {
                return _ReturnModeId;
            }
            set
            {
                if ((_ReturnModeId.Equals(value) != true))
                {
                    _ReturnModeId = value;
                    this.RaisePropertyChanged("ReturnModeId");
                }
            }
        }
        [OptionalField]
        private int _ReturnRentalTagStatusId;        [DataMember]
        public int ReturnRentalTagStatusId
        {
            get
            {
                return _ReturnRentalTagStatusId;
            }
            set
            {
                if ((_ReturnRentalTagStatusId.Equals(value) != true))
                {
                    _ReturnRentalTagStatusId = value;
                    this.RaisePropertyChanged("ReturnRentalTagStatusId");
                }
            }
        }
        [OptionalField]
        private int _SiteId;        [DataMember]
        public int SiteId
        {
            get
            {
                return _SiteId;
            }
            set
            {
                if ((_SiteId.Equals(value) != true))
                {
                    _SiteId = value;
                    this.RaisePropertyChanged("SiteId");
                }
            }
        }
        [OptionalField]
        private string _State;        [DataMember]
        public string State
        {
            get
            {
                return _State;
            }
            set
            {
                if ((object.ReferenceEquals(_State, value) != true))
                {
                    _State = value;
                    this.RaisePropertyChanged("State");
                }
            }
        }
        [OptionalField]
        private string _StreetName;        [DataMember]
        public string StreetName
        {
            get
            {
                return _StreetName;
            }
            set
            {
                if ((object.ReferenceEquals(_StreetName, value) != true))
                {
                    _StreetName = value;
                    this.RaisePropertyChanged("StreetName");
                }
            }
        }
        [OptionalField]
        private string _StreetName2;        [DataMember]
        public string StreetName2
        {
            get
            {
                return _StreetName2;
            }
            set
            {
                if ((object.ReferenceEquals(_StreetName2, value) != true))
                {
                    _StreetName2 = value;
                    this.RaisePropertyChanged("StreetName2");
                }
            }
        }
        [OptionalField]
        private string _SubStreetName;        [DataMember]
        public string SubStreetName
        {
            get
            {
                return _SubStreetName;
            }
            set
            {
                if ((object.ReferenceEquals(_SubStreetName, value) != true))
                {
                    _SubStreetName = value;
                    this.RaisePropertyChanged("SubStreetName");
                }
            }
        }
        [OptionalField]
        private string _TrackableNo;        [DataMember]
        public string TrackableNo
        {
            get
            {
                return _TrackableNo;
            }
            set
            {
                if ((object.ReferenceEquals(_TrackableNo, value) != true))
                {
                    _TrackableNo = value;
                    this.RaisePropertyChanged("TrackableNo");
                }
            }
        }
        [OptionalField]
        private bool _bAllReturned;
        [DataMember]
        public bool bAllReturned
        {
            get
            {
                return _bAllReturned;
            }
            set
            {
                if ((_bAllReturned.Equals(value) != true))
                {
                    _bAllReturned = value;
                    this.RaisePropertyChanged("bAllReturned");
                }
            }
        }
        [OptionalField]
        private bool _bCollectByCustomer;        [DataMember]
        public bool bCollectByCustomer
        {
            get
            {
                return _bCollectByCustomer;
            }
            set
            {
                if ((_bCollectByCustomer.Equals(value) != true))
                {
                    _bCollectByCustomer = value;
                    this.RaisePropertyChanged("bCollectByCustomer");
                }
            }
        }
        [OptionalField]
        private bool _bReplacementRequired;
        [DataMember]
        public bool bReplacementRequired
        {
            get
            {
                return _bReplacementRequired;
            }
            set
            {
                if ((_bReplacementRequired.Equals(value) != true))
                {
                    _bReplacementRequired = value;
                    this.RaisePropertyChanged("bReplacementRequired");
                }
            }
        }
        [OptionalField]
        private bool _bReturnDueToDefect;
        [DataMember]
        public bool bReturnDueToDefect
        {
            get
            {
                return _bReturnDueToDefect;
            }
            set
            {
                if ((_bReturnDueToDefect.Equals(value) != true))
                {
                    _bReturnDueToDefect = value;
                    this.RaisePropertyChanged("bReturnDueToDefect");
                }
            }
        }
        [OptionalField]
        private bool _bReturned;
        [DataMember]
        public bool bReturned
        {
            get
            {
                return _bReturned;
            }
            set
            {
                if ((_bReturned.Equals(value) != true))
                {
                    _bReturned = value;
                    this.RaisePropertyChanged("bReturned");
                }
            }
        }

        public event PropertyChangedEventHandler PropertyChanged;

        protected void RaisePropertyChanged(string propertyName)
        {
            PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null))
            {
                propertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
