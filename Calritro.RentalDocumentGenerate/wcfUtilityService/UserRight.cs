/*
 * Carries one user right, a function number and a name, between this program and the utility
 * service, on top of the ModelBase members it inherits. Both setters store only a changed value
 * and raise PropertyChanged with the matching property name.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    
    
    /// <summary>
    /// UserRight
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="UserRight", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Security" +
        "")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class UserRight : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FunctionIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NameField;
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int FunctionID {
            get {
                return this.FunctionIDField;
            }
            set {
                // FunctionID reads as zero when absent from a message, so this class alone cannot
                // tell an explicit zero from a missing value.
                if ((this.FunctionIDField.Equals(value) != true)) {
                    this.FunctionIDField = value;
                    this.RaisePropertyChanged("FunctionID");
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
    }
}
