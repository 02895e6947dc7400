/*
 * Describes a company for exchange with the utility service as a data contract. It holds names and
 * registration, contact details, bank details, an address object, a logo image, mail server
 * settings and postcode service settings, plus a set of flags. Every property stores a new value
 * only when it differs from the current one, then raises PropertyChanged through ModelBase with
 * the property's name. Bool flags are compared with Equals, while strings, the Address and the
 * logo byte array are compared by reference. Inherited audit, ownership and state members travel
 * with it, and the serializer writes those base members before the ones here.
 */
namespace Calritro.RentalDocumentGenerate.wcfUtilityService {
    
    
    /// <summary>
    /// Company
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(Name="Company", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Common")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    public class Company : Calritro.RentalDocumentGenerate.wcfUtilityService.ModelBase {
        
        /// <summary>
        /// Backing fields carry OptionalField so the Serializable formatter accepts a stream that
        /// lacks any of them. A missing string, address or logo then reads as null, and a missing
        /// flag reads as false.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string BankSortCodeField;
        
        /// <summary>
        /// Holds a reference to an Address object rather than a copy of its values. Two Company
        /// instances given the same Address therefore see each other's edits to it.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.RentalDocumentGenerate.wcfUtilityService.Address CompanyAddressField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyRegNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailSenderField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FaxField;
        
        /// <summary>
        /// The seven bool flags default to false, which is also what they read as when a message
        /// omits them. So false cannot be told apart from absent.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsDistributorField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsLogoinActualSizeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPOPSSLEnabledField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsSSLEnabledField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsUsePostCodeAutomationField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsUsePostCodeInternationalAutomationField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LicensedNameField;
        
        /// <summary>
        /// The logo travels as raw bytes inside the data contract, and this class does not check
        /// its image format or size.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] LogoField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string OutgoingServerField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string POPOutgoingServerField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PasswordField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeAccountCodeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeInternationalAccountCodeField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeInternationalLicenceNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeInternationalServiceAddressField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeLicenceNumberField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeServiceAddressField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string RegisteredNameField;
        
        /// <summary>
        /// Both port members are strings, so a value such as "25" or "abc" is stored as given. No
        /// conversion to a number happens in this class.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SEmailPortField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SPOPEmailPortField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TradingNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WebField;
        
        /// <summary>
        /// bMarketing keeps its lowercase name on the wire as well, since its DataMember has no
        /// Name override.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bMarketingField;
        
        /// <summary>
        /// With no Name or Order on DataMember, the element is called AccountNumber and placed by
        /// ordinal name order among this type's members, after every ModelBase member.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountNumber {
            get {
                return this.AccountNumberField;
            }
            set {
                // Compared by reference, not content. A new string holding the same text still
                // stores and raises AccountNumber, while assigning the same instance again does
                // nothing.
                if ((object.ReferenceEquals(this.AccountNumberField, value) != true)) {
                    this.AccountNumberField = value;
                    this.RaisePropertyChanged("AccountNumber");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string BankSortCode {
            get {
                return this.BankSortCodeField;
            }
            set {
                // Bank details are held as two independent strings; setting BankSortCode neither
                // validates nor changes AccountNumber.
                if ((object.ReferenceEquals(this.BankSortCodeField, value) != true)) {
                    this.BankSortCodeField = value;
                    this.RaisePropertyChanged("BankSortCode");
                }
            }
        }
        
        /// <summary>
        /// Only replacing the whole Address runs this setter. Changing a member of the Address
        /// already held does not, so no CompanyAddress notification follows from such an edit.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.RentalDocumentGenerate.wcfUtilityService.Address CompanyAddress {
            get {
                return this.CompanyAddressField;
            }
            set {
                // Assigning null over a held address differs by reference, so the field is cleared
                // and CompanyAddress is raised; null over null does nothing.
                if ((object.ReferenceEquals(this.CompanyAddressField, value) != true)) {
                    this.CompanyAddressField = value;
                    this.RaisePropertyChanged("CompanyAddress");
                }
            }
        }
        
        /// <summary>
        /// Registration numbers are kept as strings, so leading zeros, as in "01234567", survive
        /// unchanged.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyRegNumber {
            get {
                return this.CompanyRegNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyRegNumberField, value) != true)) {
                    this.CompanyRegNumberField = value;
                    this.RaisePropertyChanged("CompanyRegNumber");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Email {
            get {
                return this.EmailField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailField, value) != true)) {
                    this.EmailField = value;
                    // The string passed must match the property name exactly. If Email were
                    // renamed without updating it, listeners would keep watching the old name and
                    // miss changes.
                    this.RaisePropertyChanged("Email");
                }
            }
        }
        
        /// <summary>
        /// EmailSender and Email are distinct members, and this class does not fill one from the
        /// other when either is null.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string EmailSender {
            get {
                return this.EmailSenderField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailSenderField, value) != true)) {
                    this.EmailSenderField = value;
                    this.RaisePropertyChanged("EmailSender");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Fax {
            get {
                return this.FaxField;
            }
            set {
                if ((object.ReferenceEquals(this.FaxField, value) != true)) {
                    this.FaxField = value;
                    this.RaisePropertyChanged("Fax");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsDistributor {
            get {
                return this.IsDistributorField;
            }
            set {
                // Bool members are compared with Equals. Setting true over true raises nothing,
                // while false to true stores the value and raises IsDistributor once.
                if ((this.IsDistributorField.Equals(value) != true)) {
                    this.IsDistributorField = value;
                    this.RaisePropertyChanged("IsDistributor");
                }
            }
        }
        
        /// <summary>
        /// IsLogoinActualSize is stored beside Logo, but nothing in this class ties the two;
        /// setting one never touches the other.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsLogoinActualSize {
            get {
                return this.IsLogoinActualSizeField;
            }
            set {
                if ((this.IsLogoinActualSizeField.Equals(value) != true)) {
                    this.IsLogoinActualSizeField = value;
                    this.RaisePropertyChanged("IsLogoinActualSize");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPOPSSLEnabled {
            get {
                return this.IsPOPSSLEnabledField;
            }
            set {
                if ((this.IsPOPSSLEnabledField.Equals(value) != true)) {
                    this.IsPOPSSLEnabledField = value;
                    this.RaisePropertyChanged("IsPOPSSLEnabled");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsSSLEnabled {
            get {
                return this.IsSSLEnabledField;
            }
            set {
                // IsSSLEnabled and IsPOPSSLEnabled are separate flags, each stored and notified on
                // its own.
                if ((this.IsSSLEnabledField.Equals(value) != true)) {
                    this.IsSSLEnabledField = value;
                    this.RaisePropertyChanged("IsSSLEnabled");
                }
            }
        }
        
        /// <summary>
        /// The postcode settings come in two parallel sets, one with International in its names and
        /// one without, each with a flag, account code, licence number and service address. No
        /// member of one set reads or writes the other.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsUsePostCodeAutomation {
            get {
                return this.IsUsePostCodeAutomationField;
            }
            set {
                if ((this.IsUsePostCodeAutomationField.Equals(value) != true)) {
                    this.IsUsePostCodeAutomationField = value;
                    this.RaisePropertyChanged("IsUsePostCodeAutomation");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsUsePostCodeInternationalAutomation {
            get {
                return this.IsUsePostCodeInternationalAutomationField;
            }
            set {
                // Setting the international flag leaves IsUsePostCodeAutomation untouched, so both
                // can be true at once.
                if ((this.IsUsePostCodeInternationalAutomationField.Equals(value) != true)) {
                    this.IsUsePostCodeInternationalAutomationField = value;
                    this.RaisePropertyChanged("IsUsePostCodeInternationalAutomation");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string LicensedName {
            get {
                return this.LicensedNameField;
            }
            set {
                if ((object.ReferenceEquals(this.LicensedNameField, value) != true)) {
                    this.LicensedNameField = value;
                    this.RaisePropertyChanged("LicensedName");
                }
            }
        }
        
        /// <summary>
        /// The getter hands out the stored array itself. A caller that writes into it changes this
        /// company's logo without any notification.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] Logo {
            get {
                return this.LogoField;
            }
            set {
                // Compared by reference, so a new array with identical bytes still raises Logo,
                // while editing the current array in place raises nothing.
                if ((object.ReferenceEquals(this.LogoField, value) != true)) {
                    this.LogoField = value;
                    this.RaisePropertyChanged("Logo");
                }
            }
        }
        
        /// <summary>
        /// OutgoingServer and POPOutgoingServer are separate strings; setting one leaves the other
        /// and both port members unchanged.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string OutgoingServer {
            get {
                return this.OutgoingServerField;
            }
            set {
                if ((object.ReferenceEquals(this.OutgoingServerField, value) != true)) {
                    this.OutgoingServerField = value;
                    this.RaisePropertyChanged("OutgoingServer");
                }
            }
        }
        
        /// <summary>
        /// Among this type's serialized members, POPOutgoingServer comes before Password because
        /// ordinal comparison ranks the uppercase O ahead of the lowercase a.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string POPOutgoingServer {
            get {
                return this.POPOutgoingServerField;
            }
            set {
                if ((object.ReferenceEquals(this.POPOutgoingServerField, value) != true)) {
                    this.POPOutgoingServerField = value;
                    this.RaisePropertyChanged("POPOutgoingServer");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Password {
            get {
                return this.PasswordField;
            }
            set {
                if ((object.ReferenceEquals(this.PasswordField, value) != true)) {
                    this.PasswordField = value;
                    this.RaisePropertyChanged("Password");
                }
            }
        }
        
        /// <summary>
        /// Phone, like Fax and Email, is free text with no format check in this class.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Phone {
            get {
                return this.PhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.PhoneField, value) != true)) {
                    this.PhoneField = value;
                    this.RaisePropertyChanged("Phone");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeAccountCode {
            get {
                return this.PostCodeAccountCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeAccountCodeField, value) != true)) {
                    this.PostCodeAccountCodeField = value;
                    this.RaisePropertyChanged("PostCodeAccountCode");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeInternationalAccountCode {
            get {
                return this.PostCodeInternationalAccountCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeInternationalAccountCodeField, value) != true)) {
                    this.PostCodeInternationalAccountCodeField = value;
                    this.RaisePropertyChanged("PostCodeInternationalAccountCode");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeInternationalLicenceNumber {
            get {
                return this.PostCodeInternationalLicenceNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeInternationalLicenceNumberField, value) != true)) {
                    this.PostCodeInternationalLicenceNumberField = value;
                    this.RaisePropertyChanged("PostCodeInternationalLicenceNumber");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeInternationalServiceAddress {
            get {
                return this.PostCodeInternationalServiceAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeInternationalServiceAddressField, value) != true)) {
                    this.PostCodeInternationalServiceAddressField = value;
                    this.RaisePropertyChanged("PostCodeInternationalServiceAddress");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeLicenceNumber {
            get {
                return this.PostCodeLicenceNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeLicenceNumberField, value) != true)) {
                    this.PostCodeLicenceNumberField = value;
                    this.RaisePropertyChanged("PostCodeLicenceNumber");
                }
            }
        }
        
        /// <summary>
        /// PostCodeServiceAddress is a string, unlike CompanyAddress, which is an Address object,
        /// so it is compared by reference like the other strings.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCodeServiceAddress {
            get {
                return this.PostCodeServiceAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.PostCodeServiceAddressField, value) != true)) {
                    this.PostCodeServiceAddressField = value;
                    this.RaisePropertyChanged("PostCodeServiceAddress");
                }
            }
        }
        
        /// <summary>
        /// RegisteredName, TradingName and LicensedName are three independent strings with no
        /// fallback between them; one that was never set reads as null.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string RegisteredName {
            get {
                return this.RegisteredNameField;
            }
            set {
                if ((object.ReferenceEquals(this.RegisteredNameField, value) != true)) {
                    this.RegisteredNameField = value;
                    this.RaisePropertyChanged("RegisteredName");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SEmailPort {
            get {
                return this.SEmailPortField;
            }
            set {
                // Setting SEmailPort to "587" twice with two separately built strings raises
                // SEmailPort both times, since only the reference is compared.
                if ((object.ReferenceEquals(this.SEmailPortField, value) != true)) {
                    this.SEmailPortField = value;
                    this.RaisePropertyChanged("SEmailPort");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SPOPEmailPort {
            get {
                return this.SPOPEmailPortField;
            }
            set {
                if ((object.ReferenceEquals(this.SPOPEmailPortField, value) != true)) {
                    this.SPOPEmailPortField = value;
                    this.RaisePropertyChanged("SPOPEmailPort");
                }
            }
        }
        
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string TradingName {
            get {
                return this.TradingNameField;
            }
            set {
                if ((object.ReferenceEquals(this.TradingNameField, value) != true)) {
                    this.TradingNameField = value;
                    this.RaisePropertyChanged("TradingName");
                }
            }
        }
        
        /// <summary>
        /// Web is stored as a plain string, and no check of its format happens here.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Web {
            get {
                return this.WebField;
            }
            set {
                if ((object.ReferenceEquals(this.WebField, value) != true)) {
                    this.WebField = value;
                    this.RaisePropertyChanged("Web");
                }
            }
        }
        
        /// <summary>
        /// Under ordinal ordering this lowercase name sorts after every capitalised member, so
        /// bMarketing is the last member written for Company.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool bMarketing {
            get {
                return this.bMarketingField;
            }
            set {
                if ((this.bMarketingField.Equals(value) != true)) {
                    this.bMarketingField = value;
                    // Listeners must match the lowercase name bMarketing exactly when filtering
                    // change notifications.
                    this.RaisePropertyChanged("bMarketing");
                }
            }
        }
    }
}
