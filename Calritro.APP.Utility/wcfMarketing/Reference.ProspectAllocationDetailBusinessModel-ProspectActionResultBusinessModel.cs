namespace Calritro.APP.Utility.wcfMarketing {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationDetailBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationDetailBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocatedCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationDetailIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OwnerIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProcessedCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMakeAccountManagerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int bNewField;
        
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
        public int AllocatedCount {
            get {
                return this.AllocatedCountField;
            }
            set {
                if ((this.AllocatedCountField.Equals(value) != true)) {
                    this.AllocatedCountField = value;
                    this.RaisePropertyChanged("AllocatedCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CallListAllocationDetailId {
            get {
                return this.CallListAllocationDetailIdField;
            }
            set {
                if ((this.CallListAllocationDetailIdField.Equals(value) != true)) {
                    this.CallListAllocationDetailIdField = value;
                    this.RaisePropertyChanged("CallListAllocationDetailId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                if ((object.ReferenceEquals(this.NameField, value) != true)) {
                    this.NameField = value;
                    this.RaisePropertyChanged("Name");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OptionId {
            get {
                return this.OptionIdField;
            }
            set {
                if ((this.OptionIdField.Equals(value) != true)) {
                    this.OptionIdField = value;
                    this.RaisePropertyChanged("OptionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OwnerId {
            get {
                return this.OwnerIdField;
            }
            set {
                if ((this.OwnerIdField.Equals(value) != true)) {
                    this.OwnerIdField = value;
                    this.RaisePropertyChanged("OwnerId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProcessedCount {
            get {
                return this.ProcessedCountField;
            }
            set {
                if ((this.ProcessedCountField.Equals(value) != true)) {
                    this.ProcessedCountField = value;
                    this.RaisePropertyChanged("ProcessedCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMakeAccountManager {
            get {
                return this.bMakeAccountManagerField;
            }
            set {
                if ((this.bMakeAccountManagerField.Equals(value) != true)) {
                    this.bMakeAccountManagerField = value;
                    this.RaisePropertyChanged("bMakeAccountManager");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int bNew {
            get {
                return this.bNewField;
            }
            set {
                if ((this.bNewField.Equals(value) != true)) {
                    this.bNewField = value;
                    this.RaisePropertyChanged("bNew");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationSaveBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationSaveBusinessModel : global::Calritro.APP.Utility.wcfMarketing.MarketingBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountManagerIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountManagerValuesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocationOptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocationTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DeletedIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfMarketing.ProspectDetailSaveBusinessModel[] InsertListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAllocationChangedField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountManagerIDs {
            get {
                return this.AccountManagerIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.AccountManagerIDsField, value) != true)) {
                    this.AccountManagerIDsField = value;
                    this.RaisePropertyChanged("AccountManagerIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountManagerValues {
            get {
                return this.AccountManagerValuesField;
            }
            set {
                if ((object.ReferenceEquals(this.AccountManagerValuesField, value) != true)) {
                    this.AccountManagerValuesField = value;
                    this.RaisePropertyChanged("AccountManagerValues");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AllocationOptionId {
            get {
                return this.AllocationOptionIdField;
            }
            set {
                if ((this.AllocationOptionIdField.Equals(value) != true)) {
                    this.AllocationOptionIdField = value;
                    this.RaisePropertyChanged("AllocationOptionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AllocationTypeId {
            get {
                return this.AllocationTypeIdField;
            }
            set {
                if ((this.AllocationTypeIdField.Equals(value) != true)) {
                    this.AllocationTypeIdField = value;
                    this.RaisePropertyChanged("AllocationTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CallListAllocationId {
            get {
                return this.CallListAllocationIdField;
            }
            set {
                if ((this.CallListAllocationIdField.Equals(value) != true)) {
                    this.CallListAllocationIdField = value;
                    this.RaisePropertyChanged("CallListAllocationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignId {
            get {
                return this.CampaignIdField;
            }
            set {
                if ((this.CampaignIdField.Equals(value) != true)) {
                    this.CampaignIdField = value;
                    this.RaisePropertyChanged("CampaignId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DeletedIDs {
            get {
                return this.DeletedIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.DeletedIDsField, value) != true)) {
                    this.DeletedIDsField = value;
                    this.RaisePropertyChanged("DeletedIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfMarketing.ProspectDetailSaveBusinessModel[] InsertList {
            get {
                return this.InsertListField;
            }
            set {
                if ((object.ReferenceEquals(this.InsertListField, value) != true)) {
                    this.InsertListField = value;
                    this.RaisePropertyChanged("InsertList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAllocationChanged {
            get {
                return this.bAllocationChangedField;
            }
            set {
                if ((this.bAllocationChangedField.Equals(value) != true)) {
                    this.bAllocationChangedField = value;
                    this.RaisePropertyChanged("bAllocationChanged");
                }
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectDetailSaveBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectDetailSaveBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OwnerIdField;
        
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
        public int OwnerId {
            get {
                return this.OwnerIdField;
            }
            set {
                if ((this.OwnerIdField.Equals(value) != true)) {
                    this.OwnerIdField = value;
                    this.RaisePropertyChanged("OwnerId");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationSaveResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectAllocationSaveResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationIdField;
        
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
        public int CallListAllocationId {
            get {
                return this.CallListAllocationIdField;
            }
            set {
                if ((this.CallListAllocationIdField.Equals(value) != true)) {
                    this.CallListAllocationIdField = value;
                    this.RaisePropertyChanged("CallListAllocationId");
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
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectActionParamBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectActionParamBusinessModel : global::Calritro.APP.Utility.wcfMarketing.MarketingBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallResultIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReAssignFromCallResultIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReAssignIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReAssignToCallResultIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SearchOptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SelectedIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsAscendingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSelectAllField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSingleActionField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActionCount {
            get {
                return this.ActionCountField;
            }
            set {
                if ((this.ActionCountField.Equals(value) != true)) {
                    this.ActionCountField = value;
                    this.RaisePropertyChanged("ActionCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActionTypeId {
            get {
                return this.ActionTypeIdField;
            }
            set {
                if ((this.ActionTypeIdField.Equals(value) != true)) {
                    this.ActionTypeIdField = value;
                    this.RaisePropertyChanged("ActionTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CallListAllocationId {
            get {
                return this.CallListAllocationIdField;
            }
            set {
                if ((this.CallListAllocationIdField.Equals(value) != true)) {
                    this.CallListAllocationIdField = value;
                    this.RaisePropertyChanged("CallListAllocationId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CallResultId {
            get {
                return this.CallResultIdField;
            }
            set {
                if ((this.CallResultIdField.Equals(value) != true)) {
                    this.CallResultIdField = value;
                    this.RaisePropertyChanged("CallResultId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignId {
            get {
                return this.CampaignIdField;
            }
            set {
                if ((this.CampaignIdField.Equals(value) != true)) {
                    this.CampaignIdField = value;
                    this.RaisePropertyChanged("CampaignId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderTypeId {
            get {
                return this.OrderTypeIdField;
            }
            set {
                if ((this.OrderTypeIdField.Equals(value) != true)) {
                    this.OrderTypeIdField = value;
                    this.RaisePropertyChanged("OrderTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReAssignFromCallResultId {
            get {
                return this.ReAssignFromCallResultIdField;
            }
            set {
                if ((this.ReAssignFromCallResultIdField.Equals(value) != true)) {
                    this.ReAssignFromCallResultIdField = value;
                    this.RaisePropertyChanged("ReAssignFromCallResultId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ReAssignIDs {
            get {
                return this.ReAssignIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.ReAssignIDsField, value) != true)) {
                    this.ReAssignIDsField = value;
                    this.RaisePropertyChanged("ReAssignIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReAssignToCallResultId {
            get {
                return this.ReAssignToCallResultIdField;
            }
            set {
                if ((this.ReAssignToCallResultIdField.Equals(value) != true)) {
                    this.ReAssignToCallResultIdField = value;
                    this.RaisePropertyChanged("ReAssignToCallResultId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SearchOptionId {
            get {
                return this.SearchOptionIdField;
            }
            set {
                if ((this.SearchOptionIdField.Equals(value) != true)) {
                    this.SearchOptionIdField = value;
                    this.RaisePropertyChanged("SearchOptionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchText {
            get {
                return this.SearchTextField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchTextField, value) != true)) {
                    this.SearchTextField = value;
                    this.RaisePropertyChanged("SearchText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SelectedIDs {
            get {
                return this.SelectedIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.SelectedIDsField, value) != true)) {
                    this.SelectedIDsField = value;
                    this.RaisePropertyChanged("SelectedIDs");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIsAscending {
            get {
                return this.bIsAscendingField;
            }
            set {
                if ((this.bIsAscendingField.Equals(value) != true)) {
                    this.bIsAscendingField = value;
                    this.RaisePropertyChanged("bIsAscending");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSelectAll {
            get {
                return this.bSelectAllField;
            }
            set {
                if ((this.bSelectAllField.Equals(value) != true)) {
                    this.bSelectAllField = value;
                    this.RaisePropertyChanged("bSelectAll");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSingleAction {
            get {
                return this.bSingleActionField;
            }
            set {
                if ((this.bSingleActionField.Equals(value) != true)) {
                    this.bSingleActionField = value;
                    this.RaisePropertyChanged("bSingleAction");
                }
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectActionResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public partial class ProspectActionResultBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaveStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SelectedCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int UpdateCountField;
        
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
        public int SaveStatus {
            get {
                return this.SaveStatusField;
            }
            set {
                if ((this.SaveStatusField.Equals(value) != true)) {
                    this.SaveStatusField = value;
                    this.RaisePropertyChanged("SaveStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SelectedCount {
            get {
                return this.SelectedCountField;
            }
            set {
                if ((this.SelectedCountField.Equals(value) != true)) {
                    this.SelectedCountField = value;
                    this.RaisePropertyChanged("SelectedCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int UpdateCount {
            get {
                return this.UpdateCountField;
            }
            set {
                if ((this.UpdateCountField.Equals(value) != true)) {
                    this.UpdateCountField = value;
                    this.RaisePropertyChanged("UpdateCount");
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
