namespace Calritro.APP.Utility.wcfCustomer {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.ComponentModel;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfB2BCustomerOpportunitySummeryx2l2pLDs : System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int actualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BCustomerOpportunitySummery[] businessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int errorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string errorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string metaDataField;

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
        public int ActualRecordsCount {
            get {
                return this.actualRecordsCountField;
            }
            set {
                if ((this.actualRecordsCountField.Equals(value) != true)) {
                    this.actualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BCustomerOpportunitySummery[] BusinessObjectList {
            get {
                return this.businessObjectListField;
            }
            set {
                if ((object.ReferenceEquals(this.businessObjectListField, value) != true)) {
                    this.businessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.errorCodeField;
            }
            set {
                if ((this.errorCodeField.Equals(value) != true)) {
                    this.errorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.errorMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.errorMessageField, value) != true)) {
                    this.errorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.isErrorField;
            }
            set {
                if ((this.isErrorField.Equals(value) != true)) {
                    this.isErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.metaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.metaDataField, value) != true)) {
                    this.metaDataField = value;
                    this.RaisePropertyChanged("MetaData");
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
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerOpportunitySummery", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public class B2BCustomerOpportunitySummery : System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int nextPageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int previousPageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BCustomerOpportunitySummeryItem[] summeryItemsField;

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
        public int NextPage {
            get {
                return this.nextPageField;
            }
            set {
                if ((this.nextPageField.Equals(value) != true)) {
                    this.nextPageField = value;
                    this.RaisePropertyChanged("NextPage");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PreviousPage {
            get {
                return this.previousPageField;
            }
            set {
                if ((this.previousPageField.Equals(value) != true)) {
                    this.previousPageField = value;
                    this.RaisePropertyChanged("PreviousPage");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BCustomerOpportunitySummeryItem[] SummeryItems {
            get {
                return this.summeryItemsField;
            }
            set {
                if ((object.ReferenceEquals(this.summeryItemsField, value) != true)) {
                    this.summeryItemsField = value;
                    this.RaisePropertyChanged("SummeryItems");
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
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="B2BCustomerOpportunitySummeryItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Customer")]
    public class B2BCustomerOpportunitySummeryItem : System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string connectionCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int connectionCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime connectionDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int externalConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int mainConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string networkField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal opportunityDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityDurationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityHandSetField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime opportunityLastContactedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal opportunityMRCField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityMainPhoneField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int opportunityMinutesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal opportunityMonthlyChargeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityNetworkField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int opportunityNoofconnecectionsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityNotesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal opportunityPotentialRevenueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime opportunityRenewalDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime opportunityRevExpectedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string opportunityTarrifField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int opportunityTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal potentialRevenueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime renewalDateField;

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
        public string ConnectionCategory {
            get {
                return this.connectionCategoryField;
            }
            set {
                if ((object.ReferenceEquals(this.connectionCategoryField, value) != true)) {
                    this.connectionCategoryField = value;
                    this.RaisePropertyChanged("ConnectionCategory");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCount {
            get {
                return this.connectionCountField;
            }
            set {
                if ((this.connectionCountField.Equals(value) != true)) {
                    this.connectionCountField = value;
                    this.RaisePropertyChanged("ConnectionCount");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ConnectionDate {
            get {
                return this.connectionDateField;
            }
            set {
                if ((this.connectionDateField.Equals(value) != true)) {
                    this.connectionDateField = value;
                    this.RaisePropertyChanged("ConnectionDate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ExternalConnectionID {
            get {
                return this.externalConnectionIDField;
            }
            set {
                if ((this.externalConnectionIDField.Equals(value) != true)) {
                    this.externalConnectionIDField = value;
                    this.RaisePropertyChanged("ExternalConnectionID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int MainConnectionID {
            get {
                return this.mainConnectionIDField;
            }
            set {
                if ((this.mainConnectionIDField.Equals(value) != true)) {
                    this.mainConnectionIDField = value;
                    this.RaisePropertyChanged("MainConnectionID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Network {
            get {
                return this.networkField;
            }
            set {
                if ((object.ReferenceEquals(this.networkField, value) != true)) {
                    this.networkField = value;
                    this.RaisePropertyChanged("Network");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal OpportunityData {
            get {
                return this.opportunityDataField;
            }
            set {
                if ((this.opportunityDataField.Equals(value) != true)) {
                    this.opportunityDataField = value;
                    this.RaisePropertyChanged("OpportunityData");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityDuration {
            get {
                return this.opportunityDurationField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityDurationField, value) != true)) {
                    this.opportunityDurationField = value;
                    this.RaisePropertyChanged("OpportunityDuration");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityHandSet {
            get {
                return this.opportunityHandSetField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityHandSetField, value) != true)) {
                    this.opportunityHandSetField = value;
                    this.RaisePropertyChanged("OpportunityHandSet");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime OpportunityLastContacted {
            get {
                return this.opportunityLastContactedField;
            }
            set {
                if ((this.opportunityLastContactedField.Equals(value) != true)) {
                    this.opportunityLastContactedField = value;
                    this.RaisePropertyChanged("OpportunityLastContacted");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal OpportunityMRC {
            get {
                return this.opportunityMRCField;
            }
            set {
                if ((this.opportunityMRCField.Equals(value) != true)) {
                    this.opportunityMRCField = value;
                    this.RaisePropertyChanged("OpportunityMRC");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityMainPhone {
            get {
                return this.opportunityMainPhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityMainPhoneField, value) != true)) {
                    this.opportunityMainPhoneField = value;
                    this.RaisePropertyChanged("OpportunityMainPhone");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OpportunityMinutes {
            get {
                return this.opportunityMinutesField;
            }
            set {
                if ((this.opportunityMinutesField.Equals(value) != true)) {
                    this.opportunityMinutesField = value;
                    this.RaisePropertyChanged("OpportunityMinutes");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal OpportunityMonthlyCharge {
            get {
                return this.opportunityMonthlyChargeField;
            }
            set {
                if ((this.opportunityMonthlyChargeField.Equals(value) != true)) {
                    this.opportunityMonthlyChargeField = value;
                    this.RaisePropertyChanged("OpportunityMonthlyCharge");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityNetwork {
            get {
                return this.opportunityNetworkField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityNetworkField, value) != true)) {
                    this.opportunityNetworkField = value;
                    this.RaisePropertyChanged("OpportunityNetwork");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OpportunityNoofconnecections {
            get {
                return this.opportunityNoofconnecectionsField;
            }
            set {
                if ((this.opportunityNoofconnecectionsField.Equals(value) != true)) {
                    this.opportunityNoofconnecectionsField = value;
                    this.RaisePropertyChanged("OpportunityNoofconnecections");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityNotes {
            get {
                return this.opportunityNotesField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityNotesField, value) != true)) {
                    this.opportunityNotesField = value;
                    this.RaisePropertyChanged("OpportunityNotes");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal OpportunityPotentialRevenue {
            get {
                return this.opportunityPotentialRevenueField;
            }
            set {
                if ((this.opportunityPotentialRevenueField.Equals(value) != true)) {
                    this.opportunityPotentialRevenueField = value;
                    this.RaisePropertyChanged("OpportunityPotentialRevenue");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime OpportunityRenewalDate {
            get {
                return this.opportunityRenewalDateField;
            }
            set {
                if ((this.opportunityRenewalDateField.Equals(value) != true)) {
                    this.opportunityRenewalDateField = value;
                    this.RaisePropertyChanged("OpportunityRenewalDate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime OpportunityRevExpectedDate {
            get {
                return this.opportunityRevExpectedDateField;
            }
            set {
                if ((this.opportunityRevExpectedDateField.Equals(value) != true)) {
                    this.opportunityRevExpectedDateField = value;
                    this.RaisePropertyChanged("OpportunityRevExpectedDate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityStatus {
            get {
                return this.opportunityStatusField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityStatusField, value) != true)) {
                    this.opportunityStatusField = value;
                    this.RaisePropertyChanged("OpportunityStatus");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string OpportunityTarrif {
            get {
                return this.opportunityTarrifField;
            }
            set {
                if ((object.ReferenceEquals(this.opportunityTarrifField, value) != true)) {
                    this.opportunityTarrifField = value;
                    this.RaisePropertyChanged("OpportunityTarrif");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OpportunityText {
            get {
                return this.opportunityTextField;
            }
            set {
                if ((this.opportunityTextField.Equals(value) != true)) {
                    this.opportunityTextField = value;
                    this.RaisePropertyChanged("OpportunityText");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal PotentialRevenue {
            get {
                return this.potentialRevenueField;
            }
            set {
                if ((this.potentialRevenueField.Equals(value) != true)) {
                    this.potentialRevenueField = value;
                    this.RaisePropertyChanged("PotentialRevenue");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RenewalDate {
            get {
                return this.renewalDateField;
            }
            set {
                if ((this.renewalDateField.Equals(value) != true)) {
                    this.renewalDateField = value;
                    this.RaisePropertyChanged("RenewalDate");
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
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfB2BCustomerSetupDatax2l2pLDs : System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int actualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private B2BCustomerSetupData[] businessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int errorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string errorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool isErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string metaDataField;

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
        public int ActualRecordsCount {
            get {
                return this.actualRecordsCountField;
            }
            set {
                if ((this.actualRecordsCountField.Equals(value) != true)) {
                    this.actualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public B2BCustomerSetupData[] BusinessObjectList {
            get {
                return this.businessObjectListField;
            }
            set {
                if ((object.ReferenceEquals(this.businessObjectListField, value) != true)) {
                    this.businessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.errorCodeField;
            }
            set {
                if ((this.errorCodeField.Equals(value) != true)) {
                    this.errorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.errorMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.errorMessageField, value) != true)) {
                    this.errorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.isErrorField;
            }
            set {
                if ((this.isErrorField.Equals(value) != true)) {
                    this.isErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.metaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.metaDataField, value) != true)) {
                    this.metaDataField = value;
                    this.RaisePropertyChanged("MetaData");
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
