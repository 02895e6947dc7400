/*
 * Carries a user account and its login session state between this client and the sale service:
 * name parts and full name, contact numbers, email, flags for active, API, primary-contact and
 * password policy, password text with its creation date and expiry day count, site and
 * stock-location links as ReferenceData, and three int arrays of application, group and right ids.
 * Each property wraps a private field; setters store and call RaisePropertyChanged only on change,
 * comparing arrays, strings and ReferenceData by identity and dates, ints and bools by Equals. No
 * member is derived from another here.
 */
namespace Calritro.APP.Utility.wcfSale {
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [global::System.SerializableAttribute()]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.Runtime.Serialization.DataContractAttribute(Name="UserLogin", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Sec" +
        "urity")]
    public class UserLogin : ModelBase {
        
        /// <summary>
        /// Null when not supplied; ids are kept in the order and with any duplicates they were sent
        /// in, since nothing here sorts or filters them.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] AllowedApplicationIDsField;
        
        /// <summary>
        /// DBDate is stored as received; this class never fills it from the local clock.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DBDateField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DateJoinedField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData DefaultSiteField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DesignationField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmailField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ExtentionField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FirstNameField;
        
        /// <summary>
        /// FullName is a separate stored value, not built from FirstName, MiddleName and LastName,
        /// so changing a name part leaves it as it was.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FullNameField;
        
        /// <summary>
        /// GroupIDList follows the same rules as AllowedApplicationIDs: null when absent, order and
        /// duplicates as sent.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] GroupIDListField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HomePhoneField;
        
        /// <summary>
        /// IsAPIUser, like the other bool flags, reads as false when never assigned or missing from
        /// the stream.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAPIUserField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsActiveField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsChangePasswordNextLoginField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPasswordSetToExpireField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsPrimaryContactField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string LastNameField;
        
        /// <summary>
        /// LoggedInSiteID is a plain int, 0 when unset, and is held apart from DefaultSite and
        /// SiteName, with nothing here keeping them consistent.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoggedInSiteIDField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MiddleNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MobileField;
        
        /// <summary>
        /// The password text is held in a plain string field and is serialized like any other
        /// DataMember.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PasswordField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime PasswordCreatedDateField;
        
        /// <summary>
        /// PasswordCreatedDate and PasswordExpiringDays are stored side by side, but this class
        /// computes no expiry date from them.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int PasswordExpiringDaysField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SiteNameField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData StockLocationField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private ReferenceData TitleField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserNameField;
        
        /// <summary>
        /// Same handling as the other id arrays; a null array and an empty one are distinct.
        /// </summary>
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private int[] UserRightListField;
        
        [global::System.Runtime.Serialization.OptionalFieldAttribute()]
        private string WorkPhoneField;
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int[] AllowedApplicationIDs {
            // The getter hands out the stored array itself, so a caller writing into it changes
            // this object's contents without any notification.
            get {
                return this.AllowedApplicationIDsField;
            }
            set {
                // Only assigning a different array instance stores it and raises
                // "AllowedApplicationIDs"; re-assigning the same array after editing it does
                // nothing.
                if ((object.ReferenceEquals(this.AllowedApplicationIDsField, value) != true)) {
                    this.AllowedApplicationIDsField = value;
                    this.RaisePropertyChanged("AllowedApplicationIDs");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DBDate {
            get {
                return this.DBDateField;
            }
            set {
                // DateTime.Equals compares ticks only, so the same instant with a different Kind
                // counts as unchanged and the stored Kind is kept.
                if ((this.DBDateField.Equals(value) != true)) {
                    this.DBDateField = value;
                    this.RaisePropertyChanged("DBDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DateJoined {
            get {
                return this.DateJoinedField;
            }
            set {
                if ((this.DateJoinedField.Equals(value) != true)) {
                    this.DateJoinedField = value;
                    this.RaisePropertyChanged("DateJoined");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData DefaultSite {
            get {
                return this.DefaultSiteField;
            }
            set {
                // Identity check: an equal but separate ReferenceData instance replaces the stored
                // site and raises "DefaultSite".
                if ((object.ReferenceEquals(this.DefaultSiteField, value) != true)) {
                    this.DefaultSiteField = value;
                    this.RaisePropertyChanged("DefaultSite");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Designation {
            get {
                return this.DesignationField;
            }
            set {
                if ((object.ReferenceEquals(this.DesignationField, value) != true)) {
                    this.DesignationField = value;
                    this.RaisePropertyChanged("Designation");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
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
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Extention {
            get {
                return this.ExtentionField;
            }
            set {
                // The serialized member name is taken from the property name Extention as spelled,
                // and the notification literal uses that same spelling.
                if ((object.ReferenceEquals(this.ExtentionField, value) != true)) {
                    this.ExtentionField = value;
                    this.RaisePropertyChanged("Extention");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FirstName {
            get {
                return this.FirstNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FirstNameField, value) != true)) {
                    this.FirstNameField = value;
                    this.RaisePropertyChanged("FirstName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string FullName {
            get {
                return this.FullNameField;
            }
            set {
                if ((object.ReferenceEquals(this.FullNameField, value) != true)) {
                    this.FullNameField = value;
                    this.RaisePropertyChanged("FullName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int[] GroupIDList {
            get {
                return this.GroupIDListField;
            }
            set {
                // Identity check as for the other arrays; element edits made through the getter
                // are not detected.
                if ((object.ReferenceEquals(this.GroupIDListField, value) != true)) {
                    this.GroupIDListField = value;
                    this.RaisePropertyChanged("GroupIDList");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string HomePhone {
            get {
                return this.HomePhoneField;
            }
            set {
                if ((object.ReferenceEquals(this.HomePhoneField, value) != true)) {
                    this.HomePhoneField = value;
                    this.RaisePropertyChanged("HomePhone");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAPIUser {
            get {
                return this.IsAPIUserField;
            }
            set {
                // Flipping the flag raises "IsAPIUser"; assigning the value already held is
                // ignored.
                if ((this.IsAPIUserField.Equals(value) != true)) {
                    this.IsAPIUserField = value;
                    this.RaisePropertyChanged("IsAPIUser");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsActive {
            get {
                return this.IsActiveField;
            }
            set {
                // IsActive compares by value like the other bools; with false stored, setting
                // false again raises nothing.
                if ((this.IsActiveField.Equals(value) != true)) {
                    this.IsActiveField = value;
                    this.RaisePropertyChanged("IsActive");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsChangePasswordNextLogin {
            get {
                return this.IsChangePasswordNextLoginField;
            }
            set {
                if ((this.IsChangePasswordNextLoginField.Equals(value) != true)) {
                    this.IsChangePasswordNextLoginField = value;
                    this.RaisePropertyChanged("IsChangePasswordNextLogin");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPasswordSetToExpire {
            get {
                return this.IsPasswordSetToExpireField;
            }
            set {
                // IsPasswordSetToExpire is a flag only; nothing here reads PasswordExpiringDays or
                // PasswordCreatedDate when it changes.
                if ((this.IsPasswordSetToExpireField.Equals(value) != true)) {
                    this.IsPasswordSetToExpireField = value;
                    this.RaisePropertyChanged("IsPasswordSetToExpire");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsPrimaryContact {
            get {
                return this.IsPrimaryContactField;
            }
            set {
                if ((this.IsPrimaryContactField.Equals(value) != true)) {
                    this.IsPrimaryContactField = value;
                    this.RaisePropertyChanged("IsPrimaryContact");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string LastName {
            get {
                return this.LastNameField;
            }
            set {
                if ((object.ReferenceEquals(this.LastNameField, value) != true)) {
                    this.LastNameField = value;
                    this.RaisePropertyChanged("LastName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int LoggedInSiteID {
            get {
                return this.LoggedInSiteIDField;
            }
            set {
                // Value comparison: with 0 stored, assigning 0 is a no-op, while a first
                // assignment of 3 stores it and raises "LoggedInSiteID".
                if ((this.LoggedInSiteIDField.Equals(value) != true)) {
                    this.LoggedInSiteIDField = value;
                    this.RaisePropertyChanged("LoggedInSiteID");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string MiddleName {
            get {
                return this.MiddleNameField;
            }
            set {
                if ((object.ReferenceEquals(this.MiddleNameField, value) != true)) {
                    this.MiddleNameField = value;
                    this.RaisePropertyChanged("MiddleName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Mobile {
            get {
                return this.MobileField;
            }
            set {
                if ((object.ReferenceEquals(this.MobileField, value) != true)) {
                    this.MobileField = value;
                    this.RaisePropertyChanged("Mobile");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Password {
            get {
                return this.PasswordField;
            }
            set {
                // Reference comparison: a new string with the same characters as the stored
                // password still replaces it and raises "Password".
                if ((object.ReferenceEquals(this.PasswordField, value) != true)) {
                    this.PasswordField = value;
                    this.RaisePropertyChanged("Password");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime PasswordCreatedDate {
            get {
                return this.PasswordCreatedDateField;
            }
            set {
                // Tick-only comparison, as for the other dates.
                if ((this.PasswordCreatedDateField.Equals(value) != true)) {
                    this.PasswordCreatedDateField = value;
                    this.RaisePropertyChanged("PasswordCreatedDate");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int PasswordExpiringDays {
            get {
                return this.PasswordExpiringDaysField;
            }
            set {
                // Any int is accepted, including zero and negative values; the setter enforces no
                // range.
                if ((this.PasswordExpiringDaysField.Equals(value) != true)) {
                    this.PasswordExpiringDaysField = value;
                    this.RaisePropertyChanged("PasswordExpiringDays");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string SiteName {
            get {
                return this.SiteNameField;
            }
            set {
                if ((object.ReferenceEquals(this.SiteNameField, value) != true)) {
                    this.SiteNameField = value;
                    this.RaisePropertyChanged("SiteName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData StockLocation {
            get {
                return this.StockLocationField;
            }
            set {
                // Assigning null over a stored location clears it and raises "StockLocation",
                // since there is no null check.
                if ((object.ReferenceEquals(this.StockLocationField, value) != true)) {
                    this.StockLocationField = value;
                    this.RaisePropertyChanged("StockLocation");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public ReferenceData Title {
            get {
                return this.TitleField;
            }
            set {
                // Title is a ReferenceData link rather than text, and follows the same identity
                // check.
                if ((object.ReferenceEquals(this.TitleField, value) != true)) {
                    this.TitleField = value;
                    this.RaisePropertyChanged("Title");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string UserName {
            get {
                return this.UserNameField;
            }
            set {
                // The user name is stored as given, with no trimming or case change, so "Ann" and
                // "ann" are different stored values.
                if ((object.ReferenceEquals(this.UserNameField, value) != true)) {
                    this.UserNameField = value;
                    this.RaisePropertyChanged("UserName");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int[] UserRightList {
            get {
                return this.UserRightListField;
            }
            set {
                // Only a different array instance counts as a change here; editing rights inside
                // the stored array raises nothing.
                if ((object.ReferenceEquals(this.UserRightListField, value) != true)) {
                    this.UserRightListField = value;
                    this.RaisePropertyChanged("UserRightList");
                }
            }
        }
        
        /// <remarks/>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string WorkPhone {
            get {
                return this.WorkPhoneField;
            }
            set {
                // Same reference-identity check as the other phone members; null and empty text
                // are both accepted.
                if ((object.ReferenceEquals(this.WorkPhoneField, value) != true)) {
                    this.WorkPhoneField = value;
                    this.RaisePropertyChanged("WorkPhone");
                }
            }
        }
    }
}
