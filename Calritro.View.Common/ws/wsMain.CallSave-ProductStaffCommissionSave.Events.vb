' Declares public events on the wsMain SOAP client class, each named after an operation with a
' Completed suffix and typed by its own delegate. A caller attaches handlers with AddHandler, or
' by holding the instance WithEvents and using Handles, to be told when the matching operation
' finishes. The handler signature comes from each delegate type, not from these declarations. The
' only state the events hold is their subscriber lists, and no call order is imposed. Option
' Strict Off permits late binding and implicit narrowing conversions in this file, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Like every event here, this one gets a hidden delegate field generated by the compiler.
        ''' RaiseEvent on an event with no handler attached does nothing and does not throw, so a
        ''' completion raised before anyone subscribes is simply not delivered.
        ''' </summary>
        Public Event CallSaveCompleted As CallSaveCompletedEventHandler
        
        Public Event SetLeadAsCustomerCompleted As SetLeadAsCustomerCompletedEventHandler
        
        Public Event ListCallsWithOutAudiosCompleted As ListCallsWithOutAudiosCompletedEventHandler
        
        ''' <summary>
        ''' This is a distinct event from ListCallsWithOutAudiosCompleted, with its own handler
        ''' type. A subscriber to one of them receives nothing from the other.
        ''' </summary>
        Public Event ListCallsWithOutAudiosByteCompleted As ListCallsWithOutAudiosByteCompletedEventHandler
        
        Public Event CallResultSaveCompleted As CallResultSaveCompletedEventHandler
        
        Public Event ActivityTypeSaveCompleted As ActivityTypeSaveCompletedEventHandler
        
        Public Event ActivityTypeListCompleted As ActivityTypeListCompletedEventHandler
        
        Public Event TaskListCompleted As TaskListCompletedEventHandler
        
        ''' <summary>
        ''' TaskListCompleted and TaskList1Completed are independent events. Code that must react to
        ''' both has to attach a handler to each one separately.
        ''' </summary>
        Public Event TaskList1Completed As TaskList1CompletedEventHandler
        
        Public Event TaskUpdateCompleted As TaskUpdateCompletedEventHandler
        
        Public Event TaskUpdate1Completed As TaskUpdate1CompletedEventHandler
        
        ''' <summary>
        ''' The three TaskUpdate events follow the same rule: each keeps its own subscriber list, so
        ''' handlers are never shared between them.
        ''' </summary>
        Public Event TaskUpdate2Completed As TaskUpdate2CompletedEventHandler
        
        Public Event StockTakeRequestJobListCompleted As StockTakeRequestJobListCompletedEventHandler
        
        Public Event StockTakeNotificationsCompleted As StockTakeNotificationsCompletedEventHandler
        
        Public Event StockTakeRequestListCompleted As StockTakeRequestListCompletedEventHandler
        
        Public Event StockTakeRequestSaveCompleted As StockTakeRequestSaveCompletedEventHandler
        
        Public Event ContractRenewalProgressReportCompleted As ContractRenewalProgressReportCompletedEventHandler
        
        Public Event CreditCategoryListCompleted As CreditCategoryListCompletedEventHandler
        
        Public Event ProductSiteLevelStockSearchCompleted As ProductSiteLevelStockSearchCompletedEventHandler
        
        Public Event ProductSiteLevelStockUpdateCompleted As ProductSiteLevelStockUpdateCompletedEventHandler
        
        Public Event FulfillmentSupplierOrderStatusListCompleted As FulfillmentSupplierOrderStatusListCompletedEventHandler
        
        Public Event FulfillmentDespatchpendingUpdateCompleted As FulfillmentDespatchpendingUpdateCompletedEventHandler
        
        Public Event FulfillmentOrderProductReceivedReportCompleted As FulfillmentOrderProductReceivedReportCompletedEventHandler
        
        Public Event SaveFulfilmentDespatchImportCompleted As SaveFulfilmentDespatchImportCompletedEventHandler
        
        Public Event FulfilmentDespatchImportEmptyListCompleted As FulfilmentDespatchImportEmptyListCompletedEventHandler
        
        Public Event ProcessFulfillmentDespatchOrdersCompleted As ProcessFulfillmentDespatchOrdersCompletedEventHandler
        
        ''' <summary>
        ''' The UBL and the plain ProcessFulfillmentDespatchOrders events use different delegate
        ''' types. Because of this, a single method can only serve both if its parameters are
        ''' compatible with each delegate signature.
        ''' </summary>
        Public Event ProcessFulfillmentDespatchOrdersUBLCompleted As ProcessFulfillmentDespatchOrdersUBLCompletedEventHandler
        
        Public Event ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompleted As ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompletedEventHandler
        
        Public Event FulfilmentSaleRuleListCompleted As FulfilmentSaleRuleListCompletedEventHandler
        
        Public Event FulfilmentSaleRuleUpdateCompleted As FulfilmentSaleRuleUpdateCompletedEventHandler
        
        Public Event FulfilmentSaleRuleDatailListCompleted As FulfilmentSaleRuleDatailListCompletedEventHandler
        
        Public Event FulfilmentSaleRuleDatailInsertCompleted As FulfilmentSaleRuleDatailInsertCompletedEventHandler
        
        Public Event FulfilmentSaleRuleActiveListCompleted As FulfilmentSaleRuleActiveListCompletedEventHandler
        
        Public Event URUProfileRuleListCompleted As URUProfileRuleListCompletedEventHandler
        
        Public Event URUConnectionTypeListCompleted As URUConnectionTypeListCompletedEventHandler
        
        Public Event URUProfileRuleSetupSaveCompleted As URUProfileRuleSetupSaveCompletedEventHandler
        
        Public Event CommissionAccountableReportCompleted As CommissionAccountableReportCompletedEventHandler
        
        Public Event CheckCardNumberExistencyCompleted As CheckCardNumberExistencyCompletedEventHandler
        
        Public Event SaveCardNumberAccessLogCompleted As SaveCardNumberAccessLogCompletedEventHandler
        
        Public Event CreditCardAccessLogListCompleted As CreditCardAccessLogListCompletedEventHandler
        
        Public Event ReturnsDetailListCompleted As ReturnsDetailListCompletedEventHandler
        
        Public Event CustomerSearchAllCompleted As CustomerSearchAllCompletedEventHandler
        
        Public Event PaymentAllocationSaveCompleted As PaymentAllocationSaveCompletedEventHandler
        
        Public Event CheckCalriTroFileStoreExistsCompleted As CheckCalriTroFileStoreExistsCompletedEventHandler
        
        Public Event FileStoreSettingsListCompleted As FileStoreSettingsListCompletedEventHandler
        
        Public Event SaveCustomerCommunicationHistoryFileStoreJobCompleted As SaveCustomerCommunicationHistoryFileStoreJobCompletedEventHandler
        
        Public Event FileStoreSettingsSaveCompleted As FileStoreSettingsSaveCompletedEventHandler
        
        ''' <summary>
        ''' When several handlers are attached to one event, RaiseEvent calls them in the order they
        ''' were added. If one handler throws, the handlers after it are not called.
        ''' </summary>
        Public Event ProductStaffCommissionListCompleted As ProductStaffCommissionListCompletedEventHandler
        
        ''' <summary>
        ''' An attached handler keeps a reference to its owning object for as long as this wsMain
        ''' instance lives. Call RemoveHandler when a form or other short-lived subscriber is
        ''' finished, so that it can be collected.
        ''' </summary>
        Public Event ProductStaffCommissionSaveCompleted As ProductStaffCommissionSaveCompletedEventHandler
    End Class
End Namespace
