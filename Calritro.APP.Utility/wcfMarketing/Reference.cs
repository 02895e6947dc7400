/*
 * Defines the data-contract classes that carry marketing values between this application and a
 * remote service over DataContractSerializer. Each class stores its values in private fields and
 * exposes them through public DataMember properties, whose setters store the new value and then
 * raise PropertyChanged, so bound views see each change. Members that arrive on the wire but are
 * not declared here are kept in ExtensionData and written back out when the object is serialized
 * again. Two classes nest others: QueryListSearchResult holds an array of QueryListBusinessModel
 * rows, and QueryActionParams holds a QueryBusinessSearchParams. In every class the event
 * accessors update one handler field with a lock-free compare-and-swap loop, and
 * RaisePropertyChanged reads that field once before invoking it.
 */
namespace Calritro.APP.Utility.wcfMarketing {
    /// <summary>
    /// Carries two integers back from a campaign save call. The contract Name and Namespace below,
    /// not the C# class name, are what the serializer matches against incoming XML. Renaming the
    /// class is therefore harmless on the wire, but changing either attribute string stops messages
    /// from binding to this type.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="CampaignSaveResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class CampaignSaveResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Marked NonSerialized so the unknown-member bag is left out of [Serializable] formatter
        /// output. It still takes part in data-contract round trips through the ExtensionData
        /// property below.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets formatter-based deserialization accept a stream that lacks this
        /// field, leaving it at its default of 0 instead of throwing.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        /// <summary>
        /// Holds a plain int. Nothing here limits its range or maps it to named values, so callers
        /// must interpret the numbers themselves.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaveStatusField;
        
        /// <summary>
        /// Backing delegate for PropertyChanged. It is null while no handler is attached, and the
        /// event accessors replace it atomically rather than changing it in place.
        /// </summary>
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
        /// <summary>
        /// Required by IExtensibleDataObject. The serializer fills this with any elements it did
        /// not recognise and emits them again on serialization, so newer service fields survive a
        /// read-modify-write cycle. Browsable(false) hides it from designers and property grids.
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
        /// With no Name given, the wire element name is the property name, so renaming this
        /// property changes the contract. The literal passed to RaisePropertyChanged must be
        /// renamed with it as well, or listeners keep watching the old name.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CampaignId {
            get {
                return this.CampaignIdField;
            }
            set {
                // Value comparison on int means that assigning the current value, for example 5
                // over 5, stores nothing and raises no event. Assigning 6 over 5 stores the value
                // and raises the event.
                if ((this.CampaignIdField.Equals(value) != true)) {
                    this.CampaignIdField = value;
                    // The field is written before the event is raised, so handlers that read
                    // CampaignId see the new value. During deserialization no handlers are
                    // attached yet, so these setters run without raising any event.
                    this.RaisePropertyChanged("CampaignId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        /// <summary>
        /// Custom accessors replace the default field-like event so that subscribe and unsubscribe
        /// from several threads cannot lose each other's updates.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                // Takes a snapshot of the current invocation list. The loop below retries if
                // another thread changes the field before the swap lands.
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     // Delegate.Combine returns a new delegate and leaves originalHandler
                     // untouched. Adding the same handler twice puts it in the list twice, so it
                     // will be called twice per change.
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    // CompareExchange writes modifiedHandler only if the field still equals
                    // originalHandler, and it returns what was there. A different return value
                    // means a concurrent add or remove happened, so the loop rebuilds from that
                    // newer list.
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                // Removal follows the same snapshot-and-swap pattern as add, so a concurrent add
                // is not overwritten.
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     // Delegate.Remove drops the last occurrence of value from the list. If value
                     // was never added, the same list comes back and the swap succeeds without any
                     // change. Removing the only handler yields null.
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        /// <summary>
        /// Protected, so a derived class can raise notifications for its own properties through the
        /// same handler list.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the field to a local first means that a removal on another thread between
            // the null check and the call cannot cause a null dereference. The snapshot may still
            // invoke a handler that has just been removed.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                // Handlers run synchronously on the thread that called the setter. If a handler
                // throws, the exception leaves the setter after the field has already been
                // updated.
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// Groups three integer identifiers sent to the service to queue an action for a campaign. All
    /// three default to 0, and 0 is also what the receiver gets for any of them the sender leaves
    /// unset.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="QueueCampaignActionParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class QueueCampaignActionParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// This CampaignId is an independent field of this class; nothing links it to
        /// CampaignSaveResult.CampaignId beyond callers copying the value across.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CampaignIdField;
        
        /// <summary>
        /// Optional like its neighbours, so an older formatter stream without this field still
        /// deserializes, with the value left at 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PendingEmailQueueIdField;
        
        /// <summary>
        /// No check limits the status number. Any int, including negative values, is stored and
        /// sent.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProcessingStatusIdField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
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
        /// An element missing from an incoming message leaves this property at 0 because its setter
        /// is never called. A receiver cannot tell "absent" apart from an explicit 0.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int PendingEmailQueueId {
            get {
                return this.PendingEmailQueueIdField;
            }
            set {
                // The change check relies on int equality, so repeated assignment of the same
                // queue id leaves listeners silent.
                if ((this.PendingEmailQueueIdField.Equals(value) != true)) {
                    this.PendingEmailQueueIdField = value;
                    this.RaisePropertyChanged("PendingEmailQueueId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ProcessingStatusId {
            get {
                return this.ProcessingStatusIdField;
            }
            set {
                // Stores first and notifies second, the same order as the other setters, so a
                // handler reading the object sees a consistent new status.
                if ((this.ProcessingStatusIdField.Equals(value) != true)) {
                    this.ProcessingStatusIdField = value;
                    this.RaisePropertyChanged("ProcessingStatusId");
                }
            }
        }
        
        /// <summary>
        /// These accessors work on this instance's own handler field; subscribing to one object
        /// never affects another object of the same class.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    // If two threads add handlers at once, one CompareExchange fails, returns the
                    // other thread's list, and the loop combines onto that list so both handlers
                    // end up attached.
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     // When value is null, Delegate.Remove returns the original list unchanged.
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            // When propertyChangedField is null, the snapshot is null and the method returns
            // without creating event arguments.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// Bundles the paging, sorting and filter inputs for a query search. No member is validated
    /// here, so empty strings, a zero PageSize or a negative PageIndex are all passed through as
    /// given. QueryActionParams embeds an instance of this class as SearchParams.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="QueryBusinessSearchParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class QueryBusinessSearchParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CampaignNameField;
        
        /// <summary>
        /// Nullable so that "no date" can be sent as a null element instead of DateTime.MinValue.
        /// It starts as null.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> CreatedDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreatedUserField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeIdField;
        
        /// <summary>
        /// PageIndex and PageSize are independent ints; nothing here computes an offset from them
        /// or checks that they are positive.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        /// <summary>
        /// A default-constructed instance sends PageSize 0, so callers must set it explicitly if
        /// the service expects a positive page size.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectTypeIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string QueryNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RecentlyUsedField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;
        
        /// <summary>
        /// The three boolean flags default to false and are sent on every serialization, so false
        /// and "unset" look the same to the receiver.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAdvanceSearchField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsAscendingField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bIsSearchField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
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
        public string CampaignName {
            get {
                return this.CampaignNameField;
            }
            set {
                // String setters compare references, not contents. Assigning a different string
                // instance with the same characters, such as one built with string.Concat("ab",
                // "c") over a literal "abc", still stores it and raises the event. Assigning the
                // identical instance or null over null does nothing.
                if ((object.ReferenceEquals(this.CampaignNameField, value) != true)) {
                    this.CampaignNameField = value;
                    this.RaisePropertyChanged("CampaignName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> CreatedDate {
            get {
                return this.CreatedDateField;
            }
            set {
                // Nullable Equals treats two nulls as equal and otherwise compares the DateTime
                // values. Setting null over null raises nothing, while setting any date over null
                // raises CreatedDate.
                if ((this.CreatedDateField.Equals(value) != true)) {
                    this.CreatedDateField = value;
                    this.RaisePropertyChanged("CreatedDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedUser {
            get {
                return this.CreatedUserField;
            }
            set {
                // Uses the same reference check as CampaignName, so a caller that rebuilds the
                // user string on each edit will raise an event each time even if the text is
                // unchanged.
                if ((object.ReferenceEquals(this.CreatedUserField, value) != true)) {
                    this.CreatedUserField = value;
                    this.RaisePropertyChanged("CreatedUser");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int PageIndex {
            get {
                return this.PageIndexField;
            }
            set {
                if ((this.PageIndexField.Equals(value) != true)) {
                    this.PageIndexField = value;
                    this.RaisePropertyChanged("PageIndex");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int PageSize {
            get {
                return this.PageSizeField;
            }
            set {
                // PageSize changes notify listeners individually. Setting PageIndex and PageSize
                // in turn raises two separate events, and a handler reacting to the first sees the
                // old value of the second.
                if ((this.PageSizeField.Equals(value) != true)) {
                    this.PageSizeField = value;
                    this.RaisePropertyChanged("PageSize");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectTypeId {
            get {
                return this.ProspectTypeIdField;
            }
            set {
                if ((this.ProspectTypeIdField.Equals(value) != true)) {
                    this.ProspectTypeIdField = value;
                    this.RaisePropertyChanged("ProspectTypeId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string QueryName {
            get {
                return this.QueryNameField;
            }
            set {
                // QueryName here is a search input. It has no link to
                // QueryListBusinessModel.QueryName beyond the shared contract namespace.
                if ((object.ReferenceEquals(this.QueryNameField, value) != true)) {
                    this.QueryNameField = value;
                    this.RaisePropertyChanged("QueryName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RecentlyUsed {
            get {
                return this.RecentlyUsedField;
            }
            set {
                // RecentlyUsed is an int, not a bool, so any integer value is stored and sent; no
                // range is enforced.
                if ((this.RecentlyUsedField.Equals(value) != true)) {
                    this.RecentlyUsedField = value;
                    this.RaisePropertyChanged("RecentlyUsed");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchText {
            get {
                return this.SearchTextField;
            }
            set {
                // SearchText is stored as given, without trimming, so leading or trailing spaces
                // reach the service.
                if ((object.ReferenceEquals(this.SearchTextField, value) != true)) {
                    this.SearchTextField = value;
                    this.RaisePropertyChanged("SearchText");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAdvanceSearch {
            get {
                return this.bAdvanceSearchField;
            }
            set {
                // bool Equals compares by value, so toggling true to true is a no-op and only a
                // real change raises the event.
                if ((this.bAdvanceSearchField.Equals(value) != true)) {
                    this.bAdvanceSearchField = value;
                    this.RaisePropertyChanged("bAdvanceSearch");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIsAscending {
            get {
                return this.bIsAscendingField;
            }
            set {
                // The sort direction flag is separate from OrderTypeId; neither setter reads or
                // adjusts the other.
                if ((this.bIsAscendingField.Equals(value) != true)) {
                    this.bIsAscendingField = value;
                    this.RaisePropertyChanged("bIsAscending");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bIsSearch {
            get {
                return this.bIsSearchField;
            }
            set {
                if ((this.bIsSearchField.Equals(value) != true)) {
                    this.bIsSearchField = value;
                    this.RaisePropertyChanged("bIsSearch");
                }
            }
        }
        
        /// <summary>
        /// This class keeps its own handler field, so handlers attached to a nested SearchParams
        /// instance are unaffected by subscriptions on the outer QueryActionParams.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        /// <summary>
        /// Property names are passed as literals, so a handler filtering on e.propertyName must use
        /// the exact casing shown in each setter, for example bIsSearch.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// Returns one page of query rows together with a count. ResultList and TotalCount are set
    /// separately, and nothing here keeps TotalCount equal to ResultList.Length.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="QueryListSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class QueryListSearchResult : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// Starts as null. If the message has no ResultList element the array stays null rather
        /// than empty, so callers should check for null before iterating.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private QueryListBusinessModel[] ResultListField;
        
        /// <summary>
        /// An int, so counts above int.MaxValue cannot be represented. No check ties it to the
        /// array length.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TotalCountField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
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
        /// The getter returns the stored array itself, so a caller that edits elements changes this
        /// object's contents directly.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public QueryListBusinessModel[] ResultList {
            get {
                return this.ResultListField;
            }
            set {
                // Only replacing the array reference raises ResultList. Writing into an element,
                // for example ResultList[0] = row, raises nothing, and changes inside a row are
                // reported only by that row's own PropertyChanged.
                if ((object.ReferenceEquals(this.ResultListField, value) != true)) {
                    this.ResultListField = value;
                    this.RaisePropertyChanged("ResultList");
                }
            }
        }
        
        /// <summary>
        /// TotalCount is an element of its own on the wire, so a result with ResultList of length
        /// 10 may carry TotalCount 250 or any other value the sender supplies.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int TotalCount {
            get {
                return this.TotalCountField;
            }
            set {
                if ((this.TotalCountField.Equals(value) != true)) {
                    this.TotalCountField = value;
                    this.RaisePropertyChanged("TotalCount");
                }
            }
        }
        
        /// <summary>
        /// Subscribing here reports only ResultList and TotalCount changes. Listeners that need
        /// per-row edits must also subscribe to each QueryListBusinessModel.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    // The retry loop ends as soon as the swap observes an unchanged field; without
                    // contention it runs exactly once.
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        /// <summary>
        /// No handler is invoked when no subscriber is attached, so setting properties during
        /// construction costs only the field write and a null check.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// Describes one row of a query list as carried inside QueryListSearchResult.ResultList. Its
    /// fields mix ids, names and a date, each optional and defaulting to 0 or null when absent from
    /// the message.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="QueryListBusinessModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class QueryListBusinessModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// Nullable date, so rows with no creation date arrive as null rather than as a default
        /// DateTime.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> CreatedDateField;
        
        /// <summary>
        /// A free-text value stored as received; no format is enforced.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreatedEmployeeField;
        
        /// <summary>
        /// ProspectTypeId and ProspectTypeName are separate fields; neither setter updates the
        /// other, so they can disagree if only one is assigned.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ProspectTypeIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ProspectTypeNameField;
        
        /// <summary>
        /// QueryId is 0 until set or deserialized. A row built by hand and never assigned sends 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int QueryIdField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string QueryNameField;
        
        /// <summary>
        /// UsedCampaigns is a single string, not a collection, so any list it holds is in a format
        /// this class does not parse.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UsedCampaignsField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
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
        public System.Nullable<System.DateTime> CreatedDate {
            get {
                return this.CreatedDateField;
            }
            set {
                // As with the search parameters, two nulls compare equal and raise nothing, and
                // any value change, including to or from null, raises CreatedDate.
                if ((this.CreatedDateField.Equals(value) != true)) {
                    this.CreatedDateField = value;
                    this.RaisePropertyChanged("CreatedDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CreatedEmployee {
            get {
                return this.CreatedEmployeeField;
            }
            set {
                // A reference check, so rebinding the same text from a new string instance still
                // notifies listeners.
                if ((object.ReferenceEquals(this.CreatedEmployeeField, value) != true)) {
                    this.CreatedEmployeeField = value;
                    this.RaisePropertyChanged("CreatedEmployee");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ProspectTypeId {
            get {
                return this.ProspectTypeIdField;
            }
            set {
                // An int value check: assigning the current id is silent.
                if ((this.ProspectTypeIdField.Equals(value) != true)) {
                    this.ProspectTypeIdField = value;
                    this.RaisePropertyChanged("ProspectTypeId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ProspectTypeName {
            get {
                return this.ProspectTypeNameField;
            }
            set {
                if ((object.ReferenceEquals(this.ProspectTypeNameField, value) != true)) {
                    this.ProspectTypeNameField = value;
                    this.RaisePropertyChanged("ProspectTypeName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int QueryId {
            get {
                return this.QueryIdField;
            }
            set {
                // Changing QueryId on a row inside a result raises this row's event only; the
                // containing QueryListSearchResult raises nothing.
                if ((this.QueryIdField.Equals(value) != true)) {
                    this.QueryIdField = value;
                    this.RaisePropertyChanged("QueryId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string QueryName {
            get {
                return this.QueryNameField;
            }
            set {
                // Stored and notified the same way as the other string members; null is accepted
                // and sent as a null element.
                if ((object.ReferenceEquals(this.QueryNameField, value) != true)) {
                    this.QueryNameField = value;
                    this.RaisePropertyChanged("QueryName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UsedCampaigns {
            get {
                return this.UsedCampaignsField;
            }
            set {
                // Because the whole value is one string, any change to its contents must be made
                // by assigning a new string, which always raises UsedCampaigns.
                if ((object.ReferenceEquals(this.UsedCampaignsField, value) != true)) {
                    this.UsedCampaignsField = value;
                    this.RaisePropertyChanged("UsedCampaigns");
                }
            }
        }
        
        /// <summary>
        /// The accessor pairs below follow the same compare-and-swap protocol, which lets rows in a
        /// shared result array be subscribed from several threads.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    // If CompareExchange returns a list other than the snapshot, the loop reruns
                    // Combine against that newer list, so no concurrent subscription is lost.
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        /// <summary>
        /// Handlers receive this row as sender, which lets one handler attached to many rows tell
        /// them apart.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// Describes an action to apply to queries, either to selected ids or to everything matched by
    /// an embedded search. Which members the receiver reads for a given ActionTypeId is not decided
    /// here, since every member is sent on every call.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="QueryActionParams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")]
    public class QueryActionParams : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// ActionCampaignId and ActionProspectTypeId default to 0, so an action that does not use
        /// them still sends 0 for each.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionCampaignIdField;
        
        /// <summary>
        /// Free text passed through as given; null is allowed.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ActionNoteField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionProspectTypeIdField;
        
        /// <summary>
        /// A plain int with no named values or range check here.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActionTypeIdField;
        
        /// <summary>
        /// Holds a whole QueryBusinessSearchParams object, serialized as a nested element. It is
        /// null unless assigned or received.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private QueryBusinessSearchParams SearchParamsField;
        
        /// <summary>
        /// A single string rather than a list; any separator or format is decided by the code that
        /// builds and reads it.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SelectedIdsField;
        
        /// <summary>
        /// bSelectAll and bSingle are independent flags; nothing stops both from being true at
        /// once, or stops SelectedIds from being set alongside bSelectAll.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSelectAllField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bSingleField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChangedField;
        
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
        public int ActionCampaignId {
            get {
                return this.ActionCampaignIdField;
            }
            set {
                if ((this.ActionCampaignIdField.Equals(value) != true)) {
                    this.ActionCampaignIdField = value;
                    this.RaisePropertyChanged("ActionCampaignId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string ActionNote {
            get {
                return this.ActionNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.ActionNoteField, value) != true)) {
                    this.ActionNoteField = value;
                    this.RaisePropertyChanged("ActionNote");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ActionProspectTypeId {
            get {
                return this.ActionProspectTypeIdField;
            }
            set {
                if ((this.ActionProspectTypeIdField.Equals(value) != true)) {
                    this.ActionProspectTypeIdField = value;
                    this.RaisePropertyChanged("ActionProspectTypeId");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        /// <summary>
        /// The getter returns the nested object itself, so editing its properties changes this
        /// action's search directly.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public QueryBusinessSearchParams SearchParams {
            get {
                return this.SearchParamsField;
            }
            set {
                // Only swapping in a different SearchParams instance raises SearchParams here.
                // Editing a field of the current instance, such as SearchParams.PageIndex = 2,
                // raises only on the nested object.
                if ((object.ReferenceEquals(this.SearchParamsField, value) != true)) {
                    this.SearchParamsField = value;
                    this.RaisePropertyChanged("SearchParams");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SelectedIds {
            get {
                return this.SelectedIdsField;
            }
            set {
                // Reference comparison again: rebuilding the id string after every selection
                // change notifies listeners each time, even if the text comes out identical.
                if ((object.ReferenceEquals(this.SelectedIdsField, value) != true)) {
                    this.SelectedIdsField = value;
                    this.RaisePropertyChanged("SelectedIds");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSelectAll {
            get {
                return this.bSelectAllField;
            }
            set {
                // Toggling this flag raises bSelectAll but does not change SelectedIds, so callers
                // must clear or fill that string themselves.
                if ((this.bSelectAllField.Equals(value) != true)) {
                    this.bSelectAllField = value;
                    this.RaisePropertyChanged("bSelectAll");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bSingle {
            get {
                return this.bSingleField;
            }
            set {
                if ((this.bSingleField.Equals(value) != true)) {
                    this.bSingleField = value;
                    this.RaisePropertyChanged("bSingle");
                }
            }
        }
        
        /// <summary>
        /// Subscriptions on this action object do not extend to its SearchParams; a listener that
        /// needs both must attach to each.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Combine(originalHandler, value);
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler currentHandler = this.propertyChangedField;
                 global::System.ComponentModel.PropertyChangedEventHandler originalHandler;
                do {
                    originalHandler = currentHandler;
                     global::System.ComponentModel.PropertyChangedEventHandler modifiedHandler = (global::System.ComponentModel.PropertyChangedEventHandler) global::System.Delegate.Remove(originalHandler, value);
                    // Removal uses the same atomic swap, so unsubscribing while another thread
                    // subscribes leaves the other handler in place.
                    currentHandler = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChangedField, modifiedHandler, originalHandler);
                }
                while ((currentHandler != originalHandler));
            }
        }
        
        /// <summary>
        /// Sender is this action instance even when the change came from replacing the nested
        /// search object.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = propertyChangedField;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
