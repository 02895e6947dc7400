/*
 * Carries a payment card's details between this client and the sale service as a data contract:
 * card number, holder name, security and issue codes, start and expiry dates, a numeric card type,
 * an authorisation code, a payment transaction reference, a key string and a manual-authentication
 * flag. Properties expose private backing fields and are the only serialized members. Each setter
 * stores a value and calls RaisePropertyChanged only when it differs from the stored one,
 * comparing strings by reference and the dates, the int and the bool by Equals.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="PaymentCard", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Acc" +
        "ount")]
    public class PaymentCard : ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AuthCodeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CardNumberField;
        
        /// <summary>
        /// CardTypeID is a plain int; when unset it reads as 0, and this class does not check it
        /// against any list of card types.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CardTypeIDField;
        
        /// <summary>
        /// ExpiryDate and StartDate default to DateTime.MinValue when absent or unset, and keep
        /// whatever time-of-day part is assigned.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ExpiryDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HoldersNameField;
        
        /// <summary>
        /// IssueNumber is held as text, so any leading zeros in it are kept exactly as given.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string IssueNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PaymentTransactionIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CalritroUniqueKeyField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SecurityCodeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime StartDateField;
        
        /// <summary>
        /// The flag defaults to false both when never assigned and when the field is missing from a
        /// stream read with OptionalField tolerance.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bCardManualAuthenticationField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string AuthCode {
            get {
                return this.AuthCodeField;
            }
            set {
                // Reference comparison: assigning a new string with the same characters as the
                // stored AuthCode still replaces it and raises "AuthCode".
                if ((object.ReferenceEquals(this.AuthCodeField, value) != true)) {
                    this.AuthCodeField = value;
                    this.RaisePropertyChanged("AuthCode");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CardNumber {
            get {
                return this.CardNumberField;
            }
            set {
                // The card number is stored exactly as supplied; the setter does no format, length
                // or checksum test, and null or empty text is accepted.
                if ((object.ReferenceEquals(this.CardNumberField, value) != true)) {
                    this.CardNumberField = value;
                    this.RaisePropertyChanged("CardNumber");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int CardTypeID {
            get {
                return this.CardTypeIDField;
            }
            set {
                // Integer comparison by value: with 5 stored, assigning 5 again does nothing,
                // while assigning 6 stores it and raises "CardTypeID".
                if ((this.CardTypeIDField.Equals(value) != true)) {
                    this.CardTypeIDField = value;
                    this.RaisePropertyChanged("CardTypeID");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ExpiryDate {
            get {
                return this.ExpiryDateField;
            }
            set {
                // DateTime.Equals compares ticks only, so a new expiry with the same ticks but a
                // different Kind is ignored and the old Kind is kept.
                if ((this.ExpiryDateField.Equals(value) != true)) {
                    this.ExpiryDateField = value;
                    this.RaisePropertyChanged("ExpiryDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string HoldersName {
            get {
                return this.HoldersNameField;
            }
            set {
                if ((object.ReferenceEquals(this.HoldersNameField, value) != true)) {
                    this.HoldersNameField = value;
                    this.RaisePropertyChanged("HoldersName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string IssueNumber {
            get {
                return this.IssueNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.IssueNumberField, value) != true)) {
                    this.IssueNumberField = value;
                    this.RaisePropertyChanged("IssueNumber");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PaymentTransactionID {
            get {
                return this.PaymentTransactionIDField;
            }
            set {
                // The transaction reference is free text; nothing here ties it to AuthCode or
                // checks that both are set together.
                if ((object.ReferenceEquals(this.PaymentTransactionIDField, value) != true)) {
                    this.PaymentTransactionIDField = value;
                    this.RaisePropertyChanged("PaymentTransactionID");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CalritroUniqueKey {
            get {
                return this.CalritroUniqueKeyField;
            }
            set {
                // Same reference-identity check as the other string members before storing and
                // notifying.
                if ((object.ReferenceEquals(this.CalritroUniqueKeyField, value) != true)) {
                    this.CalritroUniqueKeyField = value;
                    this.RaisePropertyChanged("CalritroUniqueKey");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SecurityCode {
            get {
                return this.SecurityCodeField;
            }
            set {
                // Any string is accepted and stored as given, with no length or digit check.
                if ((object.ReferenceEquals(this.SecurityCodeField, value) != true)) {
                    this.SecurityCodeField = value;
                    this.RaisePropertyChanged("SecurityCode");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime StartDate {
            get {
                return this.StartDateField;
            }
            set {
                // Same tick-only comparison as ExpiryDate; nothing here requires StartDate to fall
                // before ExpiryDate.
                if ((this.StartDateField.Equals(value) != true)) {
                    this.StartDateField = value;
                    this.RaisePropertyChanged("StartDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bCardManualAuthentication {
            get {
                return this.bCardManualAuthenticationField;
            }
            set {
                // Toggling from true to false, or back, stores the value and raises
                // "bCardManualAuthentication"; assigning the value already held raises nothing.
                // The serialized name keeps the lowercase b prefix because it comes from the
                // property name.
                if ((this.bCardManualAuthenticationField.Equals(value) != true)) {
                    this.bCardManualAuthenticationField = value;
                    this.RaisePropertyChanged("bCardManualAuthentication");
                }
            }
        }
    }
}
