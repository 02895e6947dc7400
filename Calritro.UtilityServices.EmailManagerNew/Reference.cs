namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event HandSetTariffPriceCheckEffectiveDateServerCompletedEventHandler HandSetTariffPriceCheckEffectiveDateServerCompleted;
        
        /// <remarks/>
        public event HandSetTariffCommissionSaveAddonCompletedEventHandler HandSetTariffCommissionSaveAddonCompleted;
        
        /// <remarks/>
        public event HandSetTariffPriceSaveAddonCompletedEventHandler HandSetTariffPriceSaveAddonCompleted;
        
        /// <remarks/>
        public event HandSetTariffCashBackSaveAddonCompletedEventHandler HandSetTariffCashBackSaveAddonCompleted;
        
        /// <remarks/>
        public event HandSetTariffPriceSaveCompletedEventHandler HandSetTariffPriceSaveCompleted;
        
        /// <remarks/>
        public event HandSetTariffPriceSaveEffectiveFromNowCompletedEventHandler HandSetTariffPriceSaveEffectiveFromNowCompleted;
        
        /// <remarks/>
        public event HandSetTariffCashBackListCompletedEventHandler HandSetTariffCashBackListCompleted;
        
        /// <remarks/>
        public event HandSetTariffCashBackSaveCompletedEventHandler HandSetTariffCashBackSaveCompleted;
        
        /// <remarks/>
        public event HandsetTariffCommissionListCompletedEventHandler HandsetTariffCommissionListCompleted;
        
        /// <remarks/>
        public event HandSetTariffCommissionSaveForSynchronizingCompletedEventHandler HandSetTariffCommissionSaveForSynchronizingCompleted;
        
        /// <remarks/>
        public event HandSetTariffCommissionSaveCompletedEventHandler HandSetTariffCommissionSaveCompleted;
        
        /// <remarks/>
        public event HandSetTariffCommissionDeleteCompletedEventHandler HandSetTariffCommissionDeleteCompleted;
        
        /// <remarks/>
        public event TitleListCompletedEventHandler TitleListCompleted;
        
        /// <remarks/>
        public event TitleSaveCompletedEventHandler TitleSaveCompleted;
        
        /// <remarks/>
        public event SiteCategoryListCompletedEventHandler SiteCategoryListCompleted;
        
        /// <remarks/>
        public event SiteCategorySaveCompletedEventHandler SiteCategorySaveCompleted;
        
        /// <remarks/>
        public event ActiveSiteListCompletedEventHandler ActiveSiteListCompleted;
        
        /// <remarks/>
        public event SiteListCompletedEventHandler SiteListCompleted;
        
        /// <remarks/>
        public event SiteIntegrationListCompletedEventHandler SiteIntegrationListCompleted;
        
        /// <remarks/>
        public event SiteDefultListCompletedEventHandler SiteDefultListCompleted;
        
        /// <remarks/>
        public event SiteChannelListCompletedEventHandler SiteChannelListCompleted;
        
        /// <remarks/>
        public event SiteChannelList1CompletedEventHandler SiteChannelList1Completed;
        
        /// <remarks/>
        public event SiteChannelSaveCompletedEventHandler SiteChannelSaveCompleted;
        
        /// <remarks/>
        public event CheckSiteNameCompletedEventHandler CheckSiteNameCompleted;
        
        /// <remarks/>
        public event SiteDataCompletedEventHandler SiteDataCompleted;
        
        /// <remarks/>
        public event SiteSaveCompletedEventHandler SiteSaveCompleted;
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class UserDetail {
        
        private int fGPKeyField;
        
        private string fGNameField;
        
        private int fGUserLevelField;
        
        private int fGUserStatusField;
        
        private string fGAddUserField;
        
        private System.DateTime fGAddDateTimeField;
        
        private string fGUpdateUserField;
        
        private System.DateTime fGUpdateDateTimeField;
        
        private string fGRetirementDateField;
        
        private string fGDeleteDateField;
        
        private string fGMacAdderssField;
        
        private string fGHostNameField;
        
        private string fGBranchCountField;
        
        private string fGAccessLevelField;
        
        private string fGImageField;
        
        private string fGPasswordExpireErrorCountField;
        
        private string fGPasswordExpireStatusField;
        
        private string fGPasswordExpireDateField;
        
        private string fGEmpIdField;
        
        private string fGFullNameField;
        
        private string fGAddressField;
        
        private string fGPhoneHomeField;
        
        private string fGMobileField;
        
        private string fGEmailField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.fGPKeyField;
            }
            set {
                this.fGPKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GName {
            get {
                return this.fGNameField;
            }
            set {
                this.fGNameField = value;
            }
        }
        
        /// <remarks/>
        public int GUserLevel {
            get {
                return this.fGUserLevelField;
            }
            set {
                this.fGUserLevelField = value;
            }
        }
        
        /// <remarks/>
        public int GUserStatus {
            get {
                return this.fGUserStatusField;
            }
            set {
                this.fGUserStatusField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.fGAddUserField;
            }
            set {
                this.fGAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.fGAddDateTimeField;
            }
            set {
                this.fGAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.fGUpdateUserField;
            }
            set {
                this.fGUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.fGUpdateDateTimeField;
            }
            set {
                this.fGUpdateDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GRetirementDate {
            get {
                return this.fGRetirementDateField;
            }
            set {
                this.fGRetirementDateField = value;
            }
        }
        
        /// <remarks/>
        public string GDeleteDate {
            get {
                return this.fGDeleteDateField;
            }
            set {
                this.fGDeleteDateField = value;
            }
        }
        
        /// <remarks/>
        public string GMacAdderss {
            get {
                return this.fGMacAdderssField;
            }
            set {
                this.fGMacAdderssField = value;
            }
        }
        
        /// <remarks/>
        public string GHostName {
            get {
                return this.fGHostNameField;
            }
            set {
                this.fGHostNameField = value;
            }
        }
        
        /// <remarks/>
        public string GBranchCount {
            get {
                return this.fGBranchCountField;
            }
            set {
                this.fGBranchCountField = value;
            }
        }
        
        /// <remarks/>
        public string GAccessLevel {
            get {
                return this.fGAccessLevelField;
            }
            set {
                this.fGAccessLevelField = value;
            }
        }
        
        /// <remarks/>
        public string GImage {
            get {
                return this.fGImageField;
            }
            set {
                this.fGImageField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireErrorCount {
            get {
                return this.fGPasswordExpireErrorCountField;
            }
            set {
                this.fGPasswordExpireErrorCountField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireStatus {
            get {
                return this.fGPasswordExpireStatusField;
            }
            set {
                this.fGPasswordExpireStatusField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireDate {
            get {
                return this.fGPasswordExpireDateField;
            }
            set {
                this.fGPasswordExpireDateField = value;
            }
        }
        
        /// <remarks/>
        public string GEmpId {
            get {
                return this.fGEmpIdField;
            }
            set {
                this.fGEmpIdField = value;
            }
        }
        
        /// <remarks/>
        public string GFullName {
            get {
                return this.fGFullNameField;
            }
            set {
                this.fGFullNameField = value;
            }
        }
        
        /// <remarks/>
        public string GAddress {
            get {
                return this.fGAddressField;
            }
            set {
                this.fGAddressField = value;
            }
        }
        
        /// <remarks/>
        public string GPhoneHome {
            get {
                return this.fGPhoneHomeField;
            }
            set {
                this.fGPhoneHomeField = value;
            }
        }
        
        /// <remarks/>
        public string GMobile {
            get {
                return this.fGMobileField;
            }
            set {
                this.fGMobileField = value;
            }
        }
        
        /// <remarks/>
        public string GEmail {
            get {
                return this.fGEmailField;
            }
            set {
                this.fGEmailField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGEMPLOYEESExtended {
        
        private int gPKeyField;
        
        private string gNameField;
        
        private int gUserLevelField;
        
        private int gUserStatusField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        private string gRetirementDateField;
        
        private string gDeleteDateField;
        
        private string gMacAdderssField;
        
        private string gHostNameField;
        
        private string gBranchCountField;
        
        private string gAccessLevelField;
        
        private string gImageField;
        
        private string gPasswordExpireErrorCountField;
        
        private string gPasswordExpireStatusField;
        
        private string gPasswordExpireDateField;
        
        private string gEmpIdField;
        
        private string gFullNameField;
        
        private string gAddressField;
        
        private string gPhoneHomeField;
        
        private string gMobileField;
        
        private string gEmailField;
        
        private string gUserLevelTypeField;
        
        private string gBranchNameField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GName {
            get {
                return this.gNameField;
            }
            set {
                this.gNameField = value;
            }
        }
        
        /// <remarks/>
        public int GUserLevel {
            get {
                return this.gUserLevelField;
            }
            set {
                this.gUserLevelField = value;
            }
        }
        
        /// <remarks/>
        public int GUserStatus {
            get {
                return this.gUserStatusField;
            }
            set {
                this.gUserStatusField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GRetirementDate {
            get {
                return this.gRetirementDateField;
            }
            set {
                this.gRetirementDateField = value;
            }
        }
        
        /// <remarks/>
        public string GDeleteDate {
            get {
                return this.gDeleteDateField;
            }
            set {
                this.gDeleteDateField = value;
            }
        }
        
        /// <remarks/>
        public string GMacAdderss {
            get {
                return this.gMacAdderssField;
            }
            set {
                this.gMacAdderssField = value;
            }
        }
        
        /// <remarks/>
        public string GHostName {
            get {
                return this.gHostNameField;
            }
            set {
                this.gHostNameField = value;
            }
        }
        
        /// <remarks/>
        public string GBranchCount {
            get {
                return this.gBranchCountField;
            }
            set {
                this.gBranchCountField = value;
            }
        }
        
        /// <remarks/>
        public string GAccessLevel {
            get {
                return this.gAccessLevelField;
            }
            set {
                this.gAccessLevelField = value;
            }
        }
        
        /// <remarks/>
        public string GImage {
            get {
                return this.gImageField;
            }
            set {
                this.gImageField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireErrorCount {
            get {
                return this.gPasswordExpireErrorCountField;
            }
            set {
                this.gPasswordExpireErrorCountField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireStatus {
            get {
                return this.gPasswordExpireStatusField;
            }
            set {
                this.gPasswordExpireStatusField = value;
            }
        }
        
        /// <remarks/>
        public string GPasswordExpireDate {
            get {
                return this.gPasswordExpireDateField;
            }
            set {
                this.gPasswordExpireDateField = value;
            }
        }
        
        /// <remarks/>
        public string GEmpId {
            get {
                return this.gEmpIdField;
            }
            set {
                this.gEmpIdField = value;
            }
        }
        
        /// <remarks/>
        public string GFullName {
            get {
                return this.gFullNameField;
            }
            set {
                this.gFullNameField = value;
            }
        }
        
        /// <remarks/>
        public string GAddress {
            get {
                return this.gAddressField;
            }
            set {
                this.gAddressField = value;
            }
        }
        
        /// <remarks/>
        public string GPhoneHome {
            get {
                return this.gPhoneHomeField;
            }
            set {
                this.gPhoneHomeField = value;
            }
        }
        
        /// <remarks/>
        public string GMobile {
            get {
                return this.gMobileField;
            }
            set {
                this.gMobileField = value;
            }
        }
        
        /// <remarks/>
        public string GEmail {
            get {
                return this.gEmailField;
            }
            set {
                this.gEmailField = value;
            }
        }
        
        /// <remarks/>
        public string GUserLevelType {
            get {
                return this.gUserLevelTypeField;
            }
            set {
                this.gUserLevelTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GBranchName {
            get {
                return this.gBranchNameField;
            }
            set {
                this.gBranchNameField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLHHANDSETTARIFFCOMMISSION {
        
        private int gPKeyField;
        
        private bool gActiveField;
        
        private int gTariffKeyField;
        
        private int gHandsetCommissionField;
        
        private string gCommissionTypeField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public int GTariffKey {
            get {
                return this.gTariffKeyField;
            }
            set {
                this.gTariffKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GHandsetCommission {
            get {
                return this.gHandsetCommissionField;
            }
            set {
                this.gHandsetCommissionField = value;
            }
        }
        
        /// <remarks/>
        public string GCommissionType {
            get {
                return this.gCommissionTypeField;
            }
            set {
                this.gCommissionTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLHHANDSETTARIFFDESIGNSIMPLAN {
        
        private int gPKeyField;
        
        private bool gActiveField;
        
        private int gTariffKeyField;
        
        private int gPlanTypeField;
        
        private int gPlanKeyField;
        
        private string gPlanPriceField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public int GTariffKey {
            get {
                return this.gTariffKeyField;
            }
            set {
                this.gTariffKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GPlanType {
            get {
                return this.gPlanTypeField;
            }
            set {
                this.gPlanTypeField = value;
            }
        }
        
        /// <remarks/>
        public int GPlanKey {
            get {
                return this.gPlanKeyField;
            }
            set {
                this.gPlanKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GPlanPrice {
            get {
                return this.gPlanPriceField;
            }
            set {
                this.gPlanPriceField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLHHANDSETTARIFFDESIGNSIMPLANExtended {
        
        private int gPKeyField;
        
        private bool gActiveField;
        
        private int gTariffKeyField;
        
        private int gPlanTypeField;
        
        private int gPlanKeyField;
        
        private string gPlanPriceField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        private string gPlanNameField;
        
        private decimal gPlanTypeNameField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public int GTariffKey {
            get {
                return this.gTariffKeyField;
            }
            set {
                this.gTariffKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GPlanType {
            get {
                return this.gPlanTypeField;
            }
            set {
                this.gPlanTypeField = value;
            }
        }
        
        /// <remarks/>
        public int GPlanKey {
            get {
                return this.gPlanKeyField;
            }
            set {
                this.gPlanKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GPlanPrice {
            get {
                return this.gPlanPriceField;
            }
            set {
                this.gPlanPriceField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GPlanName {
            get {
                return this.gPlanNameField;
            }
            set {
                this.gPlanNameField = value;
            }
        }
        
        /// <remarks/>
        public decimal gPlanTypeName {
            get {
                return this.gPlanTypeNameField;
            }
            set {
                this.gPlanTypeNameField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLHHANDSETTARIFFPRICE {
        
        private int gPKeyField;
        
        private int gTariffKeyField;
        
        private string gEffectiveDateField;
        
        private bool gIsEffectiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        private string gHandsetPriceRetailField;
        
        private string gHandsetCostField;
        
        private string gHandsetPriceRCGField;
        
        private string gPriceNoteField;
        
        private bool gIsUpdatedField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GTariffKey {
            get {
                return this.gTariffKeyField;
            }
            set {
                this.gTariffKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GEffectiveDate {
            get {
                return this.gEffectiveDateField;
            }
            set {
                this.gEffectiveDateField = value;
            }
        }
        
        /// <remarks/>
        public bool GIsEffective {
            get {
                return this.gIsEffectiveField;
            }
            set {
                this.gIsEffectiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GHandsetPriceRetail {
            get {
                return this.gHandsetPriceRetailField;
            }
            set {
                this.gHandsetPriceRetailField = value;
            }
        }
        
        /// <remarks/>
        public string GHandsetCost {
            get {
                return this.gHandsetCostField;
            }
            set {
                this.gHandsetCostField = value;
            }
        }
        
        /// <remarks/>
        public string GHandsetPriceRCG {
            get {
                return this.gHandsetPriceRCGField;
            }
            set {
                this.gHandsetPriceRCGField = value;
            }
        }
        
        /// <remarks/>
        public string GPriceNote {
            get {
                return this.gPriceNoteField;
            }
            set {
                this.gPriceNoteField = value;
            }
        }
        
        /// <remarks/>
        public bool GIsUpdated {
            get {
                return this.gIsUpdatedField;
            }
            set {
                this.gIsUpdatedField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLHHANDSETTARIFFCASHBACK {
        
        private int gPKeyField;
        
        private int gTariffKeyField;
        
        private int gCashBackMonthField;
        
        private int gCashBackField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GTariffKey {
            get {
                return this.gTariffKeyField;
            }
            set {
                this.gTariffKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GCashBackMonth {
            get {
                return this.gCashBackMonthField;
            }
            set {
                this.gCashBackMonthField = value;
            }
        }
        
        /// <remarks/>
        public int GCashBack {
            get {
                return this.gCashBackField;
            }
            set {
                this.gCashBackField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGMISSINGEMAILCATEGORY {
        
        private int gPKeyField;
        
        private int gEmailCategoryLevelField;
        
        private int gEmailCategoryTypeField;
        
        private string gEmailCategoryNameField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GEmailCategoryLevel {
            get {
                return this.gEmailCategoryLevelField;
            }
            set {
                this.gEmailCategoryLevelField = value;
            }
        }
        
        /// <remarks/>
        public int GEmailCategoryType {
            get {
                return this.gEmailCategoryTypeField;
            }
            set {
                this.gEmailCategoryTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GEmailCategoryName {
            get {
                return this.gEmailCategoryNameField;
            }
            set {
                this.gEmailCategoryNameField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGDISPATCHEMAIL {
        
        private int gPKeyField;
        
        private string gGTransactionTypeField;
        
        private int gEmailTypeField;
        
        private string gDBNameField;
        
        private int gDeliveryCategoryField;
        
        private int gGEmailCategoryKeyField;
        
        private int gDeliveryStatusField;
        
        private int gEmailPriorityField;
        
        private int gEmailOutGoingTypeField;
        
        private string gCCField;
        
        private string gBCCField;
        
        private string gReplyToField;
        
        private string gToField;
        
        private string gFromField;
        
        private string gSubjectField;
        
        private string gHeaderFieldField;
        
        private string gBodyField;
        
        private string gFooterField;
        
        private string gAttachmentField;
        
        private string gDispatchDateField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GGTransactionType {
            get {
                return this.gGTransactionTypeField;
            }
            set {
                this.gGTransactionTypeField = value;
            }
        }
        
        /// <remarks/>
        public int GEmailType {
            get {
                return this.gEmailTypeField;
            }
            set {
                this.gEmailTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GDBName {
            get {
                return this.gDBNameField;
            }
            set {
                this.gDBNameField = value;
            }
        }
        
        /// <remarks/>
        public int GDeliveryCategory {
            get {
                return this.gDeliveryCategoryField;
            }
            set {
                this.gDeliveryCategoryField = value;
            }
        }
        
        /// <remarks/>
        public int GGEmailCategoryKey {
            get {
                return this.gGEmailCategoryKeyField;
            }
            set {
                this.gGEmailCategoryKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GDeliveryStatus {
            get {
                return this.gDeliveryStatusField;
            }
            set {
                this.gDeliveryStatusField = value;
            }
        }
        
        /// <remarks/>
        public int GEmailPriority {
            get {
                return this.gEmailPriorityField;
            }
            set {
                this.gEmailPriorityField = value;
            }
        }
        
        /// <remarks/>
        public int GEmailOutGoingType {
            get {
                return this.gEmailOutGoingTypeField;
            }
            set {
                this.gEmailOutGoingTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GCC {
            get {
                return this.gCCField;
            }
            set {
                this.gCCField = value;
            }
        }
        
        /// <remarks/>
        public string GBCC {
            get {
                return this.gBCCField;
            }
            set {
                this.gBCCField = value;
            }
        }
        
        /// <remarks/>
        public string GReplyTo {
            get {
                return this.gReplyToField;
            }
            set {
                this.gReplyToField = value;
            }
        }
        
        /// <remarks/>
        public string GTo {
            get {
                return this.gToField;
            }
            set {
                this.gToField = value;
            }
        }
        
        /// <remarks/>
        public string GFrom {
            get {
                return this.gFromField;
            }
            set {
                this.gFromField = value;
            }
        }
        
        /// <remarks/>
        public string GSubject {
            get {
                return this.gSubjectField;
            }
            set {
                this.gSubjectField = value;
            }
        }
        
        /// <remarks/>
        public string GHeaderField {
            get {
                return this.gHeaderFieldField;
            }
            set {
                this.gHeaderFieldField = value;
            }
        }
        
        /// <remarks/>
        public string GBody {
            get {
                return this.gBodyField;
            }
            set {
                this.gBodyField = value;
            }
        }
        
        /// <remarks/>
        public string GFooter {
            get {
                return this.gFooterField;
            }
            set {
                this.gFooterField = value;
            }
        }
        
        /// <remarks/>
        public string GAttachment {
            get {
                return this.gAttachmentField;
            }
            set {
                this.gAttachmentField = value;
            }
        }
        
        /// <remarks/>
        public string GDispatchDate {
            get {
                return this.gDispatchDateField;
            }
            set {
                this.gDispatchDateField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGTITLE {
        
        private int gPKeyField;
        
        private string gTitleCodeField;
        
        private string gTitleField;
        
        private int gRegistrantTypeField;
        
        private bool gActiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GTitleCode {
            get {
                return this.gTitleCodeField;
            }
            set {
                this.gTitleCodeField = value;
            }
        }
        
        /// <remarks/>
        public string GTitle {
            get {
                return this.gTitleField;
            }
            set {
                this.gTitleField = value;
            }
        }
        
        /// <remarks/>
        public int GRegistrantType {
            get {
                return this.gRegistrantTypeField;
            }
            set {
                this.gRegistrantTypeField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITE {
        
        private int gPKeyField;
        
        private System.Nullable<int> gSiteTypeField;
        
        private string gSiteNameField;
        
        private string gSiteCodeField;
        
        private System.Nullable<int> gLocalAreaIDField;
        
        private string gShowLocationField;
        
        private string gContactPersonField;
        
        private string gAddress1Field;
        
        private string gAddress2Field;
        
        private string gAddress3Field;
        
        private System.Nullable<int> gSuburbField;
        
        private System.Nullable<int> gStateField;
        
        private System.Nullable<int> gPostcodeField;
        
        private System.Nullable<int> gCountryField;
        
        private string gPhoneField;
        
        private string gMobileField;
        
        private string gFaxField;
        
        private string gEmailField;
        
        private string gWebsiteField;
        
        private string gNotesField;
        
        private string gSiteLogoField;
        
        private System.Nullable<bool> gActiveField;
        
        private string gAddUserField;
        
        private System.Nullable<System.DateTime> gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.Nullable<System.DateTime> gUpdateDateTimeField;
        
        private string gSiteDuplicationField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GSiteType {
            get {
                return this.gSiteTypeField;
            }
            set {
                this.gSiteTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteName {
            get {
                return this.gSiteNameField;
            }
            set {
                this.gSiteNameField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteCode {
            get {
                return this.gSiteCodeField;
            }
            set {
                this.gSiteCodeField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GLocalAreaID {
            get {
                return this.gLocalAreaIDField;
            }
            set {
                this.gLocalAreaIDField = value;
            }
        }
        
        /// <remarks/>
        public string GShowLocation {
            get {
                return this.gShowLocationField;
            }
            set {
                this.gShowLocationField = value;
            }
        }
        
        /// <remarks/>
        public string GContactPerson {
            get {
                return this.gContactPersonField;
            }
            set {
                this.gContactPersonField = value;
            }
        }
        
        /// <remarks/>
        public string GAddress1 {
            get {
                return this.gAddress1Field;
            }
            set {
                this.gAddress1Field = value;
            }
        }
        
        /// <remarks/>
        public string GAddress2 {
            get {
                return this.gAddress2Field;
            }
            set {
                this.gAddress2Field = value;
            }
        }
        
        /// <remarks/>
        public string GAddress3 {
            get {
                return this.gAddress3Field;
            }
            set {
                this.gAddress3Field = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GSuburb {
            get {
                return this.gSuburbField;
            }
            set {
                this.gSuburbField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GState {
            get {
                return this.gStateField;
            }
            set {
                this.gStateField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GPostcode {
            get {
                return this.gPostcodeField;
            }
            set {
                this.gPostcodeField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GCountry {
            get {
                return this.gCountryField;
            }
            set {
                this.gCountryField = value;
            }
        }
        
        /// <remarks/>
        public string GPhone {
            get {
                return this.gPhoneField;
            }
            set {
                this.gPhoneField = value;
            }
        }
        
        /// <remarks/>
        public string GMobile {
            get {
                return this.gMobileField;
            }
            set {
                this.gMobileField = value;
            }
        }
        
        /// <remarks/>
        public string GFax {
            get {
                return this.gFaxField;
            }
            set {
                this.gFaxField = value;
            }
        }
        
        /// <remarks/>
        public string GEmail {
            get {
                return this.gEmailField;
            }
            set {
                this.gEmailField = value;
            }
        }
        
        /// <remarks/>
        public string GWebsite {
            get {
                return this.gWebsiteField;
            }
            set {
                this.gWebsiteField = value;
            }
        }
        
        /// <remarks/>
        public string GNotes {
            get {
                return this.gNotesField;
            }
            set {
                this.gNotesField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteLogo {
            get {
                return this.gSiteLogoField;
            }
            set {
                this.gSiteLogoField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<bool> GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<System.DateTime> GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<System.DateTime> GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteDuplication {
            get {
                return this.gSiteDuplicationField;
            }
            set {
                this.gSiteDuplicationField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITECATEGORY {
        
        private int gPKeyField;
        
        private string gCategoryNameField;
        
        private bool gActiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public string GCategoryName {
            get {
                return this.gCategoryNameField;
            }
            set {
                this.gCategoryNameField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITEINTEGRATION {
        
        private int gPKeyField;
        
        private int gSiteCategoryField;
        
        private int gSiteTypeField;
        
        private bool gActiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GSiteCategory {
            get {
                return this.gSiteCategoryField;
            }
            set {
                this.gSiteCategoryField = value;
            }
        }
        
        /// <remarks/>
        public int GSiteType {
            get {
                return this.gSiteTypeField;
            }
            set {
                this.gSiteTypeField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITEDEFAULTS {
        
        private int gPKeyField;
        
        private System.Nullable<int> gSiteTitleField;
        
        private int gSiteField;
        
        private bool gActiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public System.Nullable<int> GSiteTitle {
            get {
                return this.gSiteTitleField;
            }
            set {
                this.gSiteTitleField = value;
            }
        }
        
        /// <remarks/>
        public int GSite {
            get {
                return this.gSiteField;
            }
            set {
                this.gSiteField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class ServieResponse {
        
        private bool isSuccessField;
        
        private string messageField;
        
        private string errorMessageField;
        
        /// <remarks/>
        public bool IsSuccess {
            get {
                return this.isSuccessField;
            }
            set {
                this.isSuccessField = value;
            }
        }
        
        /// <remarks/>
        public string Message {
            get {
                return this.messageField;
            }
            set {
                this.messageField = value;
            }
        }
        
        /// <remarks/>
        public string ErrorMessage {
            get {
                return this.errorMessageField;
            }
            set {
                this.errorMessageField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITEChannel {
        
        private int gPKeyField;
        
        private int gSiteField;
        
        private bool gSiteDefaultField;
        
        private int gSiteChannelField;
        
        private string gChannelCodeField;
        
        private bool gActiveField;
        
        private string gAddUserField;
        
        private System.DateTime gAddDateTimeField;
        
        private string gUpdateUserField;
        
        private System.DateTime gUpdateDateTimeField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GSite {
            get {
                return this.gSiteField;
            }
            set {
                this.gSiteField = value;
            }
        }
        
        /// <remarks/>
        public bool GSiteDefault {
            get {
                return this.gSiteDefaultField;
            }
            set {
                this.gSiteDefaultField = value;
            }
        }
        
        /// <remarks/>
        public int GSiteChannel {
            get {
                return this.gSiteChannelField;
            }
            set {
                this.gSiteChannelField = value;
            }
        }
        
        /// <remarks/>
        public string GChannelCode {
            get {
                return this.gChannelCodeField;
            }
            set {
                this.gChannelCodeField = value;
            }
        }
        
        /// <remarks/>
        public bool GActive {
            get {
                return this.gActiveField;
            }
            set {
                this.gActiveField = value;
            }
        }
        
        /// <remarks/>
        public string GAddUser {
            get {
                return this.gAddUserField;
            }
            set {
                this.gAddUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GAddDateTime {
            get {
                return this.gAddDateTimeField;
            }
            set {
                this.gAddDateTimeField = value;
            }
        }
        
        /// <remarks/>
        public string GUpdateUser {
            get {
                return this.gUpdateUserField;
            }
            set {
                this.gUpdateUserField = value;
            }
        }
        
        /// <remarks/>
        public System.DateTime GUpdateDateTime {
            get {
                return this.gUpdateDateTimeField;
            }
            set {
                this.gUpdateDateTimeField = value;
            }
        }
    }
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1055.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class TBLGSITEData {
        
        private int gPKeyField;
        
        private int gSiteField;
        
        private string gSiteCodeField;
        
        private string gSiteCategoryField;
        
        private string gSiteTypeField;
        
        private string gSiteNameField;
        
        private string gSiteDefaultField;
        
        private string gSiteChannelDefaultField;
        
        /// <remarks/>
        public int GPKey {
            get {
                return this.gPKeyField;
            }
            set {
                this.gPKeyField = value;
            }
        }
        
        /// <remarks/>
        public int GSite {
            get {
                return this.gSiteField;
            }
            set {
                this.gSiteField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteCode {
            get {
                return this.gSiteCodeField;
            }
            set {
                this.gSiteCodeField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteCategory {
            get {
                return this.gSiteCategoryField;
            }
            set {
                this.gSiteCategoryField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteType {
            get {
                return this.gSiteTypeField;
            }
            set {
                this.gSiteTypeField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteName {
            get {
                return this.gSiteNameField;
            }
            set {
                this.gSiteNameField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteDefault {
            get {
                return this.gSiteDefaultField;
            }
            set {
                this.gSiteDefaultField = value;
            }
        }
        
        /// <remarks/>
        public string GSiteChannelDefault {
            get {
                return this.gSiteChannelDefaultField;
            }
            set {
                this.gSiteChannelDefaultField = value;
            }
        }
    }
}
