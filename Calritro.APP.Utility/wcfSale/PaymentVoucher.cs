/*
 * Carries a payment voucher between this client and the sale service: expiry date, voucher amount,
 * paid amount and a long item id. All four members are value types, so every setter compares by
 * Equals and notifies through RaisePropertyChanged only on a change, and an unset member reads as
 * its default: DateTime.MinValue, or 0 for the numbers.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="PaymentVoucher", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Acc" +
        "ount")]
    public class PaymentVoucher : ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ExpiryDateField;
        
        /// <summary>
        /// PaidAmount and VoucherAmount are independent values; nothing here links them or limits
        /// the paid amount to the voucher amount.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal PaidAmountField;
        
        /// <summary>
        /// Held as a 64-bit long, so identifiers beyond the int range fit.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private long TrackableItemIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal VoucherAmountField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ExpiryDate {
            get {
                return this.ExpiryDateField;
            }
            set {
                // Tick comparison: re-assigning the same expiry instant with a different Kind is
                // treated as unchanged.
                if ((this.ExpiryDateField.Equals(value) != true)) {
                    this.ExpiryDateField = value;
                    this.RaisePropertyChanged("ExpiryDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal PaidAmount {
            get {
                return this.PaidAmountField;
            }
            set {
                if ((this.PaidAmountField.Equals(value) != true)) {
                    this.PaidAmountField = value;
                    this.RaisePropertyChanged("PaidAmount");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public long TrackableItemID {
            get {
                return this.TrackableItemIDField;
            }
            set {
                // Value comparison: with 42 stored, setting 42 again raises nothing.
                if ((this.TrackableItemIDField.Equals(value) != true)) {
                    this.TrackableItemIDField = value;
                    this.RaisePropertyChanged("TrackableItemID");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public decimal VoucherAmount {
            get {
                return this.VoucherAmountField;
            }
            set {
                // decimal equality ignores scale: with 10m stored, assigning 10.00m leaves the
                // field untouched and raises no notification.
                if ((this.VoucherAmountField.Equals(value) != true)) {
                    this.VoucherAmountField = value;
                    this.RaisePropertyChanged("VoucherAmount");
                }
            }
        }
    }
}
