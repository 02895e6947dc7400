/*
 * Pairs one field, given as ReferenceData, with its text value; Proof holds these in its
 * ProofFieldValues array. Both setters store a new value and notify only when a different instance
 * is assigned.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ProofFieldValue", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Cus" +
        "tomer")]
    public class ProofFieldValue : ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData FieldField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FieldValueField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Field {
            get {
                return this.FieldField;
            }
            set {
                // A ReferenceData with equal contents but a different instance still counts as a
                // change and raises "Field".
                if ((object.ReferenceEquals(this.FieldField, value) != true)) {
                    this.FieldField = value;
                    this.RaisePropertyChanged("Field");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FieldValue {
            get {
                return this.FieldValueField;
            }
            set {
                // The value is kept as raw text and not parsed; null and an empty string are
                // different references, so switching between them raises "FieldValue".
                if ((object.ReferenceEquals(this.FieldValueField, value) != true)) {
                    this.FieldValueField = value;
                    this.RaisePropertyChanged("FieldValue");
                }
            }
        }
    }
}
