' Declares the completion events that the wsMain SOAP client proxy exposes, one per service
' operation, covering product classes, dealers, campaigns, bins, leads, regions, currencies and
' exchange rates, departments, countries, prepay history and notifications. Each event has its own
' completed-event handler delegate type, so a subscriber's method must match that delegate's
' signature. Callers subscribe on a specific wsMain instance with AddHandler, or with a WithEvents
' field and Handles clauses. Only that instance's handlers are notified, and raising an event with
' no handlers attached does nothing in Visual Basic.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Visual Basic backs each event with a hidden delegate field named after the event plus
        ''' the suffix Event, here ProductClassSaveCompletedEvent. That is why no fields are
        ''' declared, and a RaiseEvent is skipped while that field is Nothing.
        ''' </summary>
        Public Event ProductClassSaveCompleted As ProductClassSaveCompletedEventHandler
        
        ''' <summary>
        ''' Renaming or removing any of these events breaks every Handles clause and AddHandler
        ''' statement that names it, because those bind to the event name at compile time.
        ''' </summary>
        Public Event ProductClassCountryTaxGroupCompleted As ProductClassCountryTaxGroupCompletedEventHandler
        
        Public Event ProductClassDeleteCompleted As ProductClassDeleteCompletedEventHandler
        
        ''' <summary>
        ''' ProductClassDeletewithTransactionCompleted is a separate event from
        ''' ProductClassDeleteCompleted, so a handler attached to one is never called for the other.
        ''' </summary>
        Public Event ProductClassDeletewithTransactionCompleted As ProductClassDeletewithTransactionCompletedEventHandler
        
        Public Event CheckServiceCompleted As CheckServiceCompletedEventHandler
        
        Public Event DealerCodeCompleted As DealerCodeCompletedEventHandler
        
        Public Event ListChannelSaleProcessCompleted As ListChannelSaleProcessCompletedEventHandler
        
        Public Event ListCompanyWorkflowLookupCompleted As ListCompanyWorkflowLookupCompletedEventHandler
        
        Public Event ChannelSaleProcessUpdateCompleted As ChannelSaleProcessUpdateCompletedEventHandler
        
        Public Event CampaignSaveCompleted As CampaignSaveCompletedEventHandler
        
        Public Event CampaignCodeListCompleted As CampaignCodeListCompletedEventHandler
        
        Public Event BinBulkListCompleted As BinBulkListCompletedEventHandler
        
        Public Event BinBulkListWithInstockQtyCompleted As BinBulkListWithInstockQtyCompletedEventHandler
        
        Public Event BinBulkListForDespatchCompleted As BinBulkListForDespatchCompletedEventHandler
        
        Public Event BinBulkUpdateCompleted As BinBulkUpdateCompletedEventHandler
        
        Public Event SuspendedReasonListCompleted As SuspendedReasonListCompletedEventHandler
        
        Public Event SuspendedReasonUpdateCompleted As SuspendedReasonUpdateCompletedEventHandler
        
        Public Event LeadMandatoryFieldListCompleted As LeadMandatoryFieldListCompletedEventHandler
        
        Public Event LeadMandatoryFieldListAllCompleted As LeadMandatoryFieldListAllCompletedEventHandler
        
        Public Event GetCustomerMandatoryFieldsFromLeadCompleted As GetCustomerMandatoryFieldsFromLeadCompletedEventHandler
        
        Public Event LeadMandatoryFieldUpdateCompleted As LeadMandatoryFieldUpdateCompletedEventHandler
        
        Public Event RegionListCompleted As RegionListCompletedEventHandler
        
        Public Event RegionSaveCompleted As RegionSaveCompletedEventHandler
        
        Public Event CurrencyListCompleted As CurrencyListCompletedEventHandler
        
        Public Event CurrencySaveCompleted As CurrencySaveCompletedEventHandler
        
        Public Event CurrencyRatelistCompleted As CurrencyRatelistCompletedEventHandler
        
        ''' <summary>
        ''' CurrencyRatelist1Completed and CurrencyRatelist2Completed are distinct from
        ''' CurrencyRatelistCompleted and each has its own delegate type, so a listener must
        ''' subscribe to each variant it needs.
        ''' </summary>
        Public Event CurrencyRatelist1Completed As CurrencyRatelist1CompletedEventHandler
        
        Public Event CurrencyRatelist2Completed As CurrencyRatelist2CompletedEventHandler
        
        Public Event CurrencyRateSaveCompleted As CurrencyRateSaveCompletedEventHandler
        
        Public Event ExchangeCurrencyRateSaveCompleted As ExchangeCurrencyRateSaveCompletedEventHandler
        
        Public Event CurrencyLookUpListCompleted As CurrencyLookUpListCompletedEventHandler
        
        Public Event CurrencyRateHistoryListCompleted As CurrencyRateHistoryListCompletedEventHandler
        
        Public Event CompanyDepartmentListCompleted As CompanyDepartmentListCompletedEventHandler
        
        Public Event ListProductCategoryPriceRuleCompleted As ListProductCategoryPriceRuleCompletedEventHandler
        
        Public Event CompanyDepartmentFunctionsListCompleted As CompanyDepartmentFunctionsListCompletedEventHandler
        
        Public Event PrepayConnectionHistoryCompleted As PrepayConnectionHistoryCompletedEventHandler
        
        Public Event PrepayConnectionHistoryDeleteCompleted As PrepayConnectionHistoryDeleteCompletedEventHandler
        
        Public Event GroupCompanyDepartmentFunctionListCompleted As GroupCompanyDepartmentFunctionListCompletedEventHandler
        
        Public Event DealerReturnSearchForOpenCompleted As DealerReturnSearchForOpenCompletedEventHandler
        
        ''' <summary>
        ''' DepartmentList1Completed and DepartmentList2Completed follow the same rule: they are
        ''' independent events, and a handler on one receives nothing from the other.
        ''' </summary>
        Public Event DepartmentList1Completed As DepartmentList1CompletedEventHandler
        
        Public Event DepartmentList2Completed As DepartmentList2CompletedEventHandler
        
        Public Event DepartmentSearchCompleted As DepartmentSearchCompletedEventHandler
        
        Public Event DepartmentSaveCompleted As DepartmentSaveCompletedEventHandler
        
        Public Event CountryListCompleted As CountryListCompletedEventHandler
        
        Public Event OperationalCountryListCompleted As OperationalCountryListCompletedEventHandler
        
        Public Event CountrySaveCompleted As CountrySaveCompletedEventHandler
        
        Public Event SelectedCountryCompleted As SelectedCountryCompletedEventHandler
        
        Public Event CountryListForNameCompleted As CountryListForNameCompletedEventHandler
        
        Public Event LoadDataCompleted As LoadDataCompletedEventHandler
        
        ''' <summary>
        ''' Detach handlers with RemoveHandler when the listening object is finished. The wsMain
        ''' instance holds a reference to each attached handler's target and keeps it alive for as
        ''' long as the proxy itself lives.
        ''' </summary>
        Public Event ListNotificationsCompleted As ListNotificationsCompletedEventHandler
        
    End Class
    
End Namespace
