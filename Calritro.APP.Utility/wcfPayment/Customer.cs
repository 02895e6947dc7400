namespace Calritro.APP.Utility.wcfPayment {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="Customer", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Cus" +
        "tomer")]
    public class Customer : ModelBase {
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal AccountBalanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AccountCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] AllowedApplicationIDsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string AlternativeReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData ApplicationField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ApprovedDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData ApprovedUserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal AvailableToSpendField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.BankAccount BankAccountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData CategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CommentField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyRegistrationNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CompanyVatNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.Contact[] ContactsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData CreditCategoryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal CreditLimitField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CreditRatesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData CurrencyField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CurrencyCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int CustomerIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.Address DeliveryAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ContactCommunication DespatchConfirmationEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisplayNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData EmployeeCountLevelField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private decimal ExchangeRateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FaxField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData IndustryField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime IntroductionDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.Address InvoiceAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsApprovedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsMergeInvoiceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LangCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private byte[] LogoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.Address MailingAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData MainAccountManagerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData MobilePhoneCountLevelField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NetworkReferenceNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool OnStopField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.CustomerOpportunity[] OpportunitiesField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ContactCommunication OrderConfirmationEmailField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Password1Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string Password2Field;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData PaymentTermField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData PriceTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.Proof[] ProofsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData ReceiveFormatField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData ReceiveMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData SelfBillingPeriodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SendAddressField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData SendFormatField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData SendMethodField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData[] SharedAccountManagersField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData SourceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SourceNoteField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SymbolField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData TaxGroupField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TimeWithEmployerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData TradingAsTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private Calritro.APP.Utility.wcfPayment.ReferenceData TurnOverLevelField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WebSiteField;
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal AccountBalance {
            get {
                return this.AccountBalanceField;
            }
            set {
                if ((this.AccountBalanceField.Equals(value) != true)) {
                    this.AccountBalanceField = value;
                    this.RaisePropertyChanged("AccountBalance");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AccountCode {
            get {
                return this.AccountCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.AccountCodeField, value) != true)) {
                    this.AccountCodeField = value;
                    this.RaisePropertyChanged("AccountCode");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int[] AllowedApplicationIDs {
            get {
                return this.AllowedApplicationIDsField;
            }
            set {
                if ((object.ReferenceEquals(this.AllowedApplicationIDsField, value) != true)) {
                    this.AllowedApplicationIDsField = value;
                    this.RaisePropertyChanged("AllowedApplicationIDs");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string AlternativeReference {
            get {
                return this.AlternativeReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.AlternativeReferenceField, value) != true)) {
                    this.AlternativeReferenceField = value;
                    this.RaisePropertyChanged("AlternativeReference");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData Application {
            get {
                return this.ApplicationField;
            }
            set {
                if ((object.ReferenceEquals(this.ApplicationField, value) != true)) {
                    this.ApplicationField = value;
                    this.RaisePropertyChanged("Application");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ApprovedDate {
            get {
                return this.ApprovedDateField;
            }
            set {
                if ((this.ApprovedDateField.Equals(value) != true)) {
                    this.ApprovedDateField = value;
                    this.RaisePropertyChanged("ApprovedDate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData ApprovedUser {
            get {
                return this.ApprovedUserField;
            }
            set {
                if ((object.ReferenceEquals(this.ApprovedUserField, value) != true)) {
                    this.ApprovedUserField = value;
                    this.RaisePropertyChanged("ApprovedUser");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal AvailableToSpend {
            get {
                return this.AvailableToSpendField;
            }
            set {
                if ((this.AvailableToSpendField.Equals(value) != true)) {
                    this.AvailableToSpendField = value;
                    this.RaisePropertyChanged("AvailableToSpend");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.BankAccount BankAccount {
            get {
                return this.BankAccountField;
            }
            set {
                if ((object.ReferenceEquals(this.BankAccountField, value) != true)) {
                    this.BankAccountField = value;
                    this.RaisePropertyChanged("BankAccount");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData Category {
            get {
                return this.CategoryField;
            }
            set {
                if ((object.ReferenceEquals(this.CategoryField, value) != true)) {
                    this.CategoryField = value;
                    this.RaisePropertyChanged("Category");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Comment {
            get {
                return this.CommentField;
            }
            set {
                if ((object.ReferenceEquals(this.CommentField, value) != true)) {
                    this.CommentField = value;
                    this.RaisePropertyChanged("Comment");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyName {
            get {
                return this.CompanyNameField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyNameField, value) != true)) {
                    this.CompanyNameField = value;
                    this.RaisePropertyChanged("CompanyName");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyRegistrationNo {
            get {
                return this.CompanyRegistrationNoField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyRegistrationNoField, value) != true)) {
                    this.CompanyRegistrationNoField = value;
                    this.RaisePropertyChanged("CompanyRegistrationNo");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CompanyVatNo {
            get {
                return this.CompanyVatNoField;
            }
            set {
                if ((object.ReferenceEquals(this.CompanyVatNoField, value) != true)) {
                    this.CompanyVatNoField = value;
                    this.RaisePropertyChanged("CompanyVatNo");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.Contact[] Contacts {
            get {
                return this.ContactsField;
            }
            set {
                if ((object.ReferenceEquals(this.ContactsField, value) != true)) {
                    this.ContactsField = value;
                    this.RaisePropertyChanged("Contacts");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData CreditCategory {
            get {
                return this.CreditCategoryField;
            }
            set {
                if ((object.ReferenceEquals(this.CreditCategoryField, value) != true)) {
                    this.CreditCategoryField = value;
                    this.RaisePropertyChanged("CreditCategory");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal CreditLimit {
            get {
                return this.CreditLimitField;
            }
            set {
                if ((this.CreditLimitField.Equals(value) != true)) {
                    this.CreditLimitField = value;
                    this.RaisePropertyChanged("CreditLimit");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CreditRates {
            get {
                return this.CreditRatesField;
            }
            set {
                if ((object.ReferenceEquals(this.CreditRatesField, value) != true)) {
                    this.CreditRatesField = value;
                    this.RaisePropertyChanged("CreditRates");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData Currency {
            get {
                return this.CurrencyField;
            }
            set {
                if ((object.ReferenceEquals(this.CurrencyField, value) != true)) {
                    this.CurrencyField = value;
                    this.RaisePropertyChanged("Currency");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CurrencyCode {
            get {
                return this.CurrencyCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.CurrencyCodeField, value) != true)) {
                    this.CurrencyCodeField = value;
                    this.RaisePropertyChanged("CurrencyCode");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int CustomerID {
            get {
                return this.CustomerIDField;
            }
            set {
                if ((this.CustomerIDField.Equals(value) != true)) {
                    this.CustomerIDField = value;
                    this.RaisePropertyChanged("CustomerID");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.Address DeliveryAddress {
            get {
                return this.DeliveryAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.DeliveryAddressField, value) != true)) {
                    this.DeliveryAddressField = value;
                    this.RaisePropertyChanged("DeliveryAddress");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ContactCommunication DespatchConfirmationEmail {
            get {
                return this.DespatchConfirmationEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.DespatchConfirmationEmailField, value) != true)) {
                    this.DespatchConfirmationEmailField = value;
                    this.RaisePropertyChanged("DespatchConfirmationEmail");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisplayName {
            get {
                return this.DisplayNameField;
            }
            set {
                if ((object.ReferenceEquals(this.DisplayNameField, value) != true)) {
                    this.DisplayNameField = value;
                    this.RaisePropertyChanged("DisplayName");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Email {
            get {
                return this.EmailField;
            }
            set {
                if ((object.ReferenceEquals(this.EmailField, value) != true)) {
                    this.EmailField = value;
                    this.RaisePropertyChanged("Email");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData EmployeeCountLevel {
            get {
                return this.EmployeeCountLevelField;
            }
            set {
                if ((object.ReferenceEquals(this.EmployeeCountLevelField, value) != true)) {
                    this.EmployeeCountLevelField = value;
                    this.RaisePropertyChanged("EmployeeCountLevel");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public decimal ExchangeRate {
            get {
                return this.ExchangeRateField;
            }
            set {
                if ((this.ExchangeRateField.Equals(value) != true)) {
                    this.ExchangeRateField = value;
                    this.RaisePropertyChanged("ExchangeRate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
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

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData Industry {
            get {
                return this.IndustryField;
            }
            set {
                if ((object.ReferenceEquals(this.IndustryField, value) != true)) {
                    this.IndustryField = value;
                    this.RaisePropertyChanged("Industry");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime IntroductionDate {
            get {
                return this.IntroductionDateField;
            }
            set {
                if ((this.IntroductionDateField.Equals(value) != true)) {
                    this.IntroductionDateField = value;
                    this.RaisePropertyChanged("IntroductionDate");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.Address InvoiceAddress {
            get {
                return this.InvoiceAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.InvoiceAddressField, value) != true)) {
                    this.InvoiceAddressField = value;
                    this.RaisePropertyChanged("InvoiceAddress");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsActive {
            get {
                return this.IsActiveField;
            }
            set {
                if ((this.IsActiveField.Equals(value) != true)) {
                    this.IsActiveField = value;
                    this.RaisePropertyChanged("IsActive");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsApproved {
            get {
                return this.IsApprovedField;
            }
            set {
                if ((this.IsApprovedField.Equals(value) != true)) {
                    this.IsApprovedField = value;
                    this.RaisePropertyChanged("IsApproved");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsMergeInvoice {
            get {
                return this.IsMergeInvoiceField;
            }
            set {
                if ((this.IsMergeInvoiceField.Equals(value) != true)) {
                    this.IsMergeInvoiceField = value;
                    this.RaisePropertyChanged("IsMergeInvoice");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string LangCode {
            get {
                return this.LangCodeField;
            }
            set {
                if ((object.ReferenceEquals(this.LangCodeField, value) != true)) {
                    this.LangCodeField = value;
                    this.RaisePropertyChanged("LangCode");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public byte[] Logo {
            get {
                return this.LogoField;
            }
            set {
                if ((object.ReferenceEquals(this.LogoField, value) != true)) {
                    this.LogoField = value;
                    this.RaisePropertyChanged("Logo");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.Address MailingAddress {
            get {
                return this.MailingAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.MailingAddressField, value) != true)) {
                    this.MailingAddressField = value;
                    this.RaisePropertyChanged("MailingAddress");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData MainAccountManager {
            get {
                return this.MainAccountManagerField;
            }
            set {
                if ((object.ReferenceEquals(this.MainAccountManagerField, value) != true)) {
                    this.MainAccountManagerField = value;
                    this.RaisePropertyChanged("MainAccountManager");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData MobilePhoneCountLevel {
            get {
                return this.MobilePhoneCountLevelField;
            }
            set {
                if ((object.ReferenceEquals(this.MobilePhoneCountLevelField, value) != true)) {
                    this.MobilePhoneCountLevelField = value;
                    this.RaisePropertyChanged("MobilePhoneCountLevel");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string NetworkReferenceNumber {
            get {
                return this.NetworkReferenceNumberField;
            }
            set {
                if ((object.ReferenceEquals(this.NetworkReferenceNumberField, value) != true)) {
                    this.NetworkReferenceNumberField = value;
                    this.RaisePropertyChanged("NetworkReferenceNumber");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool OnStop {
            get {
                return this.OnStopField;
            }
            set {
                if ((this.OnStopField.Equals(value) != true)) {
                    this.OnStopField = value;
                    this.RaisePropertyChanged("OnStop");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.CustomerOpportunity[] Opportunities {
            get {
                return this.OpportunitiesField;
            }
            set {
                if ((object.ReferenceEquals(this.OpportunitiesField, value) != true)) {
                    this.OpportunitiesField = value;
                    this.RaisePropertyChanged("Opportunities");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ContactCommunication OrderConfirmationEmail {
            get {
                return this.OrderConfirmationEmailField;
            }
            set {
                if ((object.ReferenceEquals(this.OrderConfirmationEmailField, value) != true)) {
                    this.OrderConfirmationEmailField = value;
                    this.RaisePropertyChanged("OrderConfirmationEmail");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password1 {
            get {
                return this.Password1Field;
            }
            set {
                if ((object.ReferenceEquals(this.Password1Field, value) != true)) {
                    this.Password1Field = value;
                    this.RaisePropertyChanged("Password1");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Password2 {
            get {
                return this.Password2Field;
            }
            set {
                if ((object.ReferenceEquals(this.Password2Field, value) != true)) {
                    this.Password2Field = value;
                    this.RaisePropertyChanged("Password2");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData PaymentTerm {
            get {
                return this.PaymentTermField;
            }
            set {
                if ((object.ReferenceEquals(this.PaymentTermField, value) != true)) {
                    this.PaymentTermField = value;
                    this.RaisePropertyChanged("PaymentTerm");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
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

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData PriceType {
            get {
                return this.PriceTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.PriceTypeField, value) != true)) {
                    this.PriceTypeField = value;
                    this.RaisePropertyChanged("PriceType");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.Proof[] Proofs {
            get {
                return this.ProofsField;
            }
            set {
                if ((object.ReferenceEquals(this.ProofsField, value) != true)) {
                    this.ProofsField = value;
                    this.RaisePropertyChanged("Proofs");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData ReceiveFormat {
            get {
                return this.ReceiveFormatField;
            }
            set {
                if ((object.ReferenceEquals(this.ReceiveFormatField, value) != true)) {
                    this.ReceiveFormatField = value;
                    this.RaisePropertyChanged("ReceiveFormat");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData ReceiveMethod {
            get {
                return this.ReceiveMethodField;
            }
            set {
                if ((object.ReferenceEquals(this.ReceiveMethodField, value) != true)) {
                    this.ReceiveMethodField = value;
                    this.RaisePropertyChanged("ReceiveMethod");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Reference {
            get {
                return this.ReferenceField;
            }
            set {
                if ((object.ReferenceEquals(this.ReferenceField, value) != true)) {
                    this.ReferenceField = value;
                    this.RaisePropertyChanged("Reference");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData SelfBillingPeriod {
            get {
                return this.SelfBillingPeriodField;
            }
            set {
                if ((object.ReferenceEquals(this.SelfBillingPeriodField, value) != true)) {
                    this.SelfBillingPeriodField = value;
                    this.RaisePropertyChanged("SelfBillingPeriod");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SendAddress {
            get {
                return this.SendAddressField;
            }
            set {
                if ((object.ReferenceEquals(this.SendAddressField, value) != true)) {
                    this.SendAddressField = value;
                    this.RaisePropertyChanged("SendAddress");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData SendFormat {
            get {
                return this.SendFormatField;
            }
            set {
                if ((object.ReferenceEquals(this.SendFormatField, value) != true)) {
                    this.SendFormatField = value;
                    this.RaisePropertyChanged("SendFormat");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData SendMethod {
            get {
                return this.SendMethodField;
            }
            set {
                if ((object.ReferenceEquals(this.SendMethodField, value) != true)) {
                    this.SendMethodField = value;
                    this.RaisePropertyChanged("SendMethod");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData[] SharedAccountManagers {
            get {
                return this.SharedAccountManagersField;
            }
            set {
                if ((object.ReferenceEquals(this.SharedAccountManagersField, value) != true)) {
                    this.SharedAccountManagersField = value;
                    this.RaisePropertyChanged("SharedAccountManagers");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData Source {
            get {
                return this.SourceField;
            }
            set {
                if ((object.ReferenceEquals(this.SourceField, value) != true)) {
                    this.SourceField = value;
                    this.RaisePropertyChanged("Source");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SourceNote {
            get {
                return this.SourceNoteField;
            }
            set {
                if ((object.ReferenceEquals(this.SourceNoteField, value) != true)) {
                    this.SourceNoteField = value;
                    this.RaisePropertyChanged("SourceNote");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Symbol {
            get {
                return this.SymbolField;
            }
            set {
                if ((object.ReferenceEquals(this.SymbolField, value) != true)) {
                    this.SymbolField = value;
                    this.RaisePropertyChanged("Symbol");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData TaxGroup {
            get {
                return this.TaxGroupField;
            }
            set {
                if ((object.ReferenceEquals(this.TaxGroupField, value) != true)) {
                    this.TaxGroupField = value;
                    this.RaisePropertyChanged("TaxGroup");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TimeWithEmployer {
            get {
                return this.TimeWithEmployerField;
            }
            set {
                if ((this.TimeWithEmployerField.Equals(value) != true)) {
                    this.TimeWithEmployerField = value;
                    this.RaisePropertyChanged("TimeWithEmployer");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData TradingAsType {
            get {
                return this.TradingAsTypeField;
            }
            set {
                if ((object.ReferenceEquals(this.TradingAsTypeField, value) != true)) {
                    this.TradingAsTypeField = value;
                    this.RaisePropertyChanged("TradingAsType");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public Calritro.APP.Utility.wcfPayment.ReferenceData TurnOverLevel {
            get {
                return this.TurnOverLevelField;
            }
            set {
                if ((object.ReferenceEquals(this.TurnOverLevelField, value) != true)) {
                    this.TurnOverLevelField = value;
                    this.RaisePropertyChanged("TurnOverLevel");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName {
            get {
                return this.UserNameField;
            }
            set {
                if ((object.ReferenceEquals(this.UserNameField, value) != true)) {
                    this.UserNameField = value;
                    this.RaisePropertyChanged("UserName");
                }
            }
        }

        [System.Runtime.Serialization.DataMemberAttribute()]
        public string WebSite {
            get {
                return this.WebSiteField;
            }
            set {
                if ((object.ReferenceEquals(this.WebSiteField, value) != true)) {
                    this.WebSiteField = value;
                    this.RaisePropertyChanged("WebSite");
                }
            }
        }
    }
}
