/*
 * Represents one system setting exchanged with the utility service, adding a description, a value
 * and an IsUserConfigurable flag to the ModelBase members. Each setter stores only a changed value
 * and raises PropertyChanged with the property's name through the base class.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    
    
    /// <summary>
    /// SystemSetting
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="SystemSetting", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class SystemSetting : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DescriptionField;
        
        /// <summary>
        /// IsUserConfigurable is only stored and notified here; nothing in this class blocks edits
        /// to Value when it is false.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsUserConfigurableField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ValueField;
        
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
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsUserConfigurable {
            get {
                return this.IsUserConfigurableField;
            }
            set {
                if ((this.IsUserConfigurableField.Equals(value) != true)) {
                    this.IsUserConfigurableField = value;
                    this.RaisePropertyChanged("IsUserConfigurable");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Value {
            get {
                return this.ValueField;
            }
            set {
                // Reference comparison means a new string with the same text as the old one still
                // notifies, so a listener reacting to Value may see repeats with unchanged
                // content.
                if ((object.ReferenceEquals(this.ValueField, value) != true)) {
                    this.ValueField = value;
                    this.RaisePropertyChanged("Value");
                }
            }
        }
    }
}
