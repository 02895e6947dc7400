namespace Calritro.RentalDocumentGenerate.wcfRental {
    using System;
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Xml.Serialization;
    
    
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomizableReportTemplateDetail", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class CustomizableReportTemplateDetail : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomizableReportTemplateDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomizableReportTemplateIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TemplateContentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TemplateImageURLField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public int CustomizableReportTemplateDetailID {
            get {
                return this.CustomizableReportTemplateDetailIDField;
            }
            set {
                if ((this.CustomizableReportTemplateDetailIDField.Equals(value) != true)) {
                    this.CustomizableReportTemplateDetailIDField = value;
                    this.RaisePropertyChanged("CustomizableReportTemplateDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomizableReportTemplateID {
            get {
                return this.CustomizableReportTemplateIDField;
            }
            set {
                if ((this.CustomizableReportTemplateIDField.Equals(value) != true)) {
                    this.CustomizableReportTemplateIDField = value;
                    this.RaisePropertyChanged("CustomizableReportTemplateID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageNumber {
            get {
                return this.PageNumberField;
            }
            set {
                if ((this.PageNumberField.Equals(value) != true)) {
                    this.PageNumberField = value;
                    this.RaisePropertyChanged("PageNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemplateContent {
            get {
                return this.TemplateContentField;
            }
            set {
                if ((object.ReferenceEquals(this.TemplateContentField, value) != true)) {
                    this.TemplateContentField = value;
                    this.RaisePropertyChanged("TemplateContent");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemplateImageURL {
            get {
                return this.TemplateImageURLField;
            }
            set {
                if ((object.ReferenceEquals(this.TemplateImageURLField, value) != true)) {
                    this.TemplateImageURLField = value;
                    this.RaisePropertyChanged("TemplateImageURL");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustomizableReportTemplateDetailRemovedPages", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class CustomizableReportTemplateDetailRemovedPages : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomizableTemplateDetailIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomizableTemplateIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public int CustomizableTemplateDetailID {
            get {
                return this.CustomizableTemplateDetailIDField;
            }
            set {
                if ((this.CustomizableTemplateDetailIDField.Equals(value) != true)) {
                    this.CustomizableTemplateDetailIDField = value;
                    this.RaisePropertyChanged("CustomizableTemplateDetailID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomizableTemplateID {
            get {
                return this.CustomizableTemplateIDField;
            }
            set {
                if ((this.CustomizableTemplateIDField.Equals(value) != true)) {
                    this.CustomizableTemplateIDField = value;
                    this.RaisePropertyChanged("CustomizableTemplateID");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="CustoziableReportTemplateSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    public partial class CustoziableReportTemplateSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CurrentPageIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageNeededField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProposalNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReportIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ReportTypeIdField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIgnoreContentField;
        
        private System.ComponentModel.PropertyChangedEventHandler PropertyChangedEvent;
        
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
        public int CurrentPageID {
            get {
                return this.CurrentPageIDField;
            }
            set {
                if ((this.CurrentPageIDField.Equals(value) != true)) {
                    this.CurrentPageIDField = value;
                    this.RaisePropertyChanged("CurrentPageID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageId {
            get {
                return this.PageIdField;
            }
            set {
                if ((this.PageIdField.Equals(value) != true)) {
                    this.PageIdField = value;
                    this.RaisePropertyChanged("PageId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageNeeded {
            get {
                return this.PageNeededField;
            }
            set {
                if ((this.PageNeededField.Equals(value) != true)) {
                    this.PageNeededField = value;
                    this.RaisePropertyChanged("PageNeeded");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageSize {
            get {
                return this.PageSizeField;
            }
            set {
                if ((this.PageSizeField.Equals(value) != true)) {
                    this.PageSizeField = value;
                    this.RaisePropertyChanged("PageSize");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProposalName {
            get {
                return this.ProposalNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProposalNameField, value) != true)) {
                    this.ProposalNameField = value;
                    this.RaisePropertyChanged("ProposalName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReportID {
            get {
                return this.ReportIDField;
            }
            set {
                if ((this.ReportIDField.Equals(value) != true)) {
                    this.ReportIDField = value;
                    this.RaisePropertyChanged("ReportID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ReportTypeId {
            get {
                return this.ReportTypeIdField;
            }
            set {
                if ((this.ReportTypeIdField.Equals(value) != true)) {
                    this.ReportTypeIdField = value;
                    this.RaisePropertyChanged("ReportTypeId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIgnoreContent {
            get {
                return this.bIgnoreContentField;
            }
            set {
                if ((this.bIgnoreContentField.Equals(value) != true)) {
                    this.bIgnoreContentField = value;
                    this.RaisePropertyChanged("bIgnoreContent");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler = this.PropertyChangedEvent;
                System.ComponentModel.PropertyChangedEventHandler expected;
                do {
                    expected = propertyChangedHandler;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    propertyChangedHandler = System.Threading.Interlocked.CompareExchange(ref this.PropertyChangedEvent, updated, expected);
                } while ((object.ReferenceEquals(propertyChangedHandler, expected) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChangedEvent;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
