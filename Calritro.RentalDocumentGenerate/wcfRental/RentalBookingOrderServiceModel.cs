namespace Calritro.RentalDocumentGenerate.wcfRental {
    using System.Runtime.Serialization;
    using System;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingOrderServiceModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booki" +
        "ng")]
    public class RentalBookingOrderServiceModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalTagServiceModel[] AdditionalItemsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AgreementCustomizableReportTemplateIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AgreementTemplateIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AgreementTemplateNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApprovedEmployeeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingInvoiceBM[] BookingInvoicesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingInvoicePaymentBM[] BookingPaymentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BuildingNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BuildingNumberField;
        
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
        private Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] ContactEmailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ContactIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] ContactPhonesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CountryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountryIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerAddressIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.CustomerAddress[] CustomerAddressesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] CustomerContactsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerPhoneField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DefaultAgreementTemplateIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.BookingDefectItem[] DefectItemsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliveryMethodIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DeliveryTaxGroupIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal DeliveryTaxRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> DispatchDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DispatchModeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmployeeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> EstimateDeliveryDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ExternalNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FlatSubPremiseField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal FreezedDepositField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InternalNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceDepositField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] LastUpdatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OrganizationNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> PickupDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] PriceRulesListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalProductAttributeBM[] ProductAttributesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingProductDispatchSiteBM[] ProductDispatchSitesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.BookingProductDocumentServiceModel[] ProductDocumentsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] ProductPriceRulesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingProductBM[] ProductsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingAddressIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalBookingReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalBookingStatusIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalBookingStatusNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RentalDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ReturnCostField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturnModeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SalePersonIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalProductReturnSiteLocationBM[] SiteLocationsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StreetNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string StreetName2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SubStreetNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingTaxProductBM[] TaxProductsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalAmountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal TotalDepositField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfRental.RentalBookingTravelDetailBM[] TravelLocationsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bApprovedField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCancelConfirmationField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCollectByCustomerField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bDepositOverrideField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bExcludeVatField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMinimumMarginApprovedField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bNonChargeableField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bOverLimitApprovedField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalTagServiceModel[] AdditionalItems {
            get {
                return this.AdditionalItemsField;
            }
            set {
                if ((object.ReferenceEquals(this.AdditionalItemsField, value) != true)) {
                    this.AdditionalItemsField = value;
                    this.RaisePropertyChanged("AdditionalItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AgreementCustomizableReportTemplateId {
            get {
                return this.AgreementCustomizableReportTemplateIdField;
            }
            set {
                if ((this.AgreementCustomizableReportTemplateIdField.Equals(value) != true)) {
                    this.AgreementCustomizableReportTemplateIdField = value;
                    this.RaisePropertyChanged("AgreementCustomizableReportTemplateId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AgreementTemplateId {
            get {
                return this.AgreementTemplateIdField;
            }
            set {
                if ((this.AgreementTemplateIdField.Equals(value) != true)) {
                    this.AgreementTemplateIdField = value;
                    this.RaisePropertyChanged("AgreementTemplateId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AgreementTemplateName {
            get {
                return this.AgreementTemplateNameField;
            }
            set {
                if ((object.ReferenceEquals(this.AgreementTemplateNameField, value) != true)) {
                    this.AgreementTemplateNameField = value;
                    this.RaisePropertyChanged("AgreementTemplateName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApprovedEmployeeId {
            get {
                return this.ApprovedEmployeeIdField;
            }
            set {
                if ((this.ApprovedEmployeeIdField.Equals(value) != true)) {
                    this.ApprovedEmployeeIdField = value;
                    this.RaisePropertyChanged("ApprovedEmployeeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingInvoiceBM[] BookingInvoices {
            get {
                return this.BookingInvoicesField;
            }
            set {
                if ((object.ReferenceEquals(this.BookingInvoicesField, value) != true)) {
                    this.BookingInvoicesField = value;
                    this.RaisePropertyChanged("BookingInvoices");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingInvoicePaymentBM[] BookingPayments {
            get {
                return this.BookingPaymentsField;
            }
            set {
                if ((object.ReferenceEquals(this.BookingPaymentsField, value) != true)) {
                    this.BookingPaymentsField = value;
                    this.RaisePropertyChanged("BookingPayments");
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
        public string BuildingNumber {
            get {
                return this.BuildingNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.BuildingNumberField, value) != true)) {
                    this.BuildingNumberField = value;
                    this.RaisePropertyChanged("BuildingNumber");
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
        public Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] ContactEmails {
            get {
                return this.ContactEmailsField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactEmailsField, value) != true)) {
                    this.ContactEmailsField = value;
                    this.RaisePropertyChanged("ContactEmails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ContactId {
            get {
                return this.ContactIdField;
            }
            set {
                if ((this.ContactIdField.Equals(value) != true)) {
                    this.ContactIdField = value;
                    this.RaisePropertyChanged("ContactId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] ContactPhones {
            get {
                return this.ContactPhonesField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactPhonesField, value) != true)) {
                    this.ContactPhonesField = value;
                    this.RaisePropertyChanged("ContactPhones");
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
        public Calritro.RentalDocumentGenerate.wcfRental.CustomerAddress[] CustomerAddresses {
            get {
                return this.CustomerAddressesField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerAddressesField, value) != true)) {
                    this.CustomerAddressesField = value;
                    this.RaisePropertyChanged("CustomerAddresses");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.ReferenceData[] CustomerContacts {
            get {
                return this.CustomerContactsField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerContactsField, value) != true)) {
                    this.CustomerContactsField = value;
                    this.RaisePropertyChanged("CustomerContacts");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerEmail {
            get {
                return this.CustomerEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerEmailField, value) != true)) {
                    this.CustomerEmailField = value;
                    this.RaisePropertyChanged("CustomerEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerId {
            get {
                return this.CustomerIdField;
            }
            set {
                if ((this.CustomerIdField.Equals(value) != true)) {
                    this.CustomerIdField = value;
                    this.RaisePropertyChanged("CustomerId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerName {
            get {
                return this.CustomerNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerNameField, value) != true)) {
                    this.CustomerNameField = value;
                    this.RaisePropertyChanged("CustomerName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerPhone {
            get {
                return this.CustomerPhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerPhoneField, value) != true)) {
                    this.CustomerPhoneField = value;
                    this.RaisePropertyChanged("CustomerPhone");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerReference {
            get {
                return this.CustomerReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerReferenceField, value) != true)) {
                    this.CustomerReferenceField = value;
                    this.RaisePropertyChanged("CustomerReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerTypeId {
            get {
                return this.CustomerTypeIdField;
            }
            set {
                if ((this.CustomerTypeIdField.Equals(value) != true)) {
                    this.CustomerTypeIdField = value;
                    this.RaisePropertyChanged("CustomerTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DefaultAgreementTemplateId {
            get {
                return this.DefaultAgreementTemplateIdField;
            }
            set {
                if ((this.DefaultAgreementTemplateIdField.Equals(value) != true)) {
                    this.DefaultAgreementTemplateIdField = value;
                    this.RaisePropertyChanged("DefaultAgreementTemplateId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.BookingDefectItem[] DefectItems {
            get {
                return this.DefectItemsField;
            }
            set {
                if ((object.ReferenceEquals(this.DefectItemsField, value) != true)) {
                    this.DefectItemsField = value;
                    this.RaisePropertyChanged("DefectItems");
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
        public int EmployeeId {
            get {
                return this.EmployeeIdField;
            }
            set {
                if ((this.EmployeeIdField.Equals(value) != true)) {
                    this.EmployeeIdField = value;
                    this.RaisePropertyChanged("EmployeeId");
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
        public string FlatSubPremise {
            get {
                return this.FlatSubPremiseField;
            }
            set {
                if ((object.ReferenceEquals(this.FlatSubPremiseField, value) != true)) {
                    this.FlatSubPremiseField = value;
                    this.RaisePropertyChanged("FlatSubPremise");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal FreezedDeposit {
            get {
                return this.FreezedDepositField;
            }
            set {
                if ((this.FreezedDepositField.Equals(value) != true)) {
                    this.FreezedDepositField = value;
                    this.RaisePropertyChanged("FreezedDeposit");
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
        public decimal InvoiceDeposit {
            get {
                return this.InvoiceDepositField;
            }
            set {
                if ((this.InvoiceDepositField.Equals(value) != true)) {
                    this.InvoiceDepositField = value;
                    this.RaisePropertyChanged("InvoiceDeposit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] LastUpdated {
            get {
                return this.LastUpdatedField;
            }
            set {
                if ((object.ReferenceEquals(this.LastUpdatedField, value) != true)) {
                    this.LastUpdatedField = value;
                    this.RaisePropertyChanged("LastUpdated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OrganizationName {
            get {
                return this.OrganizationNameField;
            }
            set {
                if ((object.ReferenceEquals(this.OrganizationNameField, value) != true)) {
                    this.OrganizationNameField = value;
                    this.RaisePropertyChanged("OrganizationName");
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
        public Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] PriceRulesList {
            get {
                return this.PriceRulesListField;
            }
            set {
                if ((object.ReferenceEquals(this.PriceRulesListField, value) != true)) {
                    this.PriceRulesListField = value;
                    this.RaisePropertyChanged("PriceRulesList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalProductAttributeBM[] ProductAttributes {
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
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingProductDispatchSiteBM[] ProductDispatchSites {
            get {
                return this.ProductDispatchSitesField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductDispatchSitesField, value) != true)) {
                    this.ProductDispatchSitesField = value;
                    this.RaisePropertyChanged("ProductDispatchSites");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.BookingProductDocumentServiceModel[] ProductDocuments {
            get {
                return this.ProductDocumentsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductDocumentsField, value) != true)) {
                    this.ProductDocumentsField = value;
                    this.RaisePropertyChanged("ProductDocuments");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalProductPriceRuleBM[] ProductPriceRules {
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
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingProductBM[] Products {
            get {
                return this.ProductsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductsField, value) != true)) {
                    this.ProductsField = value;
                    this.RaisePropertyChanged("Products");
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
        public int RentalBookingId {
            get {
                return this.RentalBookingIdField;
            }
            set {
                if ((this.RentalBookingIdField.Equals(value) != true)) {
                    this.RentalBookingIdField = value;
                    this.RaisePropertyChanged("RentalBookingId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalBookingReference {
            get {
                return this.RentalBookingReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalBookingReferenceField, value) != true)) {
                    this.RentalBookingReferenceField = value;
                    this.RaisePropertyChanged("RentalBookingReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalBookingStatusId {
            get {
                return this.RentalBookingStatusIdField;
            }
            set {
                if ((this.RentalBookingStatusIdField.Equals(value) != true)) {
                    this.RentalBookingStatusIdField = value;
                    this.RaisePropertyChanged("RentalBookingStatusId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalBookingStatusName {
            get {
                return this.RentalBookingStatusNameField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalBookingStatusNameField, value) != true)) {
                    this.RentalBookingStatusNameField = value;
                    this.RaisePropertyChanged("RentalBookingStatusName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RentalDate {
            get {
                return this.RentalDateField;
            }
            set {
                if ((this.RentalDateField.Equals(value) != true)) {
                    this.RentalDateField = value;
                    this.RaisePropertyChanged("RentalDate");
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
        public int SalePersonId {
            get {
                return this.SalePersonIdField;
            }
            set {
                if ((this.SalePersonIdField.Equals(value) != true)) {
                    this.SalePersonIdField = value;
                    this.RaisePropertyChanged("SalePersonId");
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
        public Calritro.RentalDocumentGenerate.wcfRental.RentalProductReturnSiteLocationBM[] SiteLocations {
            get {
                return this.SiteLocationsField;
            }
            set {
                if ((object.ReferenceEquals(this.SiteLocationsField, value) != true)) {
                    this.SiteLocationsField = value;
                    this.RaisePropertyChanged("SiteLocations");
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
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingTaxProductBM[] TaxProducts {
            get {
                return this.TaxProductsField;
            }
            set {
                if ((object.ReferenceEquals(this.TaxProductsField, value) != true)) {
                    this.TaxProductsField = value;
                    this.RaisePropertyChanged("TaxProducts");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalAmount {
            get {
                return this.TotalAmountField;
            }
            set {
                if ((this.TotalAmountField.Equals(value) != true)) {
                    this.TotalAmountField = value;
                    this.RaisePropertyChanged("TotalAmount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal TotalDeposit {
            get {
                return this.TotalDepositField;
            }
            set {
                if ((this.TotalDepositField.Equals(value) != true)) {
                    this.TotalDepositField = value;
                    this.RaisePropertyChanged("TotalDeposit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfRental.RentalBookingTravelDetailBM[] TravelLocations {
            get {
                return this.TravelLocationsField;
            }
            set {
                if ((object.ReferenceEquals(this.TravelLocationsField, value) != true)) {
                    this.TravelLocationsField = value;
                    this.RaisePropertyChanged("TravelLocations");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bApproved {
            get {
                return this.bApprovedField;
            }
            set {
                if ((this.bApprovedField.Equals(value) != true)) {
                    this.bApprovedField = value;
                    this.RaisePropertyChanged("bApproved");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bCancelConfirmation {
            get {
                return this.bCancelConfirmationField;
            }
            set {
                if ((this.bCancelConfirmationField.Equals(value) != true)) {
                    this.bCancelConfirmationField = value;
                    this.RaisePropertyChanged("bCancelConfirmation");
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
        public bool bDepositOverride {
            get {
                return this.bDepositOverrideField;
            }
            set {
                if ((this.bDepositOverrideField.Equals(value) != true)) {
                    this.bDepositOverrideField = value;
                    this.RaisePropertyChanged("bDepositOverride");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bExcludeVat {
            get {
                return this.bExcludeVatField;
            }
            set {
                if ((this.bExcludeVatField.Equals(value) != true)) {
                    this.bExcludeVatField = value;
                    this.RaisePropertyChanged("bExcludeVat");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMinimumMarginApproved {
            get {
                return this.bMinimumMarginApprovedField;
            }
            set {
                if ((this.bMinimumMarginApprovedField.Equals(value) != true)) {
                    this.bMinimumMarginApprovedField = value;
                    this.RaisePropertyChanged("bMinimumMarginApproved");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bNonChargeable {
            get {
                return this.bNonChargeableField;
            }
            set {
                if ((this.bNonChargeableField.Equals(value) != true)) {
                    this.bNonChargeableField = value;
                    this.RaisePropertyChanged("bNonChargeable");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bOverLimitApproved {
            get {
                return this.bOverLimitApprovedField;
            }
            set {
                if ((this.bOverLimitApprovedField.Equals(value) != true)) {
                    this.bOverLimitApprovedField = value;
                    this.RaisePropertyChanged("bOverLimitApproved");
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
