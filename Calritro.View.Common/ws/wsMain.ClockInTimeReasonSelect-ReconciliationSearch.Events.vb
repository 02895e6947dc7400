Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols

Imports Calritro.View.Common.ws

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event's handler signature is fixed by its delegate type, so a handler attached here
        ''' must match ClockInTimeReasonSelectCompletedEventHandler exactly. The select and update
        ''' events that follow are independent, and a handler on one never hears the other.
        ''' </summary>
        Public Event ClockInTimeReasonSelectCompleted As ClockInTimeReasonSelectCompletedEventHandler
        
        Public Event ClockInTimeReasonUpdateCompleted As ClockInTimeReasonUpdateCompletedEventHandler
        
        ''' <summary>
        ''' A handler can attach to SaveInsuranceCompleted through AddHandler, or through a Handles
        ''' clause if the caller holds the wsMain instance in a WithEvents field. RemoveHandler
        ''' detaches it again.
        ''' </summary>
        Public Event SaveInsuranceCompleted As SaveInsuranceCompletedEventHandler
        
        Public Event EBusinessSupplierListCompleted As EBusinessSupplierListCompletedEventHandler
        
        ''' <summary>
        ''' The by-supplier-type event is separate from EBusinessSupplierListCompleted just above
        ''' it. A handler on the plain list event does not see by-type completions.
        ''' </summary>
        Public Event EBusinessSupplierListBySupplierTypeCompleted As EBusinessSupplierListBySupplierTypeCompletedEventHandler
        
        ''' <summary>
        ''' SaleDataListCompleted, SaleDataListForSeletedInvoicesCompleted and
        ''' SaleDataSearchCompleted are separate events, and a handler on one never sees completions
        ''' of the others.
        ''' </summary>
        Public Event SaleDataListCompleted As SaleDataListCompletedEventHandler
        
        Public Event SaleDataListForSeletedInvoicesCompleted As SaleDataListForSeletedInvoicesCompletedEventHandler
        
        Public Event SaleDataSearchCompleted As SaleDataSearchCompletedEventHandler
        
        Public Event ProductCategoryListMarketingCompleted As ProductCategoryListMarketingCompletedEventHandler
        
        Public Event InvoiceUpdateMarketingStatusCompleted As InvoiceUpdateMarketingStatusCompletedEventHandler
        
        Public Event EBusinessProcessListCompleted As EBusinessProcessListCompletedEventHandler
        
        ''' <summary>
        ''' GetEBusinessProcessStoreCodeCompleted, EBusinessProcessStoreListCompleted and
        ''' EbusinessProcessStoreActiveListCompleted are three unrelated events. Code reacting to
        ''' store data must pick the one matching the call it made.
        ''' </summary>
        Public Event GetEBusinessProcessStoreCodeCompleted As GetEBusinessProcessStoreCodeCompletedEventHandler
        
        Public Event EBusinessProcessStoreListCompleted As EBusinessProcessStoreListCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so a reference written as
        ''' EBusinessScheduleTypeListCompleted still binds to this Ebusiness-cased event. However,
        ''' two names that differ only in case cannot both be declared in this class.
        ''' </summary>
        Public Event EbusinessScheduleTypeListCompleted As EbusinessScheduleTypeListCompletedEventHandler
        
        Public Event EbusinessProcessScheduleListCompleted As EbusinessProcessScheduleListCompletedEventHandler
        
        Public Event EbusinessProcessScheduleTimeListCompleted As EbusinessProcessScheduleTimeListCompletedEventHandler
        
        Public Event SaveEBusinessProcessCompleted As SaveEBusinessProcessCompletedEventHandler
        
        ''' <summary>
        ''' InsuranceSearchCompleted, InsuranceListCompleted and InsuranceListForConnectionCompleted
        ''' are distinct events. A handler on one sees nothing from the other two.
        ''' </summary>
        Public Event InsuranceSearchCompleted As InsuranceSearchCompletedEventHandler
        
        Public Event InsuranceListCompleted As InsuranceListCompletedEventHandler
        
        Public Event InsuranceApplicationPrintSelectCompleted As InsuranceApplicationPrintSelectCompletedEventHandler
        
        Public Event GetSupplierProductCodeCompleted As GetSupplierProductCodeCompletedEventHandler
        
        Public Event InsuranceListForConnectionCompleted As InsuranceListForConnectionCompletedEventHandler
        
        Public Event InsuranceGenerateAlternateIDCompleted As InsuranceGenerateAlternateIDCompletedEventHandler
        
        Public Event EbusinessProcessStoreActiveListCompleted As EbusinessProcessStoreActiveListCompletedEventHandler
        
        Public Event ProofTypeListCompleted As ProofTypeListCompletedEventHandler
        
        ''' <summary>
        ''' The Proof events through ProofQualityListCompleted are multicast, as Visual Basic events
        ''' are. Several handlers may attach to one event, and they run in the order they were
        ''' added.
        ''' </summary>
        Public Event ProofListCompleted As ProofListCompletedEventHandler
        
        Public Event ProofEntrySaveCompleted As ProofEntrySaveCompletedEventHandler
        
        Public Event ProofConnectionSaveCompleted As ProofConnectionSaveCompletedEventHandler
        
        Public Event ProofCustomerListCompleted As ProofCustomerListCompletedEventHandler
        
        Public Event ProofConnectionListCompleted As ProofConnectionListCompletedEventHandler
        
        Public Event ProofNotificationsCompleted As ProofNotificationsCompletedEventHandler
        
        Public Event ProofNotificationsDetailsCompleted As ProofNotificationsDetailsCompletedEventHandler
        
        Public Event ProofReviewStatusListCompleted As ProofReviewStatusListCompletedEventHandler
        
        Public Event ProofQualityListCompleted As ProofQualityListCompletedEventHandler
        
        ''' <summary>
        ''' The commission statement list events, the save event and the dispute summary event carry
        ''' separate handler lists. Subscribing to the list events does not deliver save
        ''' completions.
        ''' </summary>
        Public Event CommissionStatementWithNetworkListCompleted As CommissionStatementWithNetworkListCompletedEventHandler
        
        Public Event CommissionStatementSaveCompleted As CommissionStatementSaveCompletedEventHandler
        
        Public Event ListCommissionDisputeSummaryCompleted As ListCommissionDisputeSummaryCompletedEventHandler
        
        Public Event CommissionStatementListByCommissionPaymentIDCompleted As CommissionStatementListByCommissionPaymentIDCompletedEventHandler
        
        ''' <summary>
        ''' ReverseCommissionStatementCompleted and QuickReverseCommissionStatementCompleted are
        ''' independent events. Code that must react to either reversal has to subscribe to both.
        ''' </summary>
        Public Event ReverseCommissionStatementCompleted As ReverseCommissionStatementCompletedEventHandler
        
        Public Event QuickReverseCommissionStatementCompleted As QuickReverseCommissionStatementCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic allows raising this event with no handlers attached; it then does nothing.
        ''' A completion that no one has subscribed to passes silently, without any exception.
        ''' </summary>
        Public Event ReconciliationSearchCompleted As ReconciliationSearchCompletedEventHandler
        
    End Class
    
End Namespace
