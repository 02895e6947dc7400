namespace Calritro.RentalDocumentGenerate.wcfRental {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingProductBM", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking")]
    public class RentalBookingProductBM : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal AdditionalCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdditionalNoOfUnitsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal AdditionalPriceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdditionalRentalPriceRuleTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationProductIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal BalanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BuildingNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BuildingNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CityField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CollectByUserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CollectByUserIDNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CollectByUserPhoneNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CollectionSiteIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CountryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountryIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerAddressIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DamageReplaceCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DefectNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliveryMethodIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryTaxAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliveryTaxGroupIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryTaxRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DepositAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DiscountTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DiscountValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DispatchDamageNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> DispatchDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DispatchLocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DispatchModeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DispatchSiteIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> EstimateDeliveryDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ExternalNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime FromDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InternalNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int InvoiceIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceTotalField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal LateReturnCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal LostReplaceCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NoOfUnitsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal PaidAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> PickupDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal PriceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PriceRuleNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalProductAttributeBM[] ProductAttributesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductLocationNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalProductPriceRuleBM[] ProductPriceRulesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductTravelLocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductUniqueIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingAddressIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingDetailIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingItemIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingProductStatusIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingTravelDetailIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalPriceRuleTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalProductPriceRuleIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalTravelLocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ReplacementChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ReturnCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReturnDamageNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ReturnDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturnModeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturnRentalTagStatusIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RuleUnitsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StreetNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StreetName2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SubPremiseField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SubStreetNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ToDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TrackableItemIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TrackableNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TravelPeriodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal VatAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal VatRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAllReturnedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCollectByCustomerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bDidField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bDispatchConfirmationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bOrderConfirmationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bPaymentConfirmationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReplacementRequiredField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnConfirmationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnDueToDefectField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSerializedField;
        
        [System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal AdditionalCost {
            get {
                return this.AdditionalCostField;
            }
            set {
                if ((this.AdditionalCostField.Equals(value) != true)) {
                    this.AdditionalCostField = value;
                    this.RaisePropertyChanged("AdditionalCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdditionalNoOfUnits {
            get {
                return this.AdditionalNoOfUnitsField;
            }
            set {
                if ((this.AdditionalNoOfUnitsField.Equals(value) != true)) {
                    this.AdditionalNoOfUnitsField = value;
                    this.RaisePropertyChanged("AdditionalNoOfUnits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal AdditionalPrice {
            get {
                return this.AdditionalPriceField;
            }
            set {
                if ((this.AdditionalPriceField.Equals(value) != true)) {
                    this.AdditionalPriceField = value;
                    this.RaisePropertyChanged("AdditionalPrice");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdditionalRentalPriceRuleTypeId {
            get {
                return this.AdditionalRentalPriceRuleTypeIdField;
            }
            set {
                if ((this.AdditionalRentalPriceRuleTypeIdField.Equals(value) != true)) {
                    this.AdditionalRentalPriceRuleTypeIdField = value;
                    this.RaisePropertyChanged("AdditionalRentalPriceRuleTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationProductId {
            get {
                return this.ApplicationProductIdField;
            }
            set {
                if ((this.ApplicationProductIdField.Equals(value) != true)) {
                    this.ApplicationProductIdField = value;
                    this.RaisePropertyChanged("ApplicationProductId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Balance {
            get {
                return this.BalanceField;
            }
            set {
                if ((this.BalanceField.Equals(value) != true)) {
                    this.BalanceField = value;
                    this.RaisePropertyChanged("Balance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BuildingName {
            get {
                return this.BuildingNameField;
            }
            set {
                if ((object.ReferenceEquals(this.BuildingNameField, value) != true)) {
                    this.BuildingNameField = value;
                    this.RaisePropertyChanged("BuildingName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BuildingNo {
            get {
                return this.BuildingNoField;
            }
            set {
                if ((object.ReferenceEquals(this.BuildingNoField, value) != true)) {
                    this.BuildingNoField = value;
                    this.RaisePropertyChanged("BuildingNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string City {
            get {
                return this.CityField;
            }
            set {
                if ((object.ReferenceEquals(this.CityField, value) != true)) {
                    this.CityField = value;
                    this.RaisePropertyChanged("City");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CollectByUser {
            get {
                return this.CollectByUserField;
            }
            set {
                if ((object.ReferenceEquals(this.CollectByUserField, value) != true)) {
                    this.CollectByUserField = value;
                    this.RaisePropertyChanged("CollectByUser");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CollectByUserIDNo {
            get {
                return this.CollectByUserIDNoField;
            }
            set {
                if ((object.ReferenceEquals(this.CollectByUserIDNoField, value) != true)) {
                    this.CollectByUserIDNoField = value;
                    this.RaisePropertyChanged("CollectByUserIDNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CollectByUserPhoneNo {
            get {
                return this.CollectByUserPhoneNoField;
            }
            set {
                if ((object.ReferenceEquals(this.CollectByUserPhoneNoField, value) != true)) {
                    this.CollectByUserPhoneNoField = value;
                    this.RaisePropertyChanged("CollectByUserPhoneNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CollectionSiteId {
            get {
                return this.CollectionSiteIdField;
            }
            set {
                if ((this.CollectionSiteIdField.Equals(value) != true)) {
                    this.CollectionSiteIdField = value;
                    this.RaisePropertyChanged("CollectionSiteId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Cost {
            get {
                return this.CostField;
            }
            set {
                if ((this.CostField.Equals(value) != true)) {
                    this.CostField = value;
                    this.RaisePropertyChanged("Cost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Country {
            get {
                return this.CountryField;
            }
            set {
                if ((object.ReferenceEquals(this.CountryField, value) != true)) {
                    this.CountryField = value;
                    this.RaisePropertyChanged("Country");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CountryId {
            get {
                return this.CountryIdField;
            }
            set {
                if ((this.CountryIdField.Equals(value) != true)) {
                    this.CountryIdField = value;
                    this.RaisePropertyChanged("CountryId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerAddressId {
            get {
                return this.CustomerAddressIdField;
            }
            set {
                if ((this.CustomerAddressIdField.Equals(value) != true)) {
                    this.CustomerAddressIdField = value;
                    this.RaisePropertyChanged("CustomerAddressId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DamageReplaceCost {
            get {
                return this.DamageReplaceCostField;
            }
            set {
                if ((this.DamageReplaceCostField.Equals(value) != true)) {
                    this.DamageReplaceCostField = value;
                    this.RaisePropertyChanged("DamageReplaceCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DefectNote {
            get {
                return this.DefectNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.DefectNoteField, value) != true)) {
                    this.DefectNoteField = value;
                    this.RaisePropertyChanged("DefectNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryCharge {
            get {
                return this.DeliveryChargeField;
            }
            set {
                if ((this.DeliveryChargeField.Equals(value) != true)) {
                    this.DeliveryChargeField = value;
                    this.RaisePropertyChanged("DeliveryCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryCost {
            get {
                return this.DeliveryCostField;
            }
            set {
                if ((this.DeliveryCostField.Equals(value) != true)) {
                    this.DeliveryCostField = value;
                    this.RaisePropertyChanged("DeliveryCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DeliveryMethodId {
            get {
                return this.DeliveryMethodIdField;
            }
            set {
                if ((this.DeliveryMethodIdField.Equals(value) != true)) {
                    this.DeliveryMethodIdField = value;
                    this.RaisePropertyChanged("DeliveryMethodId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryTaxAmount {
            get {
                return this.DeliveryTaxAmountField;
            }
            set {
                if ((this.DeliveryTaxAmountField.Equals(value) != true)) {
                    this.DeliveryTaxAmountField = value;
                    this.RaisePropertyChanged("DeliveryTaxAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DeliveryTaxGroupId {
            get {
                return this.DeliveryTaxGroupIdField;
            }
            set {
                if ((this.DeliveryTaxGroupIdField.Equals(value) != true)) {
                    this.DeliveryTaxGroupIdField = value;
                    this.RaisePropertyChanged("DeliveryTaxGroupId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DeliveryTaxRate {
            get {
                return this.DeliveryTaxRateField;
            }
            set {
                if ((this.DeliveryTaxRateField.Equals(value) != true)) {
                    this.DeliveryTaxRateField = value;
                    this.RaisePropertyChanged("DeliveryTaxRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DepositAmount {
            get {
                return this.DepositAmountField;
            }
            set {
                if ((this.DepositAmountField.Equals(value) != true)) {
                    this.DepositAmountField = value;
                    this.RaisePropertyChanged("DepositAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DiscountTypeId {
            get {
                return this.DiscountTypeIdField;
            }
            set {
                if ((this.DiscountTypeIdField.Equals(value) != true)) {
                    this.DiscountTypeIdField = value;
                    this.RaisePropertyChanged("DiscountTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal DiscountValue {
            get {
                return this.DiscountValueField;
            }
            set {
                if ((this.DiscountValueField.Equals(value) != true)) {
                    this.DiscountValueField = value;
                    this.RaisePropertyChanged("DiscountValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DispatchDamageNote {
            get {
                return this.DispatchDamageNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.DispatchDamageNoteField, value) != true)) {
                    this.DispatchDamageNoteField = value;
                    this.RaisePropertyChanged("DispatchDamageNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> DispatchDate {
            get {
                return this.DispatchDateField;
            }
            set {
                if ((this.DispatchDateField.Equals(value) != true)) {
                    this.DispatchDateField = value;
                    this.RaisePropertyChanged("DispatchDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DispatchLocationId {
            get {
                return this.DispatchLocationIdField;
            }
            set {
                if ((this.DispatchLocationIdField.Equals(value) != true)) {
                    this.DispatchLocationIdField = value;
                    this.RaisePropertyChanged("DispatchLocationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DispatchModeId {
            get {
                return this.DispatchModeIdField;
            }
            set {
                if ((this.DispatchModeIdField.Equals(value) != true)) {
                    this.DispatchModeIdField = value;
                    this.RaisePropertyChanged("DispatchModeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DispatchSiteId {
            get {
                return this.DispatchSiteIdField;
            }
            set {
                if ((this.DispatchSiteIdField.Equals(value) != true)) {
                    this.DispatchSiteIdField = value;
                    this.RaisePropertyChanged("DispatchSiteId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> EstimateDeliveryDate {
            get {
                return this.EstimateDeliveryDateField;
            }
            set {
                if ((this.EstimateDeliveryDateField.Equals(value) != true)) {
                    this.EstimateDeliveryDateField = value;
                    this.RaisePropertyChanged("EstimateDeliveryDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExternalNote {
            get {
                return this.ExternalNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.ExternalNoteField, value) != true)) {
                    this.ExternalNoteField = value;
                    this.RaisePropertyChanged("ExternalNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime FromDate {
            get {
                return this.FromDateField;
            }
            set {
                if ((this.FromDateField.Equals(value) != true)) {
                    this.FromDateField = value;
                    this.RaisePropertyChanged("FromDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InternalNote {
            get {
                return this.InternalNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.InternalNoteField, value) != true)) {
                    this.InternalNoteField = value;
                    this.RaisePropertyChanged("InternalNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int InvoiceId {
            get {
                return this.InvoiceIdField;
            }
            set {
                if ((this.InvoiceIdField.Equals(value) != true)) {
                    this.InvoiceIdField = value;
                    this.RaisePropertyChanged("InvoiceId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceReference {
            get {
                return this.InvoiceReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceReferenceField, value) != true)) {
                    this.InvoiceReferenceField = value;
                    this.RaisePropertyChanged("InvoiceReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceTotal {
            get {
                return this.InvoiceTotalField;
            }
            set {
                if ((this.InvoiceTotalField.Equals(value) != true)) {
                    this.InvoiceTotalField = value;
                    this.RaisePropertyChanged("InvoiceTotal");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal LateReturnCost {
            get {
                return this.LateReturnCostField;
            }
            set {
                if ((this.LateReturnCostField.Equals(value) != true)) {
                    this.LateReturnCostField = value;
                    this.RaisePropertyChanged("LateReturnCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal LostReplaceCost {
            get {
                return this.LostReplaceCostField;
            }
            set {
                if ((this.LostReplaceCostField.Equals(value) != true)) {
                    this.LostReplaceCostField = value;
                    this.RaisePropertyChanged("LostReplaceCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NoOfUnits {
            get {
                return this.NoOfUnitsField;
            }
            set {
                if ((this.NoOfUnitsField.Equals(value) != true)) {
                    this.NoOfUnitsField = value;
                    this.RaisePropertyChanged("NoOfUnits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal PaidAmount {
            get {
                return this.PaidAmountField;
            }
            set {
                if ((this.PaidAmountField.Equals(value) != true)) {
                    this.PaidAmountField = value;
                    this.RaisePropertyChanged("PaidAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> PickupDate {
            get {
                return this.PickupDateField;
            }
            set {
                if ((this.PickupDateField.Equals(value) != true)) {
                    this.PickupDateField = value;
                    this.RaisePropertyChanged("PickupDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCode {
            get {
                return this.PostCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeField, value) != true)) {
                    this.PostCodeField = value;
                    this.RaisePropertyChanged("PostCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Price {
            get {
                return this.PriceField;
            }
            set {
                if ((this.PriceField.Equals(value) != true)) {
                    this.PriceField = value;
                    this.RaisePropertyChanged("Price");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PriceRuleName {
            get {
                return this.PriceRuleNameField;
            }
            set {
                if ((object.ReferenceEquals(this.PriceRuleNameField, value) != true)) {
                    this.PriceRuleNameField = value;
                    this.RaisePropertyChanged("PriceRuleName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public RentalProductAttributeBM[] ProductAttributes {
            get {
                return this.ProductAttributesField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductAttributesField, value) != true)) {
                    this.ProductAttributesField = value;
                    this.RaisePropertyChanged("ProductAttributes");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductCode {
            get {
                return this.ProductCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductCodeField, value) != true)) {
                    this.ProductCodeField = value;
                    this.RaisePropertyChanged("ProductCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductId {
            get {
                return this.ProductIdField;
            }
            set {
                if ((this.ProductIdField.Equals(value) != true)) {
                    this.ProductIdField = value;
                    this.RaisePropertyChanged("ProductId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductLocationName {
            get {
                return this.ProductLocationNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductLocationNameField, value) != true)) {
                    this.ProductLocationNameField = value;
                    this.RaisePropertyChanged("ProductLocationName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductName {
            get {
                return this.ProductNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductNameField, value) != true)) {
                    this.ProductNameField = value;
                    this.RaisePropertyChanged("ProductName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public RentalProductPriceRuleBM[] ProductPriceRules {
            get {
                return this.ProductPriceRulesField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductPriceRulesField, value) != true)) {
                    this.ProductPriceRulesField = value;
                    this.RaisePropertyChanged("ProductPriceRules");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductTravelLocationId {
            get {
                return this.ProductTravelLocationIdField;
            }
            set {
                if ((this.ProductTravelLocationIdField.Equals(value) != true)) {
                    this.ProductTravelLocationIdField = value;
                    this.RaisePropertyChanged("ProductTravelLocationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductTypeId {
            get {
                return this.ProductTypeIdField;
            }
            set {
                if ((this.ProductTypeIdField.Equals(value) != true)) {
                    this.ProductTypeIdField = value;
                    this.RaisePropertyChanged("ProductTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductUniqueId {
            get {
                return this.ProductUniqueIdField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductUniqueIdField, value) != true)) {
                    this.ProductUniqueIdField = value;
                    this.RaisePropertyChanged("ProductUniqueId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingAddressId {
            get {
                return this.RentalBookingAddressIdField;
            }
            set {
                if ((this.RentalBookingAddressIdField.Equals(value) != true)) {
                    this.RentalBookingAddressIdField = value;
                    this.RaisePropertyChanged("RentalBookingAddressId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingDetailId {
            get {
                return this.RentalBookingDetailIdField;
            }
            set {
                if ((this.RentalBookingDetailIdField.Equals(value) != true)) {
                    this.RentalBookingDetailIdField = value;
                    this.RaisePropertyChanged("RentalBookingDetailId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingItemId {
            get {
                return this.RentalBookingItemIdField;
            }
            set {
                if ((this.RentalBookingItemIdField.Equals(value) != true)) {
                    this.RentalBookingItemIdField = value;
                    this.RaisePropertyChanged("RentalBookingItemId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingProductStatusId {
            get {
                return this.RentalBookingProductStatusIdField;
            }
            set {
                if ((this.RentalBookingProductStatusIdField.Equals(value) != true)) {
                    this.RentalBookingProductStatusIdField = value;
                    this.RaisePropertyChanged("RentalBookingProductStatusId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingTravelDetailId {
            get {
                return this.RentalBookingTravelDetailIdField;
            }
            set {
                if ((this.RentalBookingTravelDetailIdField.Equals(value) != true)) {
                    this.RentalBookingTravelDetailIdField = value;
                    this.RaisePropertyChanged("RentalBookingTravelDetailId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalPriceRuleTypeId {
            get {
                return this.RentalPriceRuleTypeIdField;
            }
            set {
                if ((this.RentalPriceRuleTypeIdField.Equals(value) != true)) {
                    this.RentalPriceRuleTypeIdField = value;
                    this.RaisePropertyChanged("RentalPriceRuleTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalProductPriceRuleId {
            get {
                return this.RentalProductPriceRuleIdField;
            }
            set {
                if ((this.RentalProductPriceRuleIdField.Equals(value) != true)) {
                    this.RentalProductPriceRuleIdField = value;
                    this.RaisePropertyChanged("RentalProductPriceRuleId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalTravelLocationId {
            get {
                return this.RentalTravelLocationIdField;
            }
            set {
                if ((this.RentalTravelLocationIdField.Equals(value) != true)) {
                    this.RentalTravelLocationIdField = value;
                    this.RaisePropertyChanged("RentalTravelLocationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ReplacementCharge {
            get {
                return this.ReplacementChargeField;
            }
            set {
                if ((this.ReplacementChargeField.Equals(value) != true)) {
                    this.ReplacementChargeField = value;
                    this.RaisePropertyChanged("ReplacementCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ReturnCost {
            get {
                return this.ReturnCostField;
            }
            set {
                if ((this.ReturnCostField.Equals(value) != true)) {
                    this.ReturnCostField = value;
                    this.RaisePropertyChanged("ReturnCost");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReturnDamageNote {
            get {
                return this.ReturnDamageNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.ReturnDamageNoteField, value) != true)) {
                    this.ReturnDamageNoteField = value;
                    this.RaisePropertyChanged("ReturnDamageNote");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ReturnDate {
            get {
                return this.ReturnDateField;
            }
            set {
                if ((this.ReturnDateField.Equals(value) != true)) {
                    this.ReturnDateField = value;
                    this.RaisePropertyChanged("ReturnDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReturnModeId {
            get {
                return this.ReturnModeIdField;
            }
            set {
                if ((this.ReturnModeIdField.Equals(value) != true)) {
                    this.ReturnModeIdField = value;
                    this.RaisePropertyChanged("ReturnModeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReturnRentalTagStatusId {
            get {
                return this.ReturnRentalTagStatusIdField;
            }
            set {
                if ((this.ReturnRentalTagStatusIdField.Equals(value) != true)) {
                    this.ReturnRentalTagStatusIdField = value;
                    this.RaisePropertyChanged("ReturnRentalTagStatusId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RuleUnits {
            get {
                return this.RuleUnitsField;
            }
            set {
                if ((this.RuleUnitsField.Equals(value) != true)) {
                    this.RuleUnitsField = value;
                    this.RaisePropertyChanged("RuleUnits");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SiteId {
            get {
                return this.SiteIdField;
            }
            set {
                if ((this.SiteIdField.Equals(value) != true)) {
                    this.SiteIdField = value;
                    this.RaisePropertyChanged("SiteId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string State {
            get {
                return this.StateField;
            }
            set {
                if ((object.ReferenceEquals(this.StateField, value) != true)) {
                    this.StateField = value;
                    this.RaisePropertyChanged("State");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Status {
            get {
                return this.StatusField;
            }
            set {
                if ((object.ReferenceEquals(this.StatusField, value) != true)) {
                    this.StatusField = value;
                    this.RaisePropertyChanged("Status");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StreetName {
            get {
                return this.StreetNameField;
            }
            set {
                if ((object.ReferenceEquals(this.StreetNameField, value) != true)) {
                    this.StreetNameField = value;
                    this.RaisePropertyChanged("StreetName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string StreetName2 {
            get {
                return this.StreetName2Field;
            }
            set {
                if ((object.ReferenceEquals(this.StreetName2Field, value) != true)) {
                    this.StreetName2Field = value;
                    this.RaisePropertyChanged("StreetName2");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SubPremise {
            get {
                return this.SubPremiseField;
            }
            set {
                if ((object.ReferenceEquals(this.SubPremiseField, value) != true)) {
                    this.SubPremiseField = value;
                    this.RaisePropertyChanged("SubPremise");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SubStreetName {
            get {
                return this.SubStreetNameField;
            }
            set {
                if ((object.ReferenceEquals(this.SubStreetNameField, value) != true)) {
                    this.SubStreetNameField = value;
                    this.RaisePropertyChanged("SubStreetName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ToDate {
            get {
                return this.ToDateField;
            }
            set {
                if ((this.ToDateField.Equals(value) != true)) {
                    this.ToDateField = value;
                    this.RaisePropertyChanged("ToDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TrackableItemId {
            get {
                return this.TrackableItemIdField;
            }
            set {
                if ((this.TrackableItemIdField.Equals(value) != true)) {
                    this.TrackableItemIdField = value;
                    this.RaisePropertyChanged("TrackableItemId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TrackableNo {
            get {
                return this.TrackableNoField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackableNoField, value) != true)) {
                    this.TrackableNoField = value;
                    this.RaisePropertyChanged("TrackableNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TravelPeriod {
            get {
                return this.TravelPeriodField;
            }
            set {
                if ((this.TravelPeriodField.Equals(value) != true)) {
                    this.TravelPeriodField = value;
                    this.RaisePropertyChanged("TravelPeriod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal VatAmount {
            get {
                return this.VatAmountField;
            }
            set {
                if ((this.VatAmountField.Equals(value) != true)) {
                    this.VatAmountField = value;
                    this.RaisePropertyChanged("VatAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal VatRate {
            get {
                return this.VatRateField;
            }
            set {
                if ((this.VatRateField.Equals(value) != true)) {
                    this.VatRateField = value;
                    this.RaisePropertyChanged("VatRate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAllReturned {
            get {
                return this.bAllReturnedField;
            }
            set {
                if ((this.bAllReturnedField.Equals(value) != true)) {
                    this.bAllReturnedField = value;
                    this.RaisePropertyChanged("bAllReturned");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bCollectByCustomer {
            get {
                return this.bCollectByCustomerField;
            }
            set {
                if ((this.bCollectByCustomerField.Equals(value) != true)) {
                    this.bCollectByCustomerField = value;
                    this.RaisePropertyChanged("bCollectByCustomer");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bDid {
            get {
                return this.bDidField;
            }
            set {
                if ((this.bDidField.Equals(value) != true)) {
                    this.bDidField = value;
                    this.RaisePropertyChanged("bDid");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bDispatchConfirmation {
            get {
                return this.bDispatchConfirmationField;
            }
            set {
                if ((this.bDispatchConfirmationField.Equals(value) != true)) {
                    this.bDispatchConfirmationField = value;
                    this.RaisePropertyChanged("bDispatchConfirmation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bOrderConfirmation {
            get {
                return this.bOrderConfirmationField;
            }
            set {
                if ((this.bOrderConfirmationField.Equals(value) != true)) {
                    this.bOrderConfirmationField = value;
                    this.RaisePropertyChanged("bOrderConfirmation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bPaymentConfirmation {
            get {
                return this.bPaymentConfirmationField;
            }
            set {
                if ((this.bPaymentConfirmationField.Equals(value) != true)) {
                    this.bPaymentConfirmationField = value;
                    this.RaisePropertyChanged("bPaymentConfirmation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReplacementRequired {
            get {
                return this.bReplacementRequiredField;
            }
            set {
                if ((this.bReplacementRequiredField.Equals(value) != true)) {
                    this.bReplacementRequiredField = value;
                    this.RaisePropertyChanged("bReplacementRequired");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReturnConfirmation {
            get {
                return this.bReturnConfirmationField;
            }
            set {
                if ((this.bReturnConfirmationField.Equals(value) != true)) {
                    this.bReturnConfirmationField = value;
                    this.RaisePropertyChanged("bReturnConfirmation");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReturnDueToDefect {
            get {
                return this.bReturnDueToDefectField;
            }
            set {
                if ((this.bReturnDueToDefectField.Equals(value) != true)) {
                    this.bReturnDueToDefectField = value;
                    this.RaisePropertyChanged("bReturnDueToDefect");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSerialized {
            get {
                return this.bSerializedField;
            }
            set {
                if ((this.bSerializedField.Equals(value) != true)) {
                    this.bSerializedField = value;
                    this.RaisePropertyChanged("bSerialized");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
