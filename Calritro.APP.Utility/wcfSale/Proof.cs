/*
 * Carries one proof item between this client and the sale service: name and description text,
 * category and type as ReferenceData, the raw proof bytes, and an array of ProofFieldValue
 * entries, each pairing a field with a value. Every member is a reference type, so each setter
 * checks identity with ReferenceEquals before storing the value and calling RaisePropertyChanged.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="Proof", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Cus" +
        "tomer")]
    public class Proof : ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData ProofCategoryField;
        
        /// <summary>
        /// The whole proof payload is held in memory as one byte array and travels inside the same
        /// message; the data contract serializer writes byte[] as base64 text.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] ProofDataField;
        
        /// <summary>
        /// Null when not supplied; an empty array and null are distinct values here.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ProofFieldValue[] ProofFieldValuesField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData ProofTypeField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.DescriptionField;
            }
            set {
                if ((object.ReferenceEquals(this.DescriptionField, value) != true)) {
                    this.DescriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Name {
            get {
                return this.NameField;
            }
            set {
                if ((object.ReferenceEquals(this.NameField, value) != true)) {
                    this.NameField = value;
                    this.RaisePropertyChanged("Name");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ProofCategory {
            get {
                return this.ProofCategoryField;
            }
            set {
                // A different ReferenceData instance, even with equal contents, replaces the
                // category and raises "ProofCategory".
                if ((object.ReferenceEquals(this.ProofCategoryField, value) != true)) {
                    this.ProofCategoryField = value;
                    this.RaisePropertyChanged("ProofCategory");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] ProofData {
            get {
                return this.ProofDataField;
            }
            set {
                // Only replacing the array counts as a change; editing bytes inside the stored
                // array in place raises no "ProofData" notification, since the reference stays the
                // same.
                if ((object.ReferenceEquals(this.ProofDataField, value) != true)) {
                    this.ProofDataField = value;
                    this.RaisePropertyChanged("ProofData");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ProofFieldValue[] ProofFieldValues {
            get {
                return this.ProofFieldValuesField;
            }
            set {
                // Editing elements of the stored array, or properties of a ProofFieldValue inside
                // it, raises no "ProofFieldValues" notification on this object; each
                // ProofFieldValue raises its own notifications through its setters.
                if ((object.ReferenceEquals(this.ProofFieldValuesField, value) != true)) {
                    this.ProofFieldValuesField = value;
                    this.RaisePropertyChanged("ProofFieldValues");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData ProofType {
            get {
                return this.ProofTypeField;
            }
            set {
                // Same identity check as ProofCategory; assigning null clears the type and raises
                // "ProofType".
                if ((object.ReferenceEquals(this.ProofTypeField, value) != true)) {
                    this.ProofTypeField = value;
                    this.RaisePropertyChanged("ProofType");
                }
            }
        }
    }
}
