/*
 * Holds the data-contract types that the client exchanges with a remote service through the data
 * contract serializer. BusinessObjectOutOfConnectionDashboard3oed_SuLI is a reply wrapper: it
 * carries error fields, a record count, a metadata string and an array of ConnectionDashboard.
 * Each ConnectionDashboard nests one ConnectionDashboardCount and arrays of
 * ConnectionDashboardItem, GraphData and GraphPointer. TrackableValidateParam stands apart as a
 * flat parameter object. Every class keeps unknown incoming members in ExtensionData so they can
 * be written back, and raises PropertyChanged only when a setter actually changes the stored
 * value.
 */
namespace Calritro.APP.Utility.wcfConnection {
    /// <summary>
    /// The contract Name and Namespace below, not the CLR class name, are what the serializer
    /// matches against the XML element, so changing either string breaks reading replies even if
    /// the C# name stays the same.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfConnectionDashboard3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    public class BusinessObjectOutOfConnectionDashboard3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        /// <summary>
        /// NonSerialized keeps the extension bag out of the binary formatter path that
        /// [Serializable] enables; the data contract serializer fills and reads it through the
        /// ExtensionData property instead.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// OptionalField lets formatter-based deserialization accept a stream that lacks this
        /// field, leaving it at its default of 0 instead of throwing.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;

        /// <summary>
        /// Stays null when the reply carries no such element, so callers must check for null before
        /// reading Length or iterating.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ConnectionDashboard[] BusinessObjectListField;

        /// <summary>
        /// Defaults to 0; nothing in this class ties it to IsError or ErrorMessage, so each of the
        /// three must be read on its own.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;

        /// <summary>
        /// May be null even when IsError is true, because the three error members are set
        /// separately and nothing here enforces that they agree.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;

        /// <summary>
        /// Carried as an opaque string; this class neither parses nor checks it.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;

        /// <summary>
        /// Browsable(false) hides the bag from property grids and designers. When reading a
        /// message, the serializer puts members with no matching DataMember here, and it emits them
        /// again when the same object is serialized, so newer service fields survive a round trip.
        /// </summary>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        /// <summary>
        /// With no Order or Name set, the wire element is named exactly after the property, and
        /// members are written in ordinal alphabetical order. Renaming a property therefore changes
        /// both the element name and possibly the order.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount {
            get {
                return this.ActualRecordsCountField;
            }
            set {
                // Value-type comparison: if the count is 5 and 5 is set again, no event fires;
                // setting 6 stores it and raises one event for "ActualRecordsCount". It is not
                // checked against BusinessObjectList.Length.
                if ((this.ActualRecordsCountField.Equals(value) != true)) {
                    this.ActualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }

        /// <summary>
        /// Returns the stored array itself, so callers that change its elements change this
        /// object's state.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionDashboard[] BusinessObjectList {
            get {
                return this.BusinessObjectListField;
            }
            set {
                // Compares by reference, so assigning a new array with the same contents still
                // raises the event. Changing elements of the current array in place raises
                // nothing, because the reference does not change.
                if ((object.ReferenceEquals(this.BusinessObjectListField, value) != true)) {
                    this.BusinessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }

        /// <summary>
        /// Stores any int without range checks, including negative values.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.ErrorCodeField;
            }
            set {
                if ((this.ErrorCodeField.Equals(value) != true)) {
                    this.ErrorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }

        /// <summary>
        /// Element name and order follow the property name as for the other members; a null value
        /// means the element was absent or empty of content on the wire.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.ErrorMessageField;
            }
            set {
                // Reference comparison for strings: a different string instance with the same text
                // still counts as a change and raises the event, while assigning the very same
                // instance does not.
                if ((object.ReferenceEquals(this.ErrorMessageField, value) != true)) {
                    this.ErrorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }

        /// <summary>
        /// Defaults to false when the reply omits it. Bound views get a notification only on a real
        /// flip from false to true or back.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.IsErrorField;
            }
            set {
                if ((this.IsErrorField.Equals(value) != true)) {
                    this.IsErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }

        /// <summary>
        /// Assigning null over a non-null string counts as a change and raises the event; assigning
        /// null over null does not.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.MetaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.MetaDataField, value) != true)) {
                    this.MetaDataField = value;
                    this.RaisePropertyChanged("MetaData");
                }
            }
        }
        
        /// <summary>
        /// Null until something subscribes; the setters check for that through
        /// RaisePropertyChanged.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Shared by every setter in the class; the name passed must match the property name
        /// exactly, or bindings listening for that property will not update.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the delegate to a local means a handler that unsubscribes on another thread
            // between the null check and the call cannot make the call hit null.
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            // With no subscribers the change is stored silently. On a freshly deserialized
            // instance nobody has subscribed yet, so filling it raises nothing.
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    /// <summary>
    /// Its Namespace is built from two string literals joined at compile time, and the joined text
    /// is what must match the service. The same split appears on the contract types below.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDashboard", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class ConnectionDashboard : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        /// <summary>
        /// Same role as the extension bag in the reply wrapper: it keeps unrecognised members of
        /// this nested object so they can be sent back.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// One count block per dashboard. It is null if the reply omits it, so callers should check
        /// before reading its counts.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ConnectionDashboardCount connectionDashboardCountField;

        /// <summary>
        /// Although the name is singular, this holds an array of items. The wire element name is
        /// this lower-camel property name, and case matters when it is matched.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ConnectionDashboardItem[] connectionDashboardItemField;

        /// <summary>
        /// Defaults to null when absent. Each GraphData element here is separate from the entries
        /// in graphPointers, and no link between the two arrays is enforced.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private GraphData[] graphDatasField;

        /// <summary>
        /// An array of per-month points. Nothing here sorts them or removes duplicates, so callers
        /// get the order in which the elements arrived.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private GraphPointer[] graphPointersField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        /// <summary>
        /// Because names are matched with case and the default member order is ordinal, these
        /// lower-case member names sort after the upper-case ones of other classes; within this
        /// class the four members are written in the order shown.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionDashboardCount connectionDashboardCount {
            get {
                return this.connectionDashboardCountField;
            }
            set {
                if ((object.ReferenceEquals(this.connectionDashboardCountField, value) != true)) {
                    this.connectionDashboardCountField = value;
                    this.RaisePropertyChanged("connectionDashboardCount");
                }
            }
        }

        /// <summary>
        /// Replacing the array raises "connectionDashboardItem"; adding or removing items means
        /// assigning a new array, since arrays cannot grow.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ConnectionDashboardItem[] connectionDashboardItem {
            get {
                return this.connectionDashboardItemField;
            }
            set {
                if ((object.ReferenceEquals(this.connectionDashboardItemField, value) != true)) {
                    this.connectionDashboardItemField = value;
                    this.RaisePropertyChanged("connectionDashboardItem");
                }
            }
        }

        /// <summary>
        /// Same reference-change rule as the other arrays: only a new array instance triggers the
        /// notification.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public GraphData[] graphDatas {
            get {
                return this.graphDatasField;
            }
            set {
                if ((object.ReferenceEquals(this.graphDatasField, value) != true)) {
                    this.graphDatasField = value;
                    this.RaisePropertyChanged("graphDatas");
                }
            }
        }

        /// <summary>
        /// Assigning null clears the points and raises the event if an array was set before.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public GraphPointer[] graphPointers {
            get {
                return this.graphPointersField;
            }
            set {
                if ((object.ReferenceEquals(this.graphPointersField, value) != true)) {
                    this.graphPointersField = value;
                    this.RaisePropertyChanged("graphPointers");
                }
            }
        }
        
        /// <summary>
        /// Each instance has its own subscriber list; a change inside a nested object is not passed
        /// up to the ConnectionDashboard that holds it.
        /// </summary>
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Same copy-then-invoke pattern as in the reply wrapper, so an unsubscribe racing with a
        /// change cannot cause a null call.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }

    /// <summary>
    /// Carries only whole-number counts; every member defaults to 0 when absent from the reply.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDashboardCount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class ConnectionDashboardCount : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        /// <summary>
        /// Stores unknown members of the count block for round trips, as in the other types.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// Nothing here relates Count to RawCount or to the sum of the three section counts; any
        /// relation between them holds only if the sender keeps it.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RawCountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionOneCountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionThreeCountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionTwoCountField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        /// <summary>
        /// Setting the same value again is a no-op with no event; only a different int stores and
        /// notifies.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int Count {
            get {
                return this.CountField;
            }
            set {
                if ((this.CountField.Equals(value) != true)) {
                    this.CountField = value;
                    this.RaisePropertyChanged("Count");
                }
            }
        }

        /// <summary>
        /// Stored and compared separately from Count; when both change, two separate events fire,
        /// one per setter call.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RawCount {
            get {
                return this.RawCountField;
            }
            set {
                if ((this.RawCountField.Equals(value) != true)) {
                    this.RawCountField = value;
                    this.RaisePropertyChanged("RawCount");
                }
            }
        }

        /// <summary>
        /// Ordinal ordering puts SectionOneCount, SectionThreeCount and SectionTwoCount in that
        /// order on the wire, which is why Three precedes Two in the field list.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionOneCount {
            get {
                return this.SectionOneCountField;
            }
            set {
                if ((this.SectionOneCountField.Equals(value) != true)) {
                    this.SectionOneCountField = value;
                    this.RaisePropertyChanged("SectionOneCount");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionThreeCount {
            get {
                return this.SectionThreeCountField;
            }
            set {
                if ((this.SectionThreeCountField.Equals(value) != true)) {
                    this.SectionThreeCountField = value;
                    this.RaisePropertyChanged("SectionThreeCount");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionTwoCount {
            get {
                return this.SectionTwoCountField;
            }
            set {
                if ((this.SectionTwoCountField.Equals(value) != true)) {
                    this.SectionTwoCountField = value;
                    this.RaisePropertyChanged("SectionTwoCount");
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

    /// <summary>
    /// One row per item in a dashboard, mixing integer IDs, display strings and a decimal amount.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDashboardItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class ConnectionDashboardItem : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerTypeIDField;

        /// <summary>
        /// Decimal keeps scale, so 1.0 and 1.00 are distinct in text but equal in value.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ExpectedCommissionField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ItemIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NetworkField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NetworkIDField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCount {
            get {
                return this.ConnectionCountField;
            }
            set {
                if ((this.ConnectionCountField.Equals(value) != true)) {
                    this.ConnectionCountField = value;
                    this.RaisePropertyChanged("ConnectionCount");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerTypeID {
            get {
                return this.CustomerTypeIDField;
            }
            set {
                if ((this.CustomerTypeIDField.Equals(value) != true)) {
                    this.CustomerTypeIDField = value;
                    this.RaisePropertyChanged("CustomerTypeID");
                }
            }
        }

        /// <summary>
        /// Holds the amount with no rounding or sign check.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ExpectedCommission {
            get {
                return this.ExpectedCommissionField;
            }
            set {
                // decimal.Equals compares numeric value and ignores scale: if 1.0m is stored and
                // 1.00m is set, Equals is true, no event fires, and 1.0m stays stored with its
                // original scale.
                if ((this.ExpectedCommissionField.Equals(value) != true)) {
                    this.ExpectedCommissionField = value;
                    this.RaisePropertyChanged("ExpectedCommission");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ItemID {
            get {
                return this.ItemIDField;
            }
            set {
                if ((this.ItemIDField.Equals(value) != true)) {
                    this.ItemIDField = value;
                    this.RaisePropertyChanged("ItemID");
                }
            }
        }

        /// <summary>
        /// A display string that may be null when the reply omits it.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                // Reference comparison again: assigning an equal but separate string such as a new
                // copy of the text still raises "Name".
                if ((object.ReferenceEquals(this.NameField, value) != true)) {
                    this.NameField = value;
                    this.RaisePropertyChanged("Name");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Network {
            get {
                return this.NetworkField;
            }
            set {
                if ((object.ReferenceEquals(this.NetworkField, value) != true)) {
                    this.NetworkField = value;
                    this.RaisePropertyChanged("Network");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int NetworkID {
            get {
                return this.NetworkIDField;
            }
            set {
                if ((this.NetworkIDField.Equals(value) != true)) {
                    this.NetworkIDField = value;
                    this.RaisePropertyChanged("NetworkID");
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

    /// <summary>
    /// One bar or slice of graph input: three integers whose meaning this class does not define or
    /// check.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="GraphData", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class GraphData : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// Plain int with default 0, so an omitted value reads the same as one sent as 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int BusinessTypeField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCountField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionTypeField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        /// <summary>
        /// Only a changed int raises "BusinessType"; the raw number is passed through unmapped.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int BusinessType {
            get {
                return this.BusinessTypeField;
            }
            set {
                if ((this.BusinessTypeField.Equals(value) != true)) {
                    this.BusinessTypeField = value;
                    this.RaisePropertyChanged("BusinessType");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCount {
            get {
                return this.ConnectionCountField;
            }
            set {
                if ((this.ConnectionCountField.Equals(value) != true)) {
                    this.ConnectionCountField = value;
                    this.RaisePropertyChanged("ConnectionCount");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionType {
            get {
                return this.ConnectionTypeField;
            }
            set {
                if ((this.ConnectionTypeField.Equals(value) != true)) {
                    this.ConnectionTypeField = value;
                    this.RaisePropertyChanged("ConnectionType");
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

    /// <summary>
    /// One point of a time series: a month number with a connection count and an expected
    /// commission.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="GraphPointer", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class GraphPointer : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int connectionCountField;

        /// <summary>
        /// Uses the same value-based decimal comparison as ExpectedCommission on
        /// ConnectionDashboardItem, so a change of scale alone is not treated as a change.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal expectedCommissionField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int monthField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int connectionCount {
            get {
                return this.connectionCountField;
            }
            set {
                if ((this.connectionCountField.Equals(value) != true)) {
                    this.connectionCountField = value;
                    this.RaisePropertyChanged("connectionCount");
                }
            }
        }

        /// <summary>
        /// Lower-camel name: the wire element is "expectedCommission", matched with case, unlike
        /// the capitalised member on ConnectionDashboardItem.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal expectedCommission {
            get {
                return this.expectedCommissionField;
            }
            set {
                // For example, setting 250m over a stored 250.00m is equal by value, so the setter
                // does nothing and no event fires.
                if ((this.expectedCommissionField.Equals(value) != true)) {
                    this.expectedCommissionField = value;
                    this.RaisePropertyChanged("expectedCommission");
                }
            }
        }

        /// <summary>
        /// Any int is accepted; no check limits it to a month range such as 1 to 12, and 0 is what
        /// an omitted element leaves.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int month {
            get {
                return this.monthField;
            }
            set {
                if ((this.monthField.Equals(value) != true)) {
                    this.monthField = value;
                    this.RaisePropertyChanged("month");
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

    /// <summary>
    /// A request-side object: the caller fills the IDs and the string, and the serializer writes
    /// them out under the contract name and namespace above.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="TrackableValidateParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public class TrackableValidateParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;

        /// <summary>
        /// Unset IDs stay 0 and are still written, because DataMember defaults to emitting default
        /// values; the receiver cannot tell an unset 0 from a deliberate 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DealerIDField;

        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProductTypeIDField;

        /// <summary>
        /// The only reference-type member here; it is null until set and is then written with
        /// whatever text the caller supplied, without trimming or format checks.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TrackableNoField;

        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionID {
            get {
                return this.ConnectionIDField;
            }
            set {
                if ((this.ConnectionIDField.Equals(value) != true)) {
                    this.ConnectionIDField = value;
                    this.RaisePropertyChanged("ConnectionID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerID {
            get {
                return this.CustomerIDField;
            }
            set {
                if ((this.CustomerIDField.Equals(value) != true)) {
                    this.CustomerIDField = value;
                    this.RaisePropertyChanged("CustomerID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int DealerID {
            get {
                return this.DealerIDField;
            }
            set {
                if ((this.DealerIDField.Equals(value) != true)) {
                    this.DealerIDField = value;
                    this.RaisePropertyChanged("DealerID");
                }
            }
        }

        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ProductTypeID {
            get {
                return this.ProductTypeIDField;
            }
            set {
                if ((this.ProductTypeIDField.Equals(value) != true)) {
                    this.ProductTypeIDField = value;
                    this.RaisePropertyChanged("ProductTypeID");
                }
            }
        }

        /// <summary>
        /// Ordinal ordering writes this member last, after the four ID members.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string TrackableNo {
            get {
                return this.TrackableNoField;
            }
            set {
                // Replacing the string with a different instance raises "TrackableNo" even if the
                // text is identical.
                if ((object.ReferenceEquals(this.TrackableNoField, value) != true)) {
                    this.TrackableNoField = value;
                    this.RaisePropertyChanged("TrackableNo");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Same pattern as every other type here: the delegate is copied to a local, checked for
        /// null, then invoked with this instance as sender and the property name.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
