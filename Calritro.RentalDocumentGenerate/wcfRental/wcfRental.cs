namespace Calritro.RentalDocumentGenerate.wcfRental {
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalSettings", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalSettings : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BackOficeEmailAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProductDetails[] DamageChargerDetailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DamageChargersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EnableEncryptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EncryptionKeyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EncryptionKeyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ExternalSupplierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ExtraChargersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProductDetails[] ExtraChargersDetailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FileSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FreezDaysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string GuidField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string IsAlowToChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProductDetails[] LateReturnDetailsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LateReturnsChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LostReplaceChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProductDetails[] LostReplaceChargersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PaymentIntegrationSupplierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PymentTemplateIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReturnChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SendReminderField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ServiceURLField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SystemIdentifierField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TimeDurationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TokenRegisterbyDefaultsField;
        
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
        public string AccountCode {
            get {
                return this.AccountCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.AccountCodeField, value) != true)) {
                    this.AccountCodeField = value;
                    this.RaisePropertyChanged("AccountCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BackOficeEmailAddress {
            get {
                return this.BackOficeEmailAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.BackOficeEmailAddressField, value) != true)) {
                    this.BackOficeEmailAddressField = value;
                    this.RaisePropertyChanged("BackOficeEmailAddress");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDetails[] DamageChargerDetails {
            get {
                return this.DamageChargerDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.DamageChargerDetailsField, value) != true)) {
                    this.DamageChargerDetailsField = value;
                    this.RaisePropertyChanged("DamageChargerDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DamageChargers {
            get {
                return this.DamageChargersField;
            }
            set {
                if ((this.DamageChargersField.Equals(value) != true)) {
                    this.DamageChargersField = value;
                    this.RaisePropertyChanged("DamageChargers");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EnableEncryption {
            get {
                return this.EnableEncryptionField;
            }
            set {
                if ((object.ReferenceEquals(this.EnableEncryptionField, value) != true)) {
                    this.EnableEncryptionField = value;
                    this.RaisePropertyChanged("EnableEncryption");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EncryptionKey {
            get {
                return this.EncryptionKeyField;
            }
            set {
                if ((object.ReferenceEquals(this.EncryptionKeyField, value) != true)) {
                    this.EncryptionKeyField = value;
                    this.RaisePropertyChanged("EncryptionKey");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EncryptionKeyName {
            get {
                return this.EncryptionKeyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.EncryptionKeyNameField, value) != true)) {
                    this.EncryptionKeyNameField = value;
                    this.RaisePropertyChanged("EncryptionKeyName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ExternalSupplier {
            get {
                return this.ExternalSupplierField;
            }
            set {
                if ((object.ReferenceEquals(this.ExternalSupplierField, value) != true)) {
                    this.ExternalSupplierField = value;
                    this.RaisePropertyChanged("ExternalSupplier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExtraChargers {
            get {
                return this.ExtraChargersField;
            }
            set {
                if ((this.ExtraChargersField.Equals(value) != true)) {
                    this.ExtraChargersField = value;
                    this.RaisePropertyChanged("ExtraChargers");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDetails[] ExtraChargersDetails {
            get {
                return this.ExtraChargersDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.ExtraChargersDetailsField, value) != true)) {
                    this.ExtraChargersDetailsField = value;
                    this.RaisePropertyChanged("ExtraChargersDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FileSize {
            get {
                return this.FileSizeField;
            }
            set {
                if ((object.ReferenceEquals(this.FileSizeField, value) != true)) {
                    this.FileSizeField = value;
                    this.RaisePropertyChanged("FileSize");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string FreezDays {
            get {
                return this.FreezDaysField;
            }
            set {
                if ((object.ReferenceEquals(this.FreezDaysField, value) != true)) {
                    this.FreezDaysField = value;
                    this.RaisePropertyChanged("FreezDays");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Guid {
            get {
                return this.GuidField;
            }
            set {
                if ((object.ReferenceEquals(this.GuidField, value) != true)) {
                    this.GuidField = value;
                    this.RaisePropertyChanged("Guid");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string IsAlowToCharge {
            get {
                return this.IsAlowToChargeField;
            }
            set {
                if ((object.ReferenceEquals(this.IsAlowToChargeField, value) != true)) {
                    this.IsAlowToChargeField = value;
                    this.RaisePropertyChanged("IsAlowToCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDetails[] LateReturnDetails {
            get {
                return this.LateReturnDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.LateReturnDetailsField, value) != true)) {
                    this.LateReturnDetailsField = value;
                    this.RaisePropertyChanged("LateReturnDetails");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LateReturnsCharge {
            get {
                return this.LateReturnsChargeField;
            }
            set {
                if ((this.LateReturnsChargeField.Equals(value) != true)) {
                    this.LateReturnsChargeField = value;
                    this.RaisePropertyChanged("LateReturnsCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LostReplaceCharge {
            get {
                return this.LostReplaceChargeField;
            }
            set {
                if ((this.LostReplaceChargeField.Equals(value) != true)) {
                    this.LostReplaceChargeField = value;
                    this.RaisePropertyChanged("LostReplaceCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public ProductDetails[] LostReplaceChargers {
            get {
                return this.LostReplaceChargersField;
            }
            set {
                if ((object.ReferenceEquals(this.LostReplaceChargersField, value) != true)) {
                    this.LostReplaceChargersField = value;
                    this.RaisePropertyChanged("LostReplaceChargers");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PaymentIntegrationSupplier {
            get {
                return this.PaymentIntegrationSupplierField;
            }
            set {
                if ((this.PaymentIntegrationSupplierField.Equals(value) != true)) {
                    this.PaymentIntegrationSupplierField = value;
                    this.RaisePropertyChanged("PaymentIntegrationSupplier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PymentTemplateID {
            get {
                return this.PymentTemplateIDField;
            }
            set {
                if ((object.ReferenceEquals(this.PymentTemplateIDField, value) != true)) {
                    this.PymentTemplateIDField = value;
                    this.RaisePropertyChanged("PymentTemplateID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReturnCharge {
            get {
                return this.ReturnChargeField;
            }
            set {
                if ((this.ReturnChargeField.Equals(value) != true)) {
                    this.ReturnChargeField = value;
                    this.RaisePropertyChanged("ReturnCharge");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SendReminder {
            get {
                return this.SendReminderField;
            }
            set {
                if ((object.ReferenceEquals(this.SendReminderField, value) != true)) {
                    this.SendReminderField = value;
                    this.RaisePropertyChanged("SendReminder");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ServiceURL {
            get {
                return this.ServiceURLField;
            }
            set {
                if ((object.ReferenceEquals(this.ServiceURLField, value) != true)) {
                    this.ServiceURLField = value;
                    this.RaisePropertyChanged("ServiceURL");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SystemIdentifier {
            get {
                return this.SystemIdentifierField;
            }
            set {
                if ((object.ReferenceEquals(this.SystemIdentifierField, value) != true)) {
                    this.SystemIdentifierField = value;
                    this.RaisePropertyChanged("SystemIdentifier");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TimeDuration {
            get {
                return this.TimeDurationField;
            }
            set {
                if ((object.ReferenceEquals(this.TimeDurationField, value) != true)) {
                    this.TimeDurationField = value;
                    this.RaisePropertyChanged("TimeDuration");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TokenRegisterbyDefaults {
            get {
                return this.TokenRegisterbyDefaultsField;
            }
            set {
                if ((object.ReferenceEquals(this.TokenRegisterbyDefaultsField, value) != true)) {
                    this.TokenRegisterbyDefaultsField = value;
                    this.RaisePropertyChanged("TokenRegisterbyDefaults");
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
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="RentalSetupUpdateParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    public class RentalSetupUpdateParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeleteIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmailReminderField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalSetup[] RentalSetuplistField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TypeField;
        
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
        public string DeleteIDs {
            get {
                return this.DeleteIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.DeleteIDsField, value) != true)) {
                    this.DeleteIDsField = value;
                    this.RaisePropertyChanged("DeleteIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmailAddress {
            get {
                return this.EmailAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailAddressField, value) != true)) {
                    this.EmailAddressField = value;
                    this.RaisePropertyChanged("EmailAddress");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmailReminder {
            get {
                return this.EmailReminderField;
            }
            set {
                if ((this.EmailReminderField.Equals(value) != true)) {
                    this.EmailReminderField = value;
                    this.RaisePropertyChanged("EmailReminder");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public RentalSetup[] RentalSetuplist {
            get {
                return this.RentalSetuplistField;
            }
            set {
                if ((object.ReferenceEquals(this.RentalSetuplistField, value) != true)) {
                    this.RentalSetuplistField = value;
                    this.RaisePropertyChanged("RentalSetuplist");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionId {
            get {
                return this.SectionIdField;
            }
            set {
                if ((this.SectionIdField.Equals(value) != true)) {
                    this.SectionIdField = value;
                    this.RaisePropertyChanged("SectionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Type {
            get {
                return this.TypeField;
            }
            set {
                if ((this.TypeField.Equals(value) != true)) {
                    this.TypeField = value;
                    this.RaisePropertyChanged("Type");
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
