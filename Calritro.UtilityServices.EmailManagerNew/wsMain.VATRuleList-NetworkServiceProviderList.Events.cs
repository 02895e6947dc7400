namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event VATRuleListCompletedEventHandler VATRuleListCompleted;
        
        /// <remarks/>
        public event SaveVATRuleCompletedEventHandler SaveVATRuleCompleted;
        
        /// <remarks/>
        public event VATRuleProductTypeListCompletedEventHandler VATRuleProductTypeListCompleted;
        
        /// <remarks/>
        public event TaxGroupListCompletedEventHandler TaxGroupListCompleted;
        
        /// <remarks/>
        public event TaxGroupListForDealerCompletedEventHandler TaxGroupListForDealerCompleted;
        
        /// <remarks/>
        public event TaxGroupSaveCompletedEventHandler TaxGroupSaveCompleted;
        
        /// <remarks/>
        public event TaxGroupListByProductCompletedEventHandler TaxGroupListByProductCompleted;
        
        /// <remarks/>
        public event ListTaxGroupTypeCompletedEventHandler ListTaxGroupTypeCompleted;
        
        /// <remarks/>
        public event LanguageTranslationSearchCompletedEventHandler LanguageTranslationSearchCompleted;
        
        /// <remarks/>
        public event DealerLanguageListCompletedEventHandler DealerLanguageListCompleted;
        
        /// <remarks/>
        public event LanguageTranslationSaveCompletedEventHandler LanguageTranslationSaveCompleted;
        
        /// <remarks/>
        public event LanguageResourceFileSaveCompletedEventHandler LanguageResourceFileSaveCompleted;
        
        /// <remarks/>
        public event LanguageListCompletedEventHandler LanguageListCompleted;
        
        /// <remarks/>
        public event LanguageListWithoutFileCompletedEventHandler LanguageListWithoutFileCompleted;
        
        /// <remarks/>
        public event ALLLanguageListCompletedEventHandler ALLLanguageListCompleted;
        
        /// <remarks/>
        public event LanguageSaveCompletedEventHandler LanguageSaveCompleted;
        
        /// <remarks/>
        public event TrackableFormatListCompletedEventHandler TrackableFormatListCompleted;
        
        /// <remarks/>
        public event DataTypeListCompletedEventHandler DataTypeListCompleted;
        
        /// <remarks/>
        public event StockAgeNotificationsCompletedEventHandler StockAgeNotificationsCompleted;
        
        /// <remarks/>
        public event TrackableFormatSaveCompletedEventHandler TrackableFormatSaveCompleted;
        
        /// <remarks/>
        public event TrackableFormatTypeSaveCompletedEventHandler TrackableFormatTypeSaveCompleted;
        
        /// <remarks/>
        public event NetworkLogoSelectCompletedEventHandler NetworkLogoSelectCompleted;
        
        /// <remarks/>
        public event NetworkSelectCompletedEventHandler NetworkSelectCompleted;
        
        /// <remarks/>
        public event NetworkSelect1CompletedEventHandler NetworkSelect1Completed;
        
        /// <remarks/>
        public event NetworkSelect2CompletedEventHandler NetworkSelect2Completed;
        
        /// <remarks/>
        public event NetworkSelect_AuCompletedEventHandler NetworkSelect_AuCompleted;
        
        /// <remarks/>
        public event NetworkUpdateCompletedEventHandler NetworkUpdateCompleted;
        
        /// <remarks/>
        public event NetworkServiceProviderListCompletedEventHandler NetworkServiceProviderListCompleted;
    }
}
