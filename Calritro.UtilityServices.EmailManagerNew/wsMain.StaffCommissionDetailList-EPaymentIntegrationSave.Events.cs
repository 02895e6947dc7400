namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event StaffCommissionDetailListCompletedEventHandler StaffCommissionDetailListCompleted;
        
        /// <remarks/>
        public event StaffCommissionDetailSaveCompletedEventHandler StaffCommissionDetailSaveCompleted;
        
        /// <remarks/>
        public event StaffCommissionGPBreakDownReportCompletedEventHandler StaffCommissionGPBreakDownReportCompleted;
        
        /// <remarks/>
        public event CalculateSaleOrderStaffCommissionCompletedEventHandler CalculateSaleOrderStaffCommissionCompleted;
        
        /// <remarks/>
        public event UserAuthenticateCompletedEventHandler UserAuthenticateCompleted;
        
        /// <remarks/>
        public event GPbyTariffCategoryReportCompletedEventHandler GPbyTariffCategoryReportCompleted;
        
        /// <remarks/>
        public event ImportFieldListCompletedEventHandler ImportFieldListCompleted;
        
        /// <remarks/>
        public event ImportFieldConfigurationListCompletedEventHandler ImportFieldConfigurationListCompleted;
        
        /// <remarks/>
        public event ImportFieldMappingGetCompletedEventHandler ImportFieldMappingGetCompleted;
        
        /// <remarks/>
        public event ImportFieldMappingSaveCompletedEventHandler ImportFieldMappingSaveCompleted;
        
        /// <remarks/>
        public event ImportFieldAuditSaveCompletedEventHandler ImportFieldAuditSaveCompleted;
        
        /// <remarks/>
        public event ImportAndSaveCustmorAddressCompletedEventHandler ImportAndSaveCustmorAddressCompleted;
        
        /// <remarks/>
        public event DepartmentListCompletedEventHandler DepartmentListCompleted;
        
        /// <remarks/>
        public event ProductCategoryListByProductTypeCompletedEventHandler ProductCategoryListByProductTypeCompleted;
        
        /// <remarks/>
        public event ExportDataCommandListCompletedEventHandler ExportDataCommandListCompleted;
        
        /// <remarks/>
        public event ExportDataParamListCompletedEventHandler ExportDataParamListCompleted;
        
        /// <remarks/>
        public event ExportDataParamSelectCompletedEventHandler ExportDataParamSelectCompleted;
        
        /// <remarks/>
        public event ExportDataParamTypeListCompletedEventHandler ExportDataParamTypeListCompleted;
        
        /// <remarks/>
        public event ExportDataCommandSaveCompletedEventHandler ExportDataCommandSaveCompleted;
        
        /// <remarks/>
        public event ExportDataAuditDetailSaveCompletedEventHandler ExportDataAuditDetailSaveCompleted;
        
        /// <remarks/>
        public event GetExportedDataCompletedEventHandler GetExportedDataCompleted;
        
        /// <remarks/>
        public event GetExportedDataCompressedCompletedEventHandler GetExportedDataCompressedCompleted;
        
        /// <remarks/>
        public event ExportDataLookupsListCompletedEventHandler ExportDataLookupsListCompleted;
        
        /// <remarks/>
        public event NetworkIntegrationLogSaveCompletedEventHandler NetworkIntegrationLogSaveCompleted;
        
        /// <remarks/>
        public event EPaymentIntegrationLogSaveCompletedEventHandler EPaymentIntegrationLogSaveCompleted;
        
        /// <remarks/>
        public event EPaymentIntegrationSaveCompletedEventHandler EPaymentIntegrationSaveCompleted;
    }
}
