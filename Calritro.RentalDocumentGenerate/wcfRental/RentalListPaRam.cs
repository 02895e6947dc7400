namespace Calritro.RentalDocumentGenerate.wcfRental {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalListPaRam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    [System.SerializableAttribute()]
    public class RentalListPaRam : CommonSerchParam {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AccountManagerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CampaingNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerPhoneField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerReferanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DisPatchSiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DispatchDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DispatchFDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DispatchTDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceReferanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProductsNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RentalFDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalPersonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RentalStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RentalTDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RentalValueTwoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturnDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ReturnFDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ReturnTDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TrackingNumberField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AccountManager {
            get {
                return this.AccountManagerField;
            }
            set {
                if ((this.AccountManagerField.Equals(value) != true)) {
                    this.AccountManagerField = value;
                    this.RaisePropertyChanged("AccountManager");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Address {
            get {
                return this.AddressField;
            }
            set {
                if ((object.ReferenceEquals(this.AddressField, value) != true)) {
                    this.AddressField = value;
                    this.RaisePropertyChanged("Address");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CampaingName {
            get {
                return this.CampaingNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CampaingNameField, value) != true)) {
                    this.CampaingNameField = value;
                    this.RaisePropertyChanged("CampaingName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyName {
            get {
                return this.CompanyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyNameField, value) != true)) {
                    this.CompanyNameField = value;
                    this.RaisePropertyChanged("CompanyName");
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
        public string CustomerReferance {
            get {
                return this.CustomerReferanceField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerReferanceField, value) != true)) {
                    this.CustomerReferanceField = value;
                    this.RaisePropertyChanged("CustomerReferance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DisPatchSite {
            get {
                return this.DisPatchSiteField;
            }
            set {
                if ((this.DisPatchSiteField.Equals(value) != true)) {
                    this.DisPatchSiteField = value;
                    this.RaisePropertyChanged("DisPatchSite");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DispatchDate {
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
        public System.DateTime DispatchFDate {
            get {
                return this.DispatchFDateField;
            }
            set {
                if ((this.DispatchFDateField.Equals(value) != true)) {
                    this.DispatchFDateField = value;
                    this.RaisePropertyChanged("DispatchFDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DispatchTDate {
            get {
                return this.DispatchTDateField;
            }
            set {
                if ((this.DispatchTDateField.Equals(value) != true)) {
                    this.DispatchTDateField = value;
                    this.RaisePropertyChanged("DispatchTDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceReferance {
            get {
                return this.InvoiceReferanceField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceReferanceField, value) != true)) {
                    this.InvoiceReferanceField = value;
                    this.RaisePropertyChanged("InvoiceReferance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductStatus {
            get {
                return this.ProductStatusField;
            }
            set {
                if ((this.ProductStatusField.Equals(value) != true)) {
                    this.ProductStatusField = value;
                    this.RaisePropertyChanged("ProductStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductsName {
            get {
                return this.ProductsNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProductsNameField, value) != true)) {
                    this.ProductsNameField = value;
                    this.RaisePropertyChanged("ProductsName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalDate {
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
        public System.DateTime RentalFDate {
            get {
                return this.RentalFDateField;
            }
            set {
                if ((this.RentalFDateField.Equals(value) != true)) {
                    this.RentalFDateField = value;
                    this.RaisePropertyChanged("RentalFDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalPerson {
            get {
                return this.RentalPersonField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalPersonField, value) != true)) {
                    this.RentalPersonField = value;
                    this.RaisePropertyChanged("RentalPerson");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalReference {
            get {
                return this.RentalReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalReferenceField, value) != true)) {
                    this.RentalReferenceField = value;
                    this.RaisePropertyChanged("RentalReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RentalStatus {
            get {
                return this.RentalStatusField;
            }
            set {
                if ((this.RentalStatusField.Equals(value) != true)) {
                    this.RentalStatusField = value;
                    this.RaisePropertyChanged("RentalStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RentalTDate {
            get {
                return this.RentalTDateField;
            }
            set {
                if ((this.RentalTDateField.Equals(value) != true)) {
                    this.RentalTDateField = value;
                    this.RaisePropertyChanged("RentalTDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalValue {
            get {
                return this.RentalValueField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalValueField, value) != true)) {
                    this.RentalValueField = value;
                    this.RaisePropertyChanged("RentalValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string RentalValueTwo {
            get {
                return this.RentalValueTwoField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalValueTwoField, value) != true)) {
                    this.RentalValueTwoField = value;
                    this.RaisePropertyChanged("RentalValueTwo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReturnDate {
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
        public System.DateTime ReturnFDate {
            get {
                return this.ReturnFDateField;
            }
            set {
                if ((this.ReturnFDateField.Equals(value) != true)) {
                    this.ReturnFDateField = value;
                    this.RaisePropertyChanged("ReturnFDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ReturnTDate {
            get {
                return this.ReturnTDateField;
            }
            set {
                if ((this.ReturnTDateField.Equals(value) != true)) {
                    this.ReturnTDateField = value;
                    this.RaisePropertyChanged("ReturnTDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Site {
            get {
                return this.SiteField;
            }
            set {
                if ((this.SiteField.Equals(value) != true)) {
                    this.SiteField = value;
                    this.RaisePropertyChanged("Site");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TrackingNumber {
            get {
                return this.TrackingNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.TrackingNumberField, value) != true)) {
                    this.TrackingNumberField = value;
                    this.RaisePropertyChanged("TrackingNumber");
                }
            }
        }
    }
}
