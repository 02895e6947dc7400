namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    using System.Runtime.Serialization;
    
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ImportExportTemplates", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    [System.SerializableAttribute()]
    public class ImportExportTemplates : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] TemplateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TemplateNameField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] Template {
            get {
                return this.TemplateField;
            }
            set {
                if ((object.ReferenceEquals(this.TemplateField, value) != true)) {
                    this.TemplateField = value;
                    this.RaisePropertyChanged("Template");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TemplateName {
            get {
                return this.TemplateNameField;
            }
            set {
                if ((object.ReferenceEquals(this.TemplateNameField, value) != true)) {
                    this.TemplateNameField = value;
                    this.RaisePropertyChanged("TemplateName");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="LicenseControl", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    [System.SerializableAttribute()]
    public class LicenseControl : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool BTrialField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> ExpiryDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LicenseControlIdField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LicenseNumberField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LicenseWarningMessageDaysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SDealerField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SiteCodeField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIdField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.Nullable<System.DateTime> StartDateField;

        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool ValidLicenseNumberField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool BTrial {
            get {
                return this.BTrialField;
            }
            set {
                if ((this.BTrialField.Equals(value) != true)) {
                    this.BTrialField = value;
                    this.RaisePropertyChanged("BTrial");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> ExpiryDate {
            get {
                return this.ExpiryDateField;
            }
            set {
                if ((this.ExpiryDateField.Equals(value) != true)) {
                    this.ExpiryDateField = value;
                    this.RaisePropertyChanged("ExpiryDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LicenseControlId {
            get {
                return this.LicenseControlIdField;
            }
            set {
                if ((this.LicenseControlIdField.Equals(value) != true)) {
                    this.LicenseControlIdField = value;
                    this.RaisePropertyChanged("LicenseControlId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LicenseNumber {
            get {
                return this.LicenseNumberField;
            }
            set {
                if ((this.LicenseNumberField.Equals(value) != true)) {
                    this.LicenseNumberField = value;
                    this.RaisePropertyChanged("LicenseNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LicenseWarningMessageDays {
            get {
                return this.LicenseWarningMessageDaysField;
            }
            set {
                if ((this.LicenseWarningMessageDaysField.Equals(value) != true)) {
                    this.LicenseWarningMessageDaysField = value;
                    this.RaisePropertyChanged("LicenseWarningMessageDays");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SDealer {
            get {
                return this.SDealerField;
            }
            set {
                if ((object.ReferenceEquals(this.SDealerField, value) != true)) {
                    this.SDealerField = value;
                    this.RaisePropertyChanged("SDealer");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SiteCode {
            get {
                return this.SiteCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.SiteCodeField, value) != true)) {
                    this.SiteCodeField = value;
                    this.RaisePropertyChanged("SiteCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SiteId {
            get {
                return this.SiteIdField;
            }
            set {
                if ((this.SiteIdField.Equals(value) != true)) {
                    this.SiteIdField = value;
                    this.RaisePropertyChanged("SiteId");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Nullable<System.DateTime> StartDate {
            get {
                return this.StartDateField;
            }
            set {
                if ((this.StartDateField.Equals(value) != true)) {
                    this.StartDateField = value;
                    this.RaisePropertyChanged("StartDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool ValidLicenseNumber {
            get {
                return this.ValidLicenseNumberField;
            }
            set {
                if ((this.ValidLicenseNumberField.Equals(value) != true)) {
                    this.ValidLicenseNumberField = value;
                    this.RaisePropertyChanged("ValidLicenseNumber");
                }
            }
        }
    }
    
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="ConnectionDuration", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    [System.SerializableAttribute()]  
    public class ConnectionDuration : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionDurationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionDurationPeriodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DurationNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DurationTypeIDField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionDurationID {
            get {
                return this.ConnectionDurationIDField;
            }
            set {
                if ((this.ConnectionDurationIDField.Equals(value) != true)) {
                    this.ConnectionDurationIDField = value;
                    this.RaisePropertyChanged("ConnectionDurationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionDurationPeriod {
            get {
                return this.ConnectionDurationPeriodField;
            }
            set {
                if ((this.ConnectionDurationPeriodField.Equals(value) != true)) {
                    this.ConnectionDurationPeriodField = value;
                    this.RaisePropertyChanged("ConnectionDurationPeriod");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DurationName {
            get {
                return this.DurationNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DurationNameField, value) != true)) {
                    this.DurationNameField = value;
                    this.RaisePropertyChanged("DurationName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DurationTypeID {
            get {
                return this.DurationTypeIDField;
            }
            set {
                if ((this.DurationTypeIDField.Equals(value) != true)) {
                    this.DurationTypeIDField = value;
                    this.RaisePropertyChanged("DurationTypeID");
                }
            }
        }
    }
}
