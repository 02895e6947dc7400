Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ReconciliationDisputesSearchCompleted As ReconciliationDisputesSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationDisputesSearchByteListCompleted As ReconciliationDisputesSearchByteListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationDisputesSearchByteList1Completed As ReconciliationDisputesSearchByteList1CompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionSearchCompleted As ConnectionSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionSearchWithEmployeeCompleted As ConnectionSearchWithEmployeeCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionViewSearchWithEmployeeCompleted As ConnectionViewSearchWithEmployeeCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendedConnectionListByteCompleted As SuspendedConnectionListByteCompletedEventHandler
        
        '''<remarks/>
        Public Event BackorderProductsListCompleted As BackorderProductsListCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendedConnectionListCompleted As SuspendedConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationExpectedPaidCompleted As ReconciliationExpectedPaidCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationFullyPaidCompleted As ReconciliationFullyPaidCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationMarkUnderPaidCompleted As ReconciliationMarkUnderPaidCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationConnectionListCompleted As ReconciliationConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationPaymentElementDetailListCompleted As ReconciliationPaymentElementDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationPaymentElementDetailListForDisplayCompleted As ReconciliationPaymentElementDetailListForDisplayCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationConnectionDetailListCompleted As ReconciliationConnectionDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionReconciliationSaveCompleted As CommissionReconciliationSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationPaymentAmtAdjustedCompleted As ReconciliationPaymentAmtAdjustedCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationResolveDisputesCompleted As ReconciliationResolveDisputesCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationResolveUnrecognisedPaymentsCompleted As ReconciliationResolveUnrecognisedPaymentsCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationResolveUnrecognisedPaymentCompleted As ReconciliationResolveUnrecognisedPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationMarkEnqWithNetworkCompleted As ReconciliationMarkEnqWithNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationAwaitingPaymentCompleted As ReconciliationAwaitingPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationEnquiryWithNetworkCompleted As ReconciliationEnquiryWithNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationCommissionPaymentListCompleted As ReconciliationCommissionPaymentListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationCommissionPaymentComponentListCompleted As ReconciliationCommissionPaymentComponentListCompletedEventHandler
    
        '''<remarks/>
        Public Event ReconciliationPaymentSaveCompleted As ReconciliationPaymentSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionPaymentHistoryCompleted As CommissionPaymentHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationDisputeReportCompleted As ReconciliationDisputeReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ListCommissionDisputeReportUnrecognizedCompleted As ListCommissionDisputeReportUnrecognizedCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationDescrepencyReportCompleted As ReconciliationDescrepencyReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationReportCompleted As ReconciliationReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationCommisionClaimReportCompleted As ReconciliationCommisionClaimReportCompletedEventHandler
        
        '''<remarks/>
        Public Event CommisionClaimReportCompleted As CommisionClaimReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ResolveReasonListCompleted As ResolveReasonListCompletedEventHandler
        
        '''<remarks/>
        Public Event ResolveReasonUpdateCompleted As ResolveReasonUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementMapFieldListCompleted As CommissionStatementMapFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementComElementListCompleted As CommissionStatementComElementListCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementConfigurationListCompleted As CommissionStatementConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event ReconciliationMarkNotPaidCompleted As ReconciliationMarkNotPaidCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementConfigurationSaveCompleted As CommissionStatementConfigurationSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementCheckFileValidityCompleted As CommissionStatementCheckFileValidityCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementConfigurationNameValidationCompleted As CommissionStatementConfigurationNameValidationCompletedEventHandler
        
        '''<remarks/>
        Public Event CommissionStatementReferenceValidationCompleted As CommissionStatementReferenceValidationCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoCommissionReconciliationSaveCompleted As AutoCommissionReconciliationSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoCommissionReconciliationSave_LogicInDALCompleted As AutoCommissionReconciliationSave_LogicInDALCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompleted As AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompletedEventHandler
        
    End Class
    
End Namespace
