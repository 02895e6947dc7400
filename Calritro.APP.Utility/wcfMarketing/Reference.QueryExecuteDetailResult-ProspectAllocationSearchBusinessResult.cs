#pragma warning disable 1591

namespace Calritro.APP.Utility.wcfMarketing {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Runtime.Serialization;

    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryExecuteDetailResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class QueryExecuteDetailResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string[] HeaderListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private QueryOutputFieldBusinessModel[] OutputFieldsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string[][] ProspectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private QueryExecuteProspectListBusinessModel[] ProspectMasterDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] SeletedFieldListField;
        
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
        public string[] HeaderList {
            get {
                return this.HeaderListField;
            }
            set {
                if ((object.ReferenceEquals(this.HeaderListField, value) != true)) {
                    this.HeaderListField = value;
                    this.RaisePropertyChanged("HeaderList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QueryOutputFieldBusinessModel[] OutputFields {
            get {
                return this.OutputFieldsField;
            }
            set {
                if ((object.ReferenceEquals(this.OutputFieldsField, value) != true)) {
                    this.OutputFieldsField = value;
                    this.RaisePropertyChanged("OutputFields");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string[][] ProspectList {
            get {
                return this.ProspectListField;
            }
            set {
                if ((object.ReferenceEquals(this.ProspectListField, value) != true)) {
                    this.ProspectListField = value;
                    this.RaisePropertyChanged("ProspectList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public QueryExecuteProspectListBusinessModel[] ProspectMasterData {
            get {
                return this.ProspectMasterDataField;
            }
            set {
                if ((object.ReferenceEquals(this.ProspectMasterDataField, value) != true)) {
                    this.ProspectMasterDataField = value;
                    this.RaisePropertyChanged("ProspectMasterData");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] SeletedFieldList {
            get {
                return this.SeletedFieldListField;
            }
            set {
                if ((object.ReferenceEquals(this.SeletedFieldListField, value) != true)) {
                    this.SeletedFieldListField = value;
                    this.RaisePropertyChanged("SeletedFieldList");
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
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryOutputFieldBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class QueryOutputFieldBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FieldNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int QueryFieldGroupIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int QueryOutputFieldIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bActiveField;
        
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
        public string FieldName {
            get {
                return this.FieldNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FieldNameField, value) != true)) {
                    this.FieldNameField = value;
                    this.RaisePropertyChanged("FieldName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int QueryFieldGroupId {
            get {
                return this.QueryFieldGroupIdField;
            }
            set {
                if ((this.QueryFieldGroupIdField.Equals(value) != true)) {
                    this.QueryFieldGroupIdField = value;
                    this.RaisePropertyChanged("QueryFieldGroupId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int QueryOutputFieldId {
            get {
                return this.QueryOutputFieldIdField;
            }
            set {
                if ((this.QueryOutputFieldIdField.Equals(value) != true)) {
                    this.QueryOutputFieldIdField = value;
                    this.RaisePropertyChanged("QueryOutputFieldId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bActive {
            get {
                return this.bActiveField;
            }
            set {
                if ((this.bActiveField.Equals(value) != true)) {
                    this.bActiveField = value;
                    this.RaisePropertyChanged("bActive");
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
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QueryExecuteProspectListBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class QueryExecuteProspectListBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ObjectTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RowNumField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMarketingByEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMarketingByPhoneField;
        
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
        public int ObjectTypeId {
            get {
                return this.ObjectTypeIdField;
            }
            set {
                if ((this.ObjectTypeIdField.Equals(value) != true)) {
                    this.ObjectTypeIdField = value;
                    this.RaisePropertyChanged("ObjectTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectId {
            get {
                return this.ProspectIdField;
            }
            set {
                if ((this.ProspectIdField.Equals(value) != true)) {
                    this.ProspectIdField = value;
                    this.RaisePropertyChanged("ProspectId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RowNum {
            get {
                return this.RowNumField;
            }
            set {
                if ((this.RowNumField.Equals(value) != true)) {
                    this.RowNumField = value;
                    this.RaisePropertyChanged("RowNum");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMarketingByEmail {
            get {
                return this.bMarketingByEmailField;
            }
            set {
                if ((this.bMarketingByEmailField.Equals(value) != true)) {
                    this.bMarketingByEmailField = value;
                    this.RaisePropertyChanged("bMarketingByEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMarketingByPhone {
            get {
                return this.bMarketingByPhoneField;
            }
            set {
                if ((this.bMarketingByPhoneField.Equals(value) != true)) {
                    this.bMarketingByPhoneField = value;
                    this.RaisePropertyChanged("bMarketingByPhone");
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
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QuerySynchronizeBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class QuerySynchronizeBusinessModel : MarketingBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string QueryIdsField;
        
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
        public string QueryIds {
            get {
                return this.QueryIdsField;
            }
            set {
                if ((object.ReferenceEquals(this.QueryIdsField, value) != true)) {
                    this.QueryIdsField = value;
                    this.RaisePropertyChanged("QueryIds");
                }
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="QuerySynchronizeResultBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class QuerySynchronizeResultBusinessModel : MarketingBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectCountField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectCount {
            get {
                return this.ProspectCountField;
            }
            set {
                if ((this.ProspectCountField.Equals(value) != true)) {
                    this.ProspectCountField = value;
                    this.RaisePropertyChanged("ProspectCount");
                }
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationSearchBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class ProspectAllocationSearchBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocationTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallResultIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SearchOptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAdvanceSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsAscendingField;
        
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
        public bool bAdvanceSearch {
            get {
                return this.bAdvanceSearchField;
            }
            set {
                if ((this.bAdvanceSearchField.Equals(value) != true)) {
                    this.bAdvanceSearchField = value;
                    this.RaisePropertyChanged("bAdvanceSearch");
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
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ProspectAllocationSearchBusinessResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    [System.SerializableAttribute()]
    public partial class ProspectAllocationSearchBusinessResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProspectAllocationDetailBusinessModel[] AllocationListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AllocationTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CallListAllocationOptionIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CampaignNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NoConnectionCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectsAllocatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectsInCampaignField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectsProcessedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectsUnallocatedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCampaignProcessedField;
        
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
        public ProspectAllocationDetailBusinessModel[] AllocationList {
            get {
                return this.AllocationListField;
            }
            set {
                if ((object.ReferenceEquals(this.AllocationListField, value) != true)) {
                    this.AllocationListField = value;
                    this.RaisePropertyChanged("AllocationList");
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
        public int CallListAllocationOptionId {
            get {
                return this.CallListAllocationOptionIdField;
            }
            set {
                if ((this.CallListAllocationOptionIdField.Equals(value) != true)) {
                    this.CallListAllocationOptionIdField = value;
                    this.RaisePropertyChanged("CallListAllocationOptionId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CampaignName {
            get {
                return this.CampaignNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CampaignNameField, value) != true)) {
                    this.CampaignNameField = value;
                    this.RaisePropertyChanged("CampaignName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NoConnectionCount {
            get {
                return this.NoConnectionCountField;
            }
            set {
                if ((this.NoConnectionCountField.Equals(value) != true)) {
                    this.NoConnectionCountField = value;
                    this.RaisePropertyChanged("NoConnectionCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectsAllocated {
            get {
                return this.ProspectsAllocatedField;
            }
            set {
                if ((this.ProspectsAllocatedField.Equals(value) != true)) {
                    this.ProspectsAllocatedField = value;
                    this.RaisePropertyChanged("ProspectsAllocated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectsInCampaign {
            get {
                return this.ProspectsInCampaignField;
            }
            set {
                if ((this.ProspectsInCampaignField.Equals(value) != true)) {
                    this.ProspectsInCampaignField = value;
                    this.RaisePropertyChanged("ProspectsInCampaign");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectsProcessed {
            get {
                return this.ProspectsProcessedField;
            }
            set {
                if ((this.ProspectsProcessedField.Equals(value) != true)) {
                    this.ProspectsProcessedField = value;
                    this.RaisePropertyChanged("ProspectsProcessed");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectsUnallocated {
            get {
                return this.ProspectsUnallocatedField;
            }
            set {
                if ((this.ProspectsUnallocatedField.Equals(value) != true)) {
                    this.ProspectsUnallocatedField = value;
                    this.RaisePropertyChanged("ProspectsUnallocated");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bCampaignProcessed {
            get {
                return this.bCampaignProcessedField;
            }
            set {
                if ((this.bCampaignProcessedField.Equals(value) != true)) {
                    this.bCampaignProcessedField = value;
                    this.RaisePropertyChanged("bCampaignProcessed");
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

#pragma warning restore 1591
