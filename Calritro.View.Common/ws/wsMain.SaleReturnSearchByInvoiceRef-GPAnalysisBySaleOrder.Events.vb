Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event is a separate multicast delegate, so a handler added twice with AddHandler
        ''' runs twice, and one left attached keeps its subscriber reachable for as long as this
        ''' proxy instance lives. With no handler attached, RaiseEvent does nothing and the
        ''' completion is simply not observed.
        ''' </summary>
        Public Event SaleReturnSearchByInvoiceRefCompleted As SaleReturnSearchByInvoiceRefCompletedEventHandler
        
        ''' <summary>
        ''' The Retail and non-Retail invoice-reference searches report through separate events, and
        ''' each needs its own handler.
        ''' </summary>
        Public Event RetailSaleReturnSearchByInvoiceRefCompleted As RetailSaleReturnSearchByInvoiceRefCompletedEventHandler
        
        ''' <summary>
        ''' Searches by invoice Id and by invoice reference complete on different events.
        ''' </summary>
        Public Event RetailSaleReturnSearchByInvoiceIdCompleted As RetailSaleReturnSearchByInvoiceIdCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached with AddHandler must match the
        ''' SaleReturnSearchByBarCodeCompletedEventHandler signature, because each event here has
        ''' its own delegate type and a handler written for a different search's delegate will not
        ''' bind.
        ''' </summary>
        Public Event SaleReturnSearchByBarCodeCompleted As SaleReturnSearchByBarCodeCompletedEventHandler
        
        Public Event SaleReturnLoadWithLookUpsCompleted As SaleReturnLoadWithLookUpsCompletedEventHandler
        
        Public Event SaleReturnLoadWithAllLookUpsCompleted As SaleReturnLoadWithAllLookUpsCompletedEventHandler
        
        ''' <summary>
        ''' SaleReturnListExistingSaleOrderCompleted and the BySaleOrderDetailID event below are
        ''' separate, so a caller using both list operations has to subscribe to each one.
        ''' </summary>
        Public Event SaleReturnListExistingSaleOrderCompleted As SaleReturnListExistingSaleOrderCompletedEventHandler
        
        Public Event SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted As SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompletedEventHandler
        
        Public Event SaleReturnLoadEmptySaleCompleted As SaleReturnLoadEmptySaleCompletedEventHandler
        
        ''' <summary>
        ''' Events belong to the instance. A handler attached here hears only completions raised on
        ''' this wsMain object, not those raised on another proxy object.
        ''' </summary>
        Public Event SaleReturnProductCodeSearchCompleted As SaleReturnProductCodeSearchCompletedEventHandler
        
        Public Event SaleReturnQuantityReturnedCheckCompleted As SaleReturnQuantityReturnedCheckCompletedEventHandler
        
        Public Event SaleReturnConnectionListCompleted As SaleReturnConnectionListCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler removes one matching delegate per call, so a handler added twice needs two
        ''' removals before SaleReturnCachBackPaidCheckCompleted stops invoking it.
        ''' </summary>
        Public Event SaleReturnCachBackPaidCheckCompleted As SaleReturnCachBackPaidCheckCompletedEventHandler
        
        Public Event SaleReturnProductListCompleted As SaleReturnProductListCompletedEventHandler
        
        Public Event ListProductForSaleFulfilmentCompleted As ListProductForSaleFulfilmentCompletedEventHandler
        
        ''' <summary>
        ''' SaleReturnSearchCompleted and SaleReturnsSearchCompleted differ by a single letter but
        ''' are unrelated events. Attaching to the wrong one leaves the intended completion
        ''' unobserved.
        ''' </summary>
        Public Event SaleReturnSearchCompleted As SaleReturnSearchCompletedEventHandler
        
        Public Event SaleReturnsSearchCompleted As SaleReturnsSearchCompletedEventHandler
        
        Public Event IncompleteReturnOrderSearchforManagerCompleted As IncompleteReturnOrderSearchforManagerCompletedEventHandler
        
        ''' <summary>
        ''' The Byte variants have events separate from SaleReturnSearchCompleted and
        ''' SaleReturnsSearchCompleted, and each needs its own subscription.
        ''' </summary>
        Public Event SaleReturnSearchByteCompleted As SaleReturnSearchByteCompletedEventHandler
        
        Public Event SaleReturnsSearchByteCompleted As SaleReturnsSearchByteCompletedEventHandler
        
        Public Event SaleExchangeTrackableItemListCompleted As SaleExchangeTrackableItemListCompletedEventHandler
        
        Public Event SaleReturnSaleReturnNonTrackableCheckCompleted As SaleReturnSaleReturnNonTrackableCheckCompletedEventHandler
        
        ''' <summary>
        ''' Handlers on one event run in the order they were added. An exception thrown by one
        ''' handler stops the later handlers from running for that raise.
        ''' </summary>
        Public Event SaleAnalysisReportCompleted As SaleAnalysisReportCompletedEventHandler
        
        Public Event UpdateSaleNoteCompleted As UpdateSaleNoteCompletedEventHandler
        
        ''' <summary>
        ''' The list and save operations for return reasons complete on different events, and the
        ''' same split applies to the clawback reason pair below.
        ''' </summary>
        Public Event ReturnReasonListCompleted As ReturnReasonListCompletedEventHandler
        
        Public Event ReturnReasonSaveCompleted As ReturnReasonSaveCompletedEventHandler
        
        Public Event ClawbackReasonListCompleted As ClawbackReasonListCompletedEventHandler
        
        Public Event ClawbackReasonSaveCompleted As ClawbackReasonSaveCompletedEventHandler
        
        ''' <summary>
        ''' A pipeline search and a pipeline detail request each report on their own event, so a
        ''' screen that chains them must handle both.
        ''' </summary>
        Public Event SalePipeLineSearchCompleted As SalePipeLineSearchCompletedEventHandler
        
        Public Event SalePipeLineDetailCompleted As SalePipeLineDetailCompletedEventHandler
        
        ''' <summary>
        ''' A caller can hold this proxy in a WithEvents field and bind handlers with Handles
        ''' clauses instead of calling AddHandler.
        ''' </summary>
        Public Event TariffHandsetReportCompleted As TariffHandsetReportCompletedEventHandler
        
        Public Event GPCalculateCompleted As GPCalculateCompletedEventHandler
        
        ''' <summary>
        ''' The ForCompany, ForSite, ForAccountManagement and ForEmployee list events are
        ''' independent of one another and of the Best events that follow.
        ''' </summary>
        Public Event GPKeyIndicatorsForCompanyListCompleted As GPKeyIndicatorsForCompanyListCompletedEventHandler
        
        Public Event GPKeyIndicatorsForSiteListCompleted As GPKeyIndicatorsForSiteListCompletedEventHandler
        
        Public Event GPKeyIndicatorsForAccountManagementListCompleted As GPKeyIndicatorsForAccountManagementListCompletedEventHandler
        
        Public Event GPKeyIndicatorsForEmployeeListCompleted As GPKeyIndicatorsForEmployeeListCompletedEventHandler
        
        Public Event GPKeyIndicatorsBestSitesCompleted As GPKeyIndicatorsBestSitesCompletedEventHandler
        
        Public Event GPKeyIndicatorsBestAccountManagementCompleted As GPKeyIndicatorsBestAccountManagementCompletedEventHandler
        
        Public Event GPKeyIndicatorsBestEmployeesCompleted As GPKeyIndicatorsBestEmployeesCompletedEventHandler
        
        ''' <summary>
        ''' GPKeyIndicatorsBreakdownCompleted and GPKeyIndicatorsBreakdown_EmployeeCompleted are
        ''' distinct, so a handler on one never sees completions of the other.
        ''' </summary>
        Public Event GPKeyIndicatorsBreakdownCompleted As GPKeyIndicatorsBreakdownCompletedEventHandler
        
        Public Event GPKeyIndicatorsBreakdown_EmployeeCompleted As GPKeyIndicatorsBreakdown_EmployeeCompletedEventHandler
        
        ''' <summary>
        ''' The GPTotals_Sites, GPTotals_Employees and GPTotals_EmployeesWithDetail events are
        ''' separate, and GPByEmployeesReportCompleted is not tied to any of them.
        ''' </summary>
        Public Event GPTotals_SitesCompleted As GPTotals_SitesCompletedEventHandler
        
        Public Event GPTotals_EmployeesCompleted As GPTotals_EmployeesCompletedEventHandler
        
        Public Event GPByEmployeesReportCompleted As GPByEmployeesReportCompletedEventHandler
        
        Public Event GPTotals_EmployeesWithDetailCompleted As GPTotals_EmployeesWithDetailCompletedEventHandler
        
        Public Event GPAnalysisCompleted As GPAnalysisCompletedEventHandler
        
        ''' <summary>
        ''' GPAnalysis1Completed and GPAnalysisCompleted are distinct events, so a handler on one
        ''' never receives completions of the other.
        ''' </summary>
        Public Event GPAnalysis1Completed As GPAnalysis1CompletedEventHandler
        
        ''' <summary>
        ''' GPAnalysisBySaleOrderCompleted is separate from both GPAnalysisCompleted and
        ''' GPAnalysis1Completed and needs its own subscription.
        ''' </summary>
        Public Event GPAnalysisBySaleOrderCompleted As GPAnalysisBySaleOrderCompletedEventHandler
        
    End Class
    
End Namespace
