/*
 * Defines five data contracts exchanged with a WCF service: three booking records (a freeze
 * amount, an invoice and a card token) that share one XML namespace, and a dashboard search
 * request and result that share another. Every class follows one pattern. Private backing fields
 * sit behind public properties, which DataContractSerializer reads and writes under their own
 * names. An ExtensionData bag keeps XML elements the class does not declare, so they survive a
 * read-then-write round trip. A PropertyChanged event is raised by each setter when the stored
 * value changes. No class validates, parses or converts anything; the values are carried exactly
 * as set.
 */
namespace Calritro.RentalDocumentGenerate.wcfRental {
    /// <summary>
    /// RentalBookingCustomerFreezeAmount
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCustomerFreezeAmount", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking" +
        "")]
    [global::System.SerializableAttribute()]
    public class RentalBookingCustomerFreezeAmount : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        /// <summary>
        /// Filled by DataContractSerializer with any elements in the incoming XML that this
        /// contract does not declare, and written back out on the next serialization; NonSerialized
        /// keeps it out of the [Serializable] formatter path, which does not use it.
        /// </summary>
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// OptionalField lets a [Serializable]-style formatter accept a stream that lacks this
        /// field and leave it null instead of failing; the data-contract serializer ignores this
        /// attribute. The amount is carried as text, so nothing here checks that it is numeric.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FreezeAmountField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FreezeDetailsField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FreezeNameField;
        
        /// <summary>
        /// Backing delegate for PropertyChanged, null until the first handler is added and changed
        /// only through the compare-exchange loops in the event accessors below.
        /// </summary>
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
        /// <summary>
        /// Browsable(false) hides the bag from designers and property grids; the serializer sets it
        /// through this property on read and reads it back on write.
        /// </summary>
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <summary>
        /// With no Name given, the element is named FreezeAmount; IsRequired defaults to false, so
        /// a message without it leaves the property null.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FreezeAmount {
            get {
                return this.FreezeAmountField;
            }
            set {
                // The comparison is by reference, not by text: assigning the same string instance
                // does nothing, but an equal string built separately (for example "100" read twice
                // from two messages) counts as a change and raises the event again. Assigning null
                // over null raises nothing.
                if ((object.ReferenceEquals(this.FreezeAmountField, value) != true)) {
                    this.FreezeAmountField = value;
                    // The field is stored before the event fires, so handlers that read the
                    // property see the new value; if a handler throws, the exception leaves the
                    // setter with the new value already kept.
                    this.RaisePropertyChanged("FreezeAmount");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FreezeDetails {
            get {
                return this.FreezeDetailsField;
            }
            set {
                if ((object.ReferenceEquals(this.FreezeDetailsField, value) != true)) {
                    this.FreezeDetailsField = value;
                    this.RaisePropertyChanged("FreezeDetails");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FreezeName {
            get {
                return this.FreezeNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FreezeNameField, value) != true)) {
                    this.FreezeNameField = value;
                    this.RaisePropertyChanged("FreezeName");
                }
            }
        }
        
        /// <summary>
        /// Custom accessors replace the default event field so that adding and removing handlers
        /// needs no lock and stays correct when several threads subscribe at once.
        /// </summary>
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                // Suppose handler A is stored and two threads add B and C at once. Both read A and
                // build A+B and A+C. One CompareExchange wins; the other gets back A+B instead of
                // A, sees the mismatch, loops, and builds A+B+C, so no subscription is lost.
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
            // Delegate.Remove drops the last matching occurrence; removing a handler that was
            // never added returns the same list, so the exchange stores it unchanged and the loop
            // exits after one pass. Removing the only handler stores null.
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            // Copying the delegate to a local first means a handler removed on another thread
            // between the null check and the call cannot cause a call through null.
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            if ((propertyChanged != null)) {
                // Handlers run synchronously on the thread that called the setter, with this
                // object as sender, so a slow handler delays the setter's return.
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// RentalBookingCustomerInvoice
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCustomerInvoice", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking" +
        "")]
    [global::System.SerializableAttribute()]
    public class RentalBookingCustomerInvoice : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// As a value type, the field is 0 when the element is absent on read; because
        /// EmitDefaultValue is not turned off, 0 is still written on output, so an unset ID cannot
        /// be told apart from an ID of 0.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int InvoiceIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string InvoiceRefField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal InvoiceTotalField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int InvoiceID {
            get {
                return this.InvoiceIDField;
            }
            set {
                // Value types compare with Equals, so setting InvoiceID to 5 when it already holds
                // 5 stores nothing and raises no event.
                if ((this.InvoiceIDField.Equals(value) != true)) {
                    this.InvoiceIDField = value;
                    this.RaisePropertyChanged("InvoiceID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string InvoiceRef {
            get {
                return this.InvoiceRefField;
            }
            set {
                // Like the other string members, InvoiceRef is compared by reference, so an
                // identical reference text from a new message still raises InvoiceRef once.
                if ((object.ReferenceEquals(this.InvoiceRefField, value) != true)) {
                    this.InvoiceRefField = value;
                    this.RaisePropertyChanged("InvoiceRef");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal InvoiceTotal {
            get {
                return this.InvoiceTotalField;
            }
            set {
                // decimal.Equals compares numeric value and ignores scale. If 10.5m is stored and
                // 10.50m is assigned, they are equal, so nothing is stored and no event fires; the
                // property keeps 10.5, and the trailing zero of the new value is lost.
                if ((this.InvoiceTotalField.Equals(value) != true)) {
                    this.InvoiceTotalField = value;
                    this.RaisePropertyChanged("InvoiceTotal");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
        }
        
        /// <summary>
        /// Each of these classes declares its own copy of this helper; a subclass can call it to
        /// announce changes to members it adds.
        /// </summary>
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// RentalBookingCustomerCardToken
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalBookingCustomerCardToken", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental.Booking" +
        "")]
    [global::System.SerializableAttribute()]
    public class RentalBookingCustomerCardToken : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// The expiry is a string, not a date type, so any format the service sends is kept
        /// verbatim, and the setter below compares references rather than dates.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TokenExpireDateField;
        
        /// <summary>
        /// TokenID, TokenName and TokenExpireDate are independent; setting one raises the event for
        /// that name only, and nothing keeps them consistent with each other.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TokenIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TokenNameField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string TokenExpireDate {
            get {
                return this.TokenExpireDateField;
            }
            set {
                // Two different string objects holding the same expiry text are treated as a
                // change and raise TokenExpireDate again.
                if ((object.ReferenceEquals(this.TokenExpireDateField, value) != true)) {
                    this.TokenExpireDateField = value;
                    this.RaisePropertyChanged("TokenExpireDate");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string TokenID {
            get {
                return this.TokenIDField;
            }
            set {
                if ((object.ReferenceEquals(this.TokenIDField, value) != true)) {
                    this.TokenIDField = value;
                    this.RaisePropertyChanged("TokenID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string TokenName {
            get {
                return this.TokenNameField;
            }
            set {
                if ((object.ReferenceEquals(this.TokenNameField, value) != true)) {
                    this.TokenNameField = value;
                    this.RaisePropertyChanged("TokenName");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    // Delegate.Combine with a null value returns the current list, so adding a
                    // null handler leaves the field as it was and the loop ends after one
                    // exchange.
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            // With no subscribers the call is skipped, so setters on an unobserved object only
            // store the value.
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// RentalDashboardSearchparams
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalDashboardSearchparams", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    [global::System.SerializableAttribute()]
    public class RentalDashboardSearchparams : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// PageIndex has no range check: negative or zero values are stored and sent as given.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageIndexField;
        
        /// <summary>
        /// A PageSize of 0 is stored and serialized as 0 like any other value, because value-type
        /// defaults are still emitted.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PageSizeField;
        
        /// <summary>
        /// Null and empty text are different references, so switching SearchText between null and
        /// "" raises the event. A null value is written as a nil element rather than left out.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SearchTextField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TabIDField;
        
        /// <summary>
        /// Kept as a plain bool, false by default and when the element is missing on read.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnCountField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        /// <summary>
        /// With no Order set, data members go on the wire in ordinal name order: PageIndex,
        /// PageSize, SearchText, TabID, then bReturnCount, because lowercase letters sort after
        /// uppercase.
        /// </summary>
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
                if ((this.PageSizeField.Equals(value) != true)) {
                    this.PageSizeField = value;
                    this.RaisePropertyChanged("PageSize");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SearchText {
            get {
                return this.SearchTextField;
            }
            set {
                // Only a new string instance counts as a change; editing is impossible in place
                // because strings are immutable, so every new text arrives as a fresh reference.
                if ((object.ReferenceEquals(this.SearchTextField, value) != true)) {
                    this.SearchTextField = value;
                    this.RaisePropertyChanged("SearchText");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int TabID {
            get {
                return this.TabIDField;
            }
            set {
                // TabID is sent as a bare integer; this class places no limit on which values are
                // allowed.
                if ((this.TabIDField.Equals(value) != true)) {
                    this.TabIDField = value;
                    this.RaisePropertyChanged("TabID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReturnCount {
            get {
                return this.bReturnCountField;
            }
            set {
                // bool.Equals means setting true twice raises the event only on the first change
                // from false.
                if ((this.bReturnCountField.Equals(value) != true)) {
                    this.bReturnCountField = value;
                    this.RaisePropertyChanged("bReturnCount");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    /// <summary>
    /// RentalDashboardSearchResult
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="RentalDashboardSearchResult", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Rental")]
    [global::System.SerializableAttribute()]
    public class RentalDashboardSearchResult : object, global::System.Runtime.Serialization.IExtensibleDataObject, global::System.ComponentModel.INotifyPropertyChanged {
        
        [global::System.NonSerializedAttribute()]
        private global::System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        /// <summary>
        /// Both members are arrays and may be null when the service omits them; nothing here
        /// relates the length of CountList to ResultList.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] CountListField;
        
        /// <summary>
        /// The element type RentalDashboardSearchResultItem is serialized as its own data contract
        /// inside this array.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private RentalDashboardSearchResultItem[] ResultListField;
        
        private global::System.ComponentModel.PropertyChangedEventHandler propertyChanged;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public global::System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int[] CountList {
            get {
                return this.CountListField;
            }
            set {
                // The arrays are compared by reference, so changing an element in place, for
                // example CountList[0] = 7, alters the data without any event, while assigning a
                // new array with the same contents raises CountList once.
                if ((object.ReferenceEquals(this.CountListField, value) != true)) {
                    this.CountListField = value;
                    this.RaisePropertyChanged("CountList");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public RentalDashboardSearchResultItem[] ResultList {
            get {
                return this.ResultListField;
            }
            set {
                // ResultList follows the same rule: the event fires only when a different array
                // object is assigned, so callers replacing items in place must notify listeners
                // themselves.
                if ((object.ReferenceEquals(this.ResultListField, value) != true)) {
                    this.ResultListField = value;
                    this.RaisePropertyChanged("ResultList");
                }
            }
        }
        
        public event global::System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Combine(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
            remove {
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged2;
                global::System.ComponentModel.PropertyChangedEventHandler propertyChanged1 = this.propertyChanged;
                do {
                    propertyChanged2 = propertyChanged1;
                    global::System.ComponentModel.PropertyChangedEventHandler value2 = ((global::System.ComponentModel.PropertyChangedEventHandler)(global::System.Delegate.Remove(propertyChanged2, value)));
                    propertyChanged1 = global::System.Threading.Interlocked.CompareExchange(ref this.propertyChanged, value2, propertyChanged2);
                }
                while ((object.ReferenceEquals(propertyChanged1, propertyChanged2) != true));
            }
        }
        
        protected void RaisePropertyChanged(string propertyName) {
            global::System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.propertyChanged;
            // A result object is usually filled during deserialization before anyone subscribes,
            // so those initial assignments raise no events.
            if ((propertyChanged != null)) {
                propertyChanged(this, new global::System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
