/*
 * Gives the SOAP client proxy wsMain its completion events for the reconciliation, commission
 * payment, dispute report, resolve reason and commission statement operations, ending with the two
 * automatic reconciliation save calls. Each of the 24 events is backed by its own private delegate
 * field of the same handler type, and the fields are declared first in the same order as the
 * events. Each event's add and remove accessors only combine into, or take out of, that field. An
 * event with explicit accessors can appear only on the left of += or -=, even within its own
 * class, so code inside wsMain reads or invokes the combined delegate through the field name.
 */
namespace Calritro.UtilityServices.EmailManager.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the combined handlers subscribed through ReconciliationAwaitingPaymentCompleted.
        /// It is null until the first add and returns to null when the last handler is removed, so
        /// any read of it must allow for null.
        /// </summary>
        private ReconciliationAwaitingPaymentCompletedEventHandler ReconciliationAwaitingPaymentCompletedEvent;
        
        private ReconciliationEnquiryWithNetworkCompletedEventHandler ReconciliationEnquiryWithNetworkCompletedEvent;
        
        private ReconciliationCommissionPaymentListCompletedEventHandler ReconciliationCommissionPaymentListCompletedEvent;
        
        private ReconciliationCommissionPaymentComponentListCompletedEventHandler ReconciliationCommissionPaymentComponentListCompletedEvent;
        
        private ReconciliationPaymentSaveCompletedEventHandler ReconciliationPaymentSaveCompletedEvent;
        
        private CommissionPaymentHistoryCompletedEventHandler CommissionPaymentHistoryCompletedEvent;
        
        private ReconciliationDisputeReportCompletedEventHandler ReconciliationDisputeReportCompletedEvent;
        
        private ListCommissionDisputeReportUnrecognizedCompletedEventHandler ListCommissionDisputeReportUnrecognizedCompletedEvent;
        
        private ReconciliationDescrepencyReportCompletedEventHandler ReconciliationDescrepencyReportCompletedEvent;
        
        private ReconciliationReportCompletedEventHandler ReconciliationReportCompletedEvent;
        
        private ReconciliationCommisionClaimReportCompletedEventHandler ReconciliationCommisionClaimReportCompletedEvent;
        
        private CommisionClaimReportCompletedEventHandler CommisionClaimReportCompletedEvent;
        
        private ResolveReasonListCompletedEventHandler ResolveReasonListCompletedEvent;
        
        private ResolveReasonUpdateCompletedEventHandler ResolveReasonUpdateCompletedEvent;
        
        private CommissionStatementMapFieldListCompletedEventHandler CommissionStatementMapFieldListCompletedEvent;
        
        private CommissionStatementComElementListCompletedEventHandler CommissionStatementComElementListCompletedEvent;
        
        private CommissionStatementConfigurationListCompletedEventHandler CommissionStatementConfigurationListCompletedEvent;
        
        private ReconciliationMarkNotPaidCompletedEventHandler ReconciliationMarkNotPaidCompletedEvent;
        
        private CommissionStatementConfigurationSaveCompletedEventHandler CommissionStatementConfigurationSaveCompletedEvent;
        
        private CommissionStatementCheckFileValidityCompletedEventHandler CommissionStatementCheckFileValidityCompletedEvent;
        
        private CommissionStatementConfigurationNameValidationCompletedEventHandler CommissionStatementConfigurationNameValidationCompletedEvent;
        
        private CommissionStatementReferenceValidationCompletedEventHandler CommissionStatementReferenceValidationCompletedEvent;
        
        private AutoCommissionReconciliationSaveCompletedEventHandler AutoCommissionReconciliationSaveCompletedEvent;
        
        /// <summary>
        /// As with every field above, the name is the event name with Event appended. The accessors
        /// of the matching event refer to it by that name, so renaming one requires changing the
        /// other.
        /// </summary>
        private AutoCommissionReconciliationSave_LogicInDALCompletedEventHandler AutoCommissionReconciliationSave_LogicInDALCompletedEvent;

        /// <summary>
        /// The event's handler type matches the field's exactly, which the += and -= in the
        /// accessors need, since delegates of different types cannot be combined.
        /// </summary>
        public event ReconciliationAwaitingPaymentCompletedEventHandler ReconciliationAwaitingPaymentCompleted {
            // Adding places the new handler after any already present, so handlers run in the
            // order they were attached. Adding the same handler twice makes it run twice.
            add { ReconciliationAwaitingPaymentCompletedEvent += value; }
            // Removing takes out only the last matching occurrence. Removing a handler that was
            // never added, or a null value, leaves the field unchanged.
            remove { ReconciliationAwaitingPaymentCompletedEvent -= value; }
        }
        
        /// <summary>
        /// Each accessor pair from here down follows the same pattern as the first, with no extra
        /// checks or work. The pairs differ only in which field and handler type they use.
        /// </summary>
        public event ReconciliationEnquiryWithNetworkCompletedEventHandler ReconciliationEnquiryWithNetworkCompleted {
            add { ReconciliationEnquiryWithNetworkCompletedEvent += value; }
            remove { ReconciliationEnquiryWithNetworkCompletedEvent -= value; }
        }
        
        public event ReconciliationCommissionPaymentListCompletedEventHandler ReconciliationCommissionPaymentListCompleted {
            add { ReconciliationCommissionPaymentListCompletedEvent += value; }
            remove { ReconciliationCommissionPaymentListCompletedEvent -= value; }
        }
        
        public event ReconciliationCommissionPaymentComponentListCompletedEventHandler ReconciliationCommissionPaymentComponentListCompleted {
            add { ReconciliationCommissionPaymentComponentListCompletedEvent += value; }
            remove { ReconciliationCommissionPaymentComponentListCompletedEvent -= value; }
        }
        
        public event ReconciliationPaymentSaveCompletedEventHandler ReconciliationPaymentSaveCompleted {
            add { ReconciliationPaymentSaveCompletedEvent += value; }
            remove { ReconciliationPaymentSaveCompletedEvent -= value; }
        }
        
        public event CommissionPaymentHistoryCompletedEventHandler CommissionPaymentHistoryCompleted {
            add { CommissionPaymentHistoryCompletedEvent += value; }
            remove { CommissionPaymentHistoryCompletedEvent -= value; }
        }
        
        public event ReconciliationDisputeReportCompletedEventHandler ReconciliationDisputeReportCompleted {
            add { ReconciliationDisputeReportCompletedEvent += value; }
            remove { ReconciliationDisputeReportCompletedEvent -= value; }
        }
        
        public event ListCommissionDisputeReportUnrecognizedCompletedEventHandler ListCommissionDisputeReportUnrecognizedCompleted {
            add { ListCommissionDisputeReportUnrecognizedCompletedEvent += value; }
            remove { ListCommissionDisputeReportUnrecognizedCompletedEvent -= value; }
        }
        
        public event ReconciliationDescrepencyReportCompletedEventHandler ReconciliationDescrepencyReportCompleted {
            add { ReconciliationDescrepencyReportCompletedEvent += value; }
            remove { ReconciliationDescrepencyReportCompletedEvent -= value; }
        }
        
        public event ReconciliationReportCompletedEventHandler ReconciliationReportCompleted {
            add { ReconciliationReportCompletedEvent += value; }
            remove { ReconciliationReportCompletedEvent -= value; }
        }
        
        /// <summary>
        /// ReconciliationCommisionClaimReportCompleted and CommisionClaimReportCompleted are
        /// distinct events with separate fields, so a handler added to one is never called through
        /// the other.
        /// </summary>
        public event ReconciliationCommisionClaimReportCompletedEventHandler ReconciliationCommisionClaimReportCompleted {
            add { ReconciliationCommisionClaimReportCompletedEvent += value; }
            remove { ReconciliationCommisionClaimReportCompletedEvent -= value; }
        }
        
        public event CommisionClaimReportCompletedEventHandler CommisionClaimReportCompleted {
            add { CommisionClaimReportCompletedEvent += value; }
            remove { CommisionClaimReportCompletedEvent -= value; }
        }
        
        public event ResolveReasonListCompletedEventHandler ResolveReasonListCompleted {
            add { ResolveReasonListCompletedEvent += value; }
            remove { ResolveReasonListCompletedEvent -= value; }
        }
        
        public event ResolveReasonUpdateCompletedEventHandler ResolveReasonUpdateCompleted {
            add { ResolveReasonUpdateCompletedEvent += value; }
            remove { ResolveReasonUpdateCompletedEvent -= value; }
        }
        
        /// <summary>
        /// The commission statement events from here through the reference validation event each
        /// have their own field. None of them shares handlers with another, even where the
        /// operation names overlap.
        /// </summary>
        public event CommissionStatementMapFieldListCompletedEventHandler CommissionStatementMapFieldListCompleted {
            add { CommissionStatementMapFieldListCompletedEvent += value; }
            remove { CommissionStatementMapFieldListCompletedEvent -= value; }
        }
        
        public event CommissionStatementComElementListCompletedEventHandler CommissionStatementComElementListCompleted {
            add { CommissionStatementComElementListCompletedEvent += value; }
            remove { CommissionStatementComElementListCompletedEvent -= value; }
        }
        
        public event CommissionStatementConfigurationListCompletedEventHandler CommissionStatementConfigurationListCompleted {
            add { CommissionStatementConfigurationListCompletedEvent += value; }
            remove { CommissionStatementConfigurationListCompletedEvent -= value; }
        }
        
        public event ReconciliationMarkNotPaidCompletedEventHandler ReconciliationMarkNotPaidCompleted {
            add { ReconciliationMarkNotPaidCompletedEvent += value; }
            remove { ReconciliationMarkNotPaidCompletedEvent -= value; }
        }
        
        public event CommissionStatementConfigurationSaveCompletedEventHandler CommissionStatementConfigurationSaveCompleted {
            add { CommissionStatementConfigurationSaveCompletedEvent += value; }
            remove { CommissionStatementConfigurationSaveCompletedEvent -= value; }
        }
        
        public event CommissionStatementCheckFileValidityCompletedEventHandler CommissionStatementCheckFileValidityCompleted {
            add { CommissionStatementCheckFileValidityCompletedEvent += value; }
            remove { CommissionStatementCheckFileValidityCompletedEvent -= value; }
        }
        
        public event CommissionStatementConfigurationNameValidationCompletedEventHandler CommissionStatementConfigurationNameValidationCompleted {
            add { CommissionStatementConfigurationNameValidationCompletedEvent += value; }
            remove { CommissionStatementConfigurationNameValidationCompletedEvent -= value; }
        }
        
        public event CommissionStatementReferenceValidationCompletedEventHandler CommissionStatementReferenceValidationCompleted {
            add { CommissionStatementReferenceValidationCompletedEvent += value; }
            remove { CommissionStatementReferenceValidationCompletedEvent -= value; }
        }
        
        public event AutoCommissionReconciliationSaveCompletedEventHandler AutoCommissionReconciliationSaveCompleted {
            add { AutoCommissionReconciliationSaveCompletedEvent += value; }
            remove { AutoCommissionReconciliationSaveCompletedEvent -= value; }
        }
        
        /// <summary>
        /// AutoCommissionReconciliationSaveCompleted and this event have separate fields and
        /// handler types, so subscribing to one gives no notice when the other's field is invoked.
        /// </summary>
        public event AutoCommissionReconciliationSave_LogicInDALCompletedEventHandler AutoCommissionReconciliationSave_LogicInDALCompleted {
            add { AutoCommissionReconciliationSave_LogicInDALCompletedEvent += value; }
            // Delegates are immutable, so once a handler is removed it can no longer be reached
            // through the field. A copy of the delegate read from the field before the removal
            // still holds it.
            remove { AutoCommissionReconciliationSave_LogicInDALCompletedEvent -= value; }
        }
    }
}
