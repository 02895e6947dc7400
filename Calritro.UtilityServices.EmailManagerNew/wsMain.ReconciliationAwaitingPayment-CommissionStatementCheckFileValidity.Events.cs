namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event ReconciliationAwaitingPaymentCompletedEventHandler ReconciliationAwaitingPaymentCompleted;

        /// <remarks/>
        public event ReconciliationEnquiryWithNetworkCompletedEventHandler ReconciliationEnquiryWithNetworkCompleted;

        /// <remarks/>
        public event ReconciliationCommissionPaymentListCompletedEventHandler ReconciliationCommissionPaymentListCompleted;

        /// <remarks/>
        public event ReconciliationCommissionPaymentComponentListCompletedEventHandler ReconciliationCommissionPaymentComponentListCompleted;

        /// <remarks/>
        public event ReconciliationPaymentSaveCompletedEventHandler ReconciliationPaymentSaveCompleted;

        /// <remarks/>
        public event CommissionPaymentHistoryCompletedEventHandler CommissionPaymentHistoryCompleted;

        /// <remarks/>
        public event ReconciliationDisputeReportCompletedEventHandler ReconciliationDisputeReportCompleted;

        /// <remarks/>
        public event ListCommissionDisputeReportUnrecognizedCompletedEventHandler ListCommissionDisputeReportUnrecognizedCompleted;

        /// <remarks/>
        public event ReconciliationDescrepencyReportCompletedEventHandler ReconciliationDescrepencyReportCompleted;

        /// <remarks/>
        public event ReconciliationReportCompletedEventHandler ReconciliationReportCompleted;

        /// <remarks/>
        public event ReconciliationCommisionClaimReportCompletedEventHandler ReconciliationCommisionClaimReportCompleted;

        /// <remarks/>
        public event CommisionClaimReportCompletedEventHandler CommisionClaimReportCompleted;

        /// <remarks/>
        public event ResolveReasonListCompletedEventHandler ResolveReasonListCompleted;

        /// <remarks/>
        public event ResolveReasonUpdateCompletedEventHandler ResolveReasonUpdateCompleted;

        /// <remarks/>
        public event CommissionStatementMapFieldListCompletedEventHandler CommissionStatementMapFieldListCompleted;

        /// <remarks/>
        public event CommissionStatementComElementListCompletedEventHandler CommissionStatementComElementListCompleted;

        /// <remarks/>
        public event CommissionStatementConfigurationListCompletedEventHandler CommissionStatementConfigurationListCompleted;

        /// <remarks/>
        public event ReconciliationMarkNotPaidCompletedEventHandler ReconciliationMarkNotPaidCompleted;

        /// <remarks/>
        public event CommissionStatementConfigurationSaveCompletedEventHandler CommissionStatementConfigurationSaveCompleted;

        /// <remarks/>
        public event CommissionStatementCheckFileValidityCompletedEventHandler CommissionStatementCheckFileValidityCompleted;




    }
}
