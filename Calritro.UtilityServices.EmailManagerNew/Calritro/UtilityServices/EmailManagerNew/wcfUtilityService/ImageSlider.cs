namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="ImageSlider", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ApplicationDataSetUp")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public class ImageSlider : ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int applicationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string imageNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int linkedProductIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string linkedURLField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string productCodeField;

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationID {
            get {
                return this.applicationIDField;
            }
            set {
                if ((this.applicationIDField.Equals(value) != true)) {
                    this.applicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ImageName {
            get {
                return this.imageNameField;
            }
            set {
                if ((object.ReferenceEquals(this.imageNameField, value) != true)) {
                    this.imageNameField = value;
                    this.RaisePropertyChanged("ImageName");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LinkedProductID {
            get {
                return this.linkedProductIDField;
            }
            set {
                if ((this.linkedProductIDField.Equals(value) != true)) {
                    this.linkedProductIDField = value;
                    this.RaisePropertyChanged("LinkedProductID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LinkedURL {
            get {
                return this.linkedURLField;
            }
            set {
                if ((object.ReferenceEquals(this.linkedURLField, value) != true)) {
                    this.linkedURLField = value;
                    this.RaisePropertyChanged("LinkedURL");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ProductCode {
            get {
                return this.productCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.productCodeField, value) != true)) {
                    this.productCodeField = value;
                    this.RaisePropertyChanged("ProductCode");
                }
            }
        }
    }
}
