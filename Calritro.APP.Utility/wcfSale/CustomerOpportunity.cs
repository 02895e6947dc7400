/*
 * Carries one customer opportunity record between this client and the sale service as a data
 * contract: band and network as ReferenceData links, free-text comment, handset, phone number and
 * tariff, four dates and two decimal amounts. Each public property wraps a private backing field,
 * and only the properties carry DataMember, so they are what the data contract serializer reads
 * and writes. Every setter stores the incoming value and calls RaisePropertyChanged from ModelBase
 * with the property name only when that value differs from the stored one. Reference-typed members
 * are compared by identity and value-typed members by Equals.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="CustomerOpportunity", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Cus" +
        "tomer")]
    public class CustomerOpportunity : ModelBase {
        
        /// <summary>
        /// OptionalField lets a formatter that honours SerializableAttribute read a stream lacking
        /// this field without failing; the field then keeps its default, null for this
        /// ReferenceData.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData BandField;
        
        /// <summary>
        /// A DateTime field missing from the stream, or never assigned, stays at DateTime.MinValue,
        /// which is what the CalledBackDateTime getter then returns.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime CalledBackDateTimeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommentField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ConnectionDateField;
        
        /// <summary>
        /// An unset fee reads as 0, so through this property it cannot be told apart from a fee
        /// explicitly set to zero.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal FeeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandSetField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime LastContactedDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal MonthlyExpenditureField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData NetworkField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RenewalDateField;
        
        /// <summary>
        /// DataMember sets no Name, so the serialized member name is taken from the property name
        /// Tarrif exactly as spelled, and the service side has to use that same name.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TarrifField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Band {
            get {
                return this.BandField;
            }
            // Identity check through ReferenceEquals: a different ReferenceData instance with
            // identical contents still replaces the field and raises "Band", while reassigning the
            // same instance, or null over null, does nothing.
            set {
                if ((object.ReferenceEquals(this.BandField, value) != true)) {
                    this.BandField = value;
                    this.RaisePropertyChanged("Band");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CalledBackDateTime {
            get {
                return this.CalledBackDateTimeField;
            }
            // DateTime.Equals compares ticks only and ignores Kind, so assigning a Utc value with
            // the same ticks as a stored Local value counts as unchanged: the stored Kind stays
            // Local and no notification is raised.
            set {
                if ((this.CalledBackDateTimeField.Equals(value) != true)) {
                    this.CalledBackDateTimeField = value;
                    this.RaisePropertyChanged("CalledBackDateTime");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Comment {
            get {
                return this.CommentField;
            }
            // Strings are compared by reference, not by content, so a new string instance holding
            // the same text as the stored one still replaces it and raises "Comment".
            set {
                if ((object.ReferenceEquals(this.CommentField, value) != true)) {
                    this.CommentField = value;
                    this.RaisePropertyChanged("Comment");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ConnectionDate {
            get {
                return this.ConnectionDateField;
            }
            set {
                if ((this.ConnectionDateField.Equals(value) != true)) {
                    this.ConnectionDateField = value;
                    this.RaisePropertyChanged("ConnectionDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal Fee {
            get {
                return this.FeeField;
            }
            // decimal.Equals compares numeric value, so with 1.0m stored, assigning 1.00m counts
            // as equal: the stored value keeps its single decimal place and no notification is
            // sent.
            set {
                if ((this.FeeField.Equals(value) != true)) {
                    this.FeeField = value;
                    this.RaisePropertyChanged("Fee");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string HandSet {
            get {
                return this.HandSetField;
            }
            set {
                if ((object.ReferenceEquals(this.HandSetField, value) != true)) {
                    this.HandSetField = value;
                    this.RaisePropertyChanged("HandSet");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime LastContactedDate {
            get {
                return this.LastContactedDateField;
            }
            set {
                // Same tick comparison as the other dates; for example, setting the same instant
                // twice raises "LastContactedDate" only on the first assignment.
                if ((this.LastContactedDateField.Equals(value) != true)) {
                    this.LastContactedDateField = value;
                    this.RaisePropertyChanged("LastContactedDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal MonthlyExpenditure {
            get {
                return this.MonthlyExpenditureField;
            }
            set {
                // With 50m stored, assigning 50.00m is treated as no change, while 50.01m replaces
                // the value and raises "MonthlyExpenditure".
                if ((this.MonthlyExpenditureField.Equals(value) != true)) {
                    this.MonthlyExpenditureField = value;
                    this.RaisePropertyChanged("MonthlyExpenditure");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Network {
            get {
                return this.NetworkField;
            }
            set {
                // There is no null check, so assigning null over a stored ReferenceData clears the
                // field and raises "Network".
                if ((object.ReferenceEquals(this.NetworkField, value) != true)) {
                    this.NetworkField = value;
                    this.RaisePropertyChanged("Network");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneNumber {
            get {
                return this.PhoneNumberField;
            }
            set {
                // The number is stored as given; the setter checks neither format nor length, so
                // empty text and null are both accepted and are distinct values.
                if ((object.ReferenceEquals(this.PhoneNumberField, value) != true)) {
                    this.PhoneNumberField = value;
                    this.RaisePropertyChanged("PhoneNumber");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RenewalDate {
            get {
                return this.RenewalDateField;
            }
            set {
                // RenewalDate uses the same tick-only comparison, so a time-of-day change of one
                // tick counts as a change but a Kind-only change does not.
                if ((this.RenewalDateField.Equals(value) != true)) {
                    this.RenewalDateField = value;
                    this.RaisePropertyChanged("RenewalDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Tarrif {
            get {
                return this.TarrifField;
            }
            set {
                // The name passed to RaisePropertyChanged is a string literal, so it has to be
                // kept matching the property name by hand if the property is ever renamed.
                if ((object.ReferenceEquals(this.TarrifField, value) != true)) {
                    this.TarrifField = value;
                    this.RaisePropertyChanged("Tarrif");
                }
            }
        }
    }
}
