namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    using System;
    

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailListSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class EmailListSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvCompanyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvContactNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvDateValueField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvEndDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvRecieversEmailField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvSenderEmailField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvStartDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvStatusField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvSubjectField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BasicSearchTextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerHistoryIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmailTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoggedUserIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderDirectionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAdvancesSearchField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAllSearchSelectedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int bExcludedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bOnlyContentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bOnlyIDField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        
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
        public int ActionID {
            get {
                return this.ActionIDField;
            }
            set {
                if ((this.ActionIDField.Equals(value) != true)) {
                    this.ActionIDField = value;
                    this.RaisePropertyChanged("ActionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvCompanyName {
            get {
                return this.AdvCompanyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvCompanyNameField, value) != true)) {
                    this.AdvCompanyNameField = value;
                    this.RaisePropertyChanged("AdvCompanyName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvContactName {
            get {
                return this.AdvContactNameField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvContactNameField, value) != true)) {
                    this.AdvContactNameField = value;
                    this.RaisePropertyChanged("AdvContactName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvDateValue {
            get {
                return this.AdvDateValueField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvDateValueField, value) != true)) {
                    this.AdvDateValueField = value;
                    this.RaisePropertyChanged("AdvDateValue");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvEndDate {
            get {
                return this.AdvEndDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvEndDateField, value) != true)) {
                    this.AdvEndDateField = value;
                    this.RaisePropertyChanged("AdvEndDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvRecieversEmail {
            get {
                return this.AdvRecieversEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvRecieversEmailField, value) != true)) {
                    this.AdvRecieversEmailField = value;
                    this.RaisePropertyChanged("AdvRecieversEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvSenderEmail {
            get {
                return this.AdvSenderEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvSenderEmailField, value) != true)) {
                    this.AdvSenderEmailField = value;
                    this.RaisePropertyChanged("AdvSenderEmail");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvStartDate {
            get {
                return this.AdvStartDateField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvStartDateField, value) != true)) {
                    this.AdvStartDateField = value;
                    this.RaisePropertyChanged("AdvStartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvStatus {
            get {
                return this.AdvStatusField;
            }
            set {
                if ((this.AdvStatusField.Equals(value) != true)) {
                    this.AdvStatusField = value;
                    this.RaisePropertyChanged("AdvStatus");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvSubject {
            get {
                return this.AdvSubjectField;
            }
            set {
                if ((object.ReferenceEquals(this.AdvSubjectField, value) != true)) {
                    this.AdvSubjectField = value;
                    this.RaisePropertyChanged("AdvSubject");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string BasicSearchText {
            get {
                return this.BasicSearchTextField;
            }
            set {
                if ((object.ReferenceEquals(this.BasicSearchTextField, value) != true)) {
                    this.BasicSearchTextField = value;
                    this.RaisePropertyChanged("BasicSearchText");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerHistoryID {
            get {
                return this.CustomerHistoryIDField;
            }
            set {
                if ((object.ReferenceEquals(this.CustomerHistoryIDField, value) != true)) {
                    this.CustomerHistoryIDField = value;
                    this.RaisePropertyChanged("CustomerHistoryID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int EmailTypeID {
            get {
                return this.EmailTypeIDField;
            }
            set {
                if ((this.EmailTypeIDField.Equals(value) != true)) {
                    this.EmailTypeIDField = value;
                    this.RaisePropertyChanged("EmailTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LoggedUserID {
            get {
                return this.LoggedUserIDField;
            }
            set {
                if ((this.LoggedUserIDField.Equals(value) != true)) {
                    this.LoggedUserIDField = value;
                    this.RaisePropertyChanged("LoggedUserID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderDirection {
            get {
                return this.OrderDirectionField;
            }
            set {
                if ((this.OrderDirectionField.Equals(value) != true)) {
                    this.OrderDirectionField = value;
                    this.RaisePropertyChanged("OrderDirection");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderID {
            get {
                return this.OrderIDField;
            }
            set {
                if ((this.OrderIDField.Equals(value) != true)) {
                    this.OrderIDField = value;
                    this.RaisePropertyChanged("OrderID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int PageNo {
            get {
                return this.PageNoField;
            }
            set {
                if ((this.PageNoField.Equals(value) != true)) {
                    this.PageNoField = value;
                    this.RaisePropertyChanged("PageNo");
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
        public bool bAdvancesSearch {
            get {
                return this.bAdvancesSearchField;
            }
            set {
                if ((this.bAdvancesSearchField.Equals(value) != true)) {
                    this.bAdvancesSearchField = value;
                    this.RaisePropertyChanged("bAdvancesSearch");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAllSearchSelected {
            get {
                return this.bAllSearchSelectedField;
            }
            set {
                if ((this.bAllSearchSelectedField.Equals(value) != true)) {
                    this.bAllSearchSelectedField = value;
                    this.RaisePropertyChanged("bAllSearchSelected");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int bExcluded {
            get {
                return this.bExcludedField;
            }
            set {
                if ((this.bExcludedField.Equals(value) != true)) {
                    this.bExcludedField = value;
                    this.RaisePropertyChanged("bExcluded");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bOnlyContent {
            get {
                return this.bOnlyContentField;
            }
            set {
                if ((this.bOnlyContentField.Equals(value) != true)) {
                    this.bOnlyContentField = value;
                    this.RaisePropertyChanged("bOnlyContent");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bOnlyID {
            get {
                return this.bOnlyIDField;
            }
            set {
                if ((this.bOnlyIDField.Equals(value) != true)) {
                    this.bOnlyIDField = value;
                    this.RaisePropertyChanged("bOnlyID");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler original;
                do {
                    original = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(original, value)));
                    current = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, original);
                }
                    while ((object.ReferenceEquals(current, original) != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler original;
                do {
                    original = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(original, value)));
                    current = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, original);
                }
                    while ((object.ReferenceEquals(current, original) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null)) {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="EmailListReturnModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public class EmailListReturnModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountInboxItemsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountOutBoxItemsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountSentItemsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountUnreadItemsField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private EmailListItem[] EmailListField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        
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
        public int CountInboxItems {
            get {
                return this.CountInboxItemsField;
            }
            set {
                if ((this.CountInboxItemsField.Equals(value) != true)) {
                    this.CountInboxItemsField = value;
                    this.RaisePropertyChanged("CountInboxItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CountOutBoxItems {
            get {
                return this.CountOutBoxItemsField;
            }
            set {
                if ((this.CountOutBoxItemsField.Equals(value) != true)) {
                    this.CountOutBoxItemsField = value;
                    this.RaisePropertyChanged("CountOutBoxItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CountSentItems {
            get {
                return this.CountSentItemsField;
            }
            set {
                if ((this.CountSentItemsField.Equals(value) != true)) {
                    this.CountSentItemsField = value;
                    this.RaisePropertyChanged("CountSentItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CountUnreadItems {
            get {
                return this.CountUnreadItemsField;
            }
            set {
                if ((this.CountUnreadItemsField.Equals(value) != true)) {
                    this.CountUnreadItemsField = value;
                    this.RaisePropertyChanged("CountUnreadItems");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public EmailListItem[] EmailList {
            get {
                return this.EmailListField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailListField, value) != true)) {
                    this.EmailListField = value;
                    this.RaisePropertyChanged("EmailList");
                }
            }
        }

        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler original;
                do {
                    original = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(original, value)));
                    current = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, original);
                }
                    while ((object.ReferenceEquals(current, original) != true));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                System.ComponentModel.PropertyChangedEventHandler original;
                do {
                    original = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(original, value)));
                    current = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, original);
                }
                    while ((object.ReferenceEquals(current, original) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null)) {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
