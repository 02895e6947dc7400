/*
 * Holds three data contract classes exchanged with a WCF service for schedule lists:
 * ScheduleListSearchParams carries the filters and paging values sent out, ScheduleListReturnModel
 * carries the result counts and arrays, and ScheduleListItem is the element type of those arrays.
 * Each class keeps its values in private optional fields and exposes them through DataMember
 * properties whose setters store a new value and raise PropertyChanged only when it differs from
 * the stored one. Each class also keeps an ExtensionDataObject, so members in received data that
 * the class does not declare are kept and written back on reserialization. The classes share no
 * state; the return model refers to ScheduleListItem only through its five array properties.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ScheduleListSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class ScheduleListSearchParams : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Marked NonSerialized so the [Serializable] formatters skip it; the
        /// DataContractSerializer reaches it through IExtensibleDataObject instead, parking unknown
        /// incoming members here and emitting them again when this object is serialized.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets the [Serializable] formatters accept a stream that lacks this field;
        /// a missing int is left at 0, a missing string at null.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvDateValueField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvEndDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AdvStartDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int AdvStatusField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BasicSearchTextField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int EmployeeIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdvanceSearchField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSearchField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageNoField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReferenceNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleTypeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ScheduledByField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionNoField;
        
        /// <summary>
        /// Browsable(false) hides this member from designer property grids; unlike the data
        /// properties, its setter stores the value directly and raises no PropertyChanged event.
        /// </summary>
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <summary>
        /// A DataMember with no Name uses the property name as the wire member name, so renaming
        /// the property changes the contract and the service no longer matches it; it is not marked
        /// required, so absent data leaves 0.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int AdvDateValue {
            get {
                return this.AdvDateValueField;
            }
            set {
                // Value-type properties compare with Equals, so writing the same number twice
                // raises nothing: PageNo 3 then 3 gives no event, 3 then 4 raises "PageNo" once.
                if ((this.AdvDateValueField.Equals(value) != true)) {
                    this.AdvDateValueField = value;
                    this.RaisePropertyChanged("AdvDateValue");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string AdvEndDate {
            get {
                return this.AdvEndDateField;
            }
            set {
                // String properties compare references, not text: assigning a different string
                // instance holding the same characters still counts as a change and raises the
                // event, while null over null raises none.
                if ((object.ReferenceEquals(this.AdvEndDateField, value) != true)) {
                    this.AdvEndDateField = value;
                    this.RaisePropertyChanged("AdvEndDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        /// <summary>
        /// Stored as a plain int with no range check; any value, including 0 or negative, is kept
        /// and sent as is.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        /// <summary>
        /// No trimming or length check happens here; null, empty and whitespace strings are all
        /// stored and serialized unchanged.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int EmployeeID {
            get {
                return this.EmployeeIDField;
            }
            set {
                if ((this.EmployeeIDField.Equals(value) != true)) {
                    this.EmployeeIDField = value;
                    this.RaisePropertyChanged("EmployeeID");
                }
            }
        }
        
        /// <summary>
        /// IsAdvanceSearch and IsSearch are independent flags; nothing in this class stops both
        /// being true or both false at once.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAdvanceSearch {
            get {
                return this.IsAdvanceSearchField;
            }
            set {
                if ((this.IsAdvanceSearchField.Equals(value) != true)) {
                    this.IsAdvanceSearchField = value;
                    this.RaisePropertyChanged("IsAdvanceSearch");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSearch {
            get {
                return this.IsSearchField;
            }
            set {
                if ((this.IsSearchField.Equals(value) != true)) {
                    this.IsSearchField = value;
                    this.RaisePropertyChanged("IsSearch");
                }
            }
        }
        
        /// <summary>
        /// Paging values are not validated: a PageNo or PageSize of 0 or below is stored and sent
        /// unchanged, and the two are not checked against each other.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ReferenceName {
            get {
                return this.ReferenceNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ReferenceNameField, value) != true)) {
                    this.ReferenceNameField = value;
                    this.RaisePropertyChanged("ReferenceName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleType {
            get {
                return this.ScheduleTypeField;
            }
            set {
                if ((this.ScheduleTypeField.Equals(value) != true)) {
                    this.ScheduleTypeField = value;
                    this.RaisePropertyChanged("ScheduleType");
                }
            }
        }
        
        /// <summary>
        /// Like the other strings, ScheduledBy is compared by reference in its setter, so
        /// reassigning an equal but separate string raises a change event.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ScheduledBy {
            get {
                return this.ScheduledByField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduledByField, value) != true)) {
                    this.ScheduledByField = value;
                    this.RaisePropertyChanged("ScheduledBy");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SectionNo {
            get {
                return this.SectionNoField;
            }
            set {
                if ((this.SectionNoField.Equals(value) != true)) {
                    this.SectionNoField = value;
                    this.RaisePropertyChanged("SectionNo");
                }
            }
        }
        
        /// <summary>
        /// Only DataMember properties are part of the contract, so handlers attached to this event
        /// are never sent to the service by the DataContractSerializer.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Copies the delegate into a local before the null test so that a handler removed on
        /// another thread between the test and the call cannot cause a NullReferenceException; with
        /// no subscribers nothing happens.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                // The name passed must match a property name exactly, because binding code uses it
                // to know which property to reread.
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ScheduleListReturnModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class ScheduleListReturnModel : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Same round-trip store as in the search parameters: unknown members from a newer contract
        /// are held here rather than dropped.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// The four count fields and the arrays are set separately; nothing in this class keeps
        /// ScheduleListCountForToday equal to ScheduleListForToday.Length, so a count can describe
        /// a full set while the array holds one page.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleListCountForFutureField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleListCountForNextSevenDaysField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleListCountForTodayField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleListCountForTomorrowField;
        
        /// <summary>
        /// Array fields stay null when the member is absent from received data, so callers reading
        /// the arrays have to handle null as well as an empty array.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ScheduleListItem[] ScheduleListForFutureField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ScheduleListItem[] ScheduleListForNextSevenDaysField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ScheduleListItem[] ScheduleListForTodayField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ScheduleListItem[] ScheduleListForTomorrowField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ScheduleListItem[] SearchedScheduleListField;
        
        /// <summary>
        /// SearchedScheduleListCount is an independent int; the class does not derive it from
        /// SearchedScheduleList and does not update it when that array changes.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SearchedScheduleListCountField;
        
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleListCountForFuture {
            get {
                return this.ScheduleListCountForFutureField;
            }
            set {
                if ((this.ScheduleListCountForFutureField.Equals(value) != true)) {
                    this.ScheduleListCountForFutureField = value;
                    this.RaisePropertyChanged("ScheduleListCountForFuture");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleListCountForNextSevenDays {
            get {
                return this.ScheduleListCountForNextSevenDaysField;
            }
            set {
                if ((this.ScheduleListCountForNextSevenDaysField.Equals(value) != true)) {
                    this.ScheduleListCountForNextSevenDaysField = value;
                    this.RaisePropertyChanged("ScheduleListCountForNextSevenDays");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleListCountForToday {
            get {
                return this.ScheduleListCountForTodayField;
            }
            set {
                if ((this.ScheduleListCountForTodayField.Equals(value) != true)) {
                    this.ScheduleListCountForTodayField = value;
                    this.RaisePropertyChanged("ScheduleListCountForToday");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleListCountForTomorrow {
            get {
                return this.ScheduleListCountForTomorrowField;
            }
            set {
                if ((this.ScheduleListCountForTomorrowField.Equals(value) != true)) {
                    this.ScheduleListCountForTomorrowField = value;
                    this.RaisePropertyChanged("ScheduleListCountForTomorrow");
                }
            }
        }
        
        /// <summary>
        /// The setter compares array references: assigning a new array with the same elements
        /// raises "ScheduleListForFuture", while replacing an element inside the current array
        /// raises no event at all.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ScheduleListItem[] ScheduleListForFuture {
            get {
                return this.ScheduleListForFutureField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleListForFutureField, value) != true)) {
                    this.ScheduleListForFutureField = value;
                    this.RaisePropertyChanged("ScheduleListForFuture");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ScheduleListItem[] ScheduleListForNextSevenDays {
            get {
                return this.ScheduleListForNextSevenDaysField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleListForNextSevenDaysField, value) != true)) {
                    this.ScheduleListForNextSevenDaysField = value;
                    this.RaisePropertyChanged("ScheduleListForNextSevenDays");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ScheduleListItem[] ScheduleListForToday {
            get {
                return this.ScheduleListForTodayField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleListForTodayField, value) != true)) {
                    this.ScheduleListForTodayField = value;
                    this.RaisePropertyChanged("ScheduleListForToday");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ScheduleListItem[] ScheduleListForTomorrow {
            get {
                return this.ScheduleListForTomorrowField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleListForTomorrowField, value) != true)) {
                    this.ScheduleListForTomorrowField = value;
                    this.RaisePropertyChanged("ScheduleListForTomorrow");
                }
            }
        }
        
        /// <summary>
        /// SearchedScheduleList follows the same reference rule, so code that refreshes a bound
        /// list must assign a new array for listeners to be told.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ScheduleListItem[] SearchedScheduleList {
            get {
                return this.SearchedScheduleListField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchedScheduleListField, value) != true)) {
                    this.SearchedScheduleListField = value;
                    this.RaisePropertyChanged("SearchedScheduleList");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int SearchedScheduleListCount {
            get {
                return this.SearchedScheduleListCountField;
            }
            set {
                if ((this.SearchedScheduleListCountField.Equals(value) != true)) {
                    this.SearchedScheduleListCountField = value;
                    this.RaisePropertyChanged("SearchedScheduleListCount");
                }
            }
        }
        
        /// <summary>
        /// Handlers on the return model are separate from those on each ScheduleListItem; a change
        /// inside an item raises that item's event, not this one.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Same snapshot-then-invoke pattern as the other classes, repeated per class because each
        /// class defines its own event and protected raiser.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ScheduleListItem", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public partial class ScheduleListItem : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Each item keeps its own extension data, so unknown members are held per element of the
        /// arrays rather than once for the whole result.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// FileImportID and FileStatus are plain ints; an item received without them reports 0 for
        /// both, which this class does not tell apart from a real 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileStatusField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReferenceField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleIDField;
        
        /// <summary>
        /// DateTime is a value type defaulting to DateTime.MinValue when absent. Its Equals
        /// compares ticks only and ignores Kind, so assigning the same ticks with a different Kind
        /// raises no event and the stored Kind stays the old one.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ScheduleTimeField;
        
        /// <summary>
        /// This ScheduleType is a string, while ScheduleListSearchParams.ScheduleType is an int;
        /// ScheduleTypeID below is the int on the item, so code copying between the two types must
        /// pick the matching member.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ScheduleTypeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ScheduleTypeIDField;
        
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportID {
            get {
                return this.FileImportIDField;
            }
            set {
                if ((this.FileImportIDField.Equals(value) != true)) {
                    this.FileImportIDField = value;
                    this.RaisePropertyChanged("FileImportID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int FileStatus {
            get {
                return this.FileStatusField;
            }
            set {
                if ((this.FileStatusField.Equals(value) != true)) {
                    this.FileStatusField = value;
                    this.RaisePropertyChanged("FileStatus");
                }
            }
        }
        
        /// <summary>
        /// Reference is a string compared by reference in its setter; any separate instance, even
        /// with identical text, triggers "Reference".
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Reference {
            get {
                return this.ReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.ReferenceField, value) != true)) {
                    this.ReferenceField = value;
                    this.RaisePropertyChanged("Reference");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleID {
            get {
                return this.ScheduleIDField;
            }
            set {
                if ((this.ScheduleIDField.Equals(value) != true)) {
                    this.ScheduleIDField = value;
                    this.RaisePropertyChanged("ScheduleID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ScheduleTime {
            get {
                return this.ScheduleTimeField;
            }
            set {
                // Equals on DateTime here means two values that differ only in Kind count as
                // equal, as traced above.
                if ((this.ScheduleTimeField.Equals(value) != true)) {
                    this.ScheduleTimeField = value;
                    this.RaisePropertyChanged("ScheduleTime");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ScheduleType {
            get {
                return this.ScheduleTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.ScheduleTypeField, value) != true)) {
                    this.ScheduleTypeField = value;
                    this.RaisePropertyChanged("ScheduleType");
                }
            }
        }
        
        /// <summary>
        /// Stored without validation; 0 is both the default for a missing member and an ordinary
        /// int value.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ScheduleTypeID {
            get {
                return this.ScheduleTypeIDField;
            }
            set {
                if ((this.ScheduleTypeIDField.Equals(value) != true)) {
                    this.ScheduleTypeIDField = value;
                    this.RaisePropertyChanged("ScheduleTypeID");
                }
            }
        }
        
        /// <summary>
        /// Nothing subscribes in this class itself; listeners attach from outside, typically UI
        /// bindings reacting to the setters above.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        /// <summary>
        /// Invoked by every data property setter after the field is updated, so handlers reading
        /// the property see the new value.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
