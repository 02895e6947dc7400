/*
 * Carries one application setting record between this program and the utility service as a data
 * contract. On top of the audit, ownership and state members inherited from ModelBase, it adds an
 * application number, a data type number, and a name, description and value. Each property setter
 * stores a value only when it differs from the current one. It then calls the base
 * RaisePropertyChanged with the property's own name, so bound views see the change.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    
    
    /// <summary>
    /// ApplicationSetting
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="ApplicationSetting", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Applicati" +
        "onDataSetUp")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class ApplicationSetting : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        /// <summary>
        /// OptionalField lets the Serializable formatter read a stream that lacks this field,
        /// leaving it at zero. The data contract wire format itself is driven by the DataMember
        /// attributes on the properties, not by these fields.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DataTypeIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ValueField;
        
        /// <summary>
        /// With no Name or Order on DataMember, the element is named ApplicationID and placed by
        /// ordinal name order among this type's members, after every ModelBase member.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationID {
            get {
                return this.ApplicationIDField;
            }
            set {
                // Compared with Equals, so setting 5 over 5 raises nothing, while 5 to 6 stores
                // the value and raises ApplicationID once.
                if ((this.ApplicationIDField.Equals(value) != true)) {
                    this.ApplicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int DataTypeID {
            get {
                return this.DataTypeIDField;
            }
            set {
                if ((this.DataTypeIDField.Equals(value) != true)) {
                    this.DataTypeIDField = value;
                    this.RaisePropertyChanged("DataTypeID");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return this.DescriptionField;
            }
            set {
                // Strings are compared by reference, not content. Assigning a different string
                // instance holding the same text still stores it and raises Description, while
                // reassigning the same instance does nothing.
                if ((object.ReferenceEquals(this.DescriptionField, value) != true)) {
                    this.DescriptionField = value;
                    this.RaisePropertyChanged("Description");
                }
            }
        }
        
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
        
        /// <summary>
        /// Value is a plain string kept beside DataTypeID. This class does no conversion or check
        /// of the text against that number.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Value {
            get {
                return this.ValueField;
            }
            set {
                if ((object.ReferenceEquals(this.ValueField, value) != true)) {
                    this.ValueField = value;
                    this.RaisePropertyChanged("Value");
                }
            }
        }
    }
}
