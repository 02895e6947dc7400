Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attached to these events are held by this proxy instance. A form that
        ''' subscribes should detach its handlers when it closes, or it stays reachable for as long
        ''' as the proxy does. Raising an event with no handler attached does nothing in Visual
        ''' Basic.
        ''' </summary>
        Public Event AddressSaveWithOutCompleted As AddressSaveWithOutCompletedEventHandler
        
        ''' <summary>
        ''' Each event here is declared with a named delegate type, so that type alone fixes the
        ''' parameters a handler receives, and Visual Basic creates no nested handler type for it. A
        ''' handler is attached either with AddHandler or by holding the proxy in a WithEvents
        ''' variable and using Handles.
        ''' </summary>
        Public Event AddressTypeListCompleted As AddressTypeListCompletedEventHandler
        
        Public Event AddressTypeSaveCompleted As AddressTypeSaveCompletedEventHandler
        
        Public Event CustomerReturnPolicyListCompleted As CustomerReturnPolicyListCompletedEventHandler
        
        Public Event CustomerReturnPolicyUpdateCompleted As CustomerReturnPolicyUpdateCompletedEventHandler
        
        ''' <summary>
        ''' WorkstationListByIDCompleted, WorkstationListCompleted and
        ''' WorkstationListBySiteCompleted each keep their own handler list, so a form that waits on
        ''' more than one of them must attach to each one.
        ''' </summary>
        Public Event WorkstationListByIDCompleted As WorkstationListByIDCompletedEventHandler
        
        Public Event WorkstationListCompleted As WorkstationListCompletedEventHandler
        
        Public Event WorkstationListBySiteCompleted As WorkstationListBySiteCompletedEventHandler
        
        ''' <summary>
        ''' These are instance events, not Shared, so a handler attached on one wsMain object is
        ''' never called when another wsMain object raises the same event.
        ''' </summary>
        Public Event WorkstationSaveCompleted As WorkstationSaveCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from WorkstationSaveCompleted. A handler attached to one is never
        ''' called through the other.
        ''' </summary>
        Public Event SaveWorkstationCompleted As SaveWorkstationCompletedEventHandler
        
        Public Event WorkStationLabelPrinterSaveCompleted As WorkStationLabelPrinterSaveCompletedEventHandler
        
        Public Event WorkStationLabelPrinterListCompleted As WorkStationLabelPrinterListCompletedEventHandler
        
        Public Event ManufacturerListCompleted As ManufacturerListCompletedEventHandler
        
        Public Event ManufacturerSaveCompleted As ManufacturerSaveCompletedEventHandler
        
        ''' <summary>
        ''' Attaching the same handler twice to one event makes it run twice each time the event is
        ''' raised, and each RemoveHandler takes off one copy.
        ''' </summary>
        Public Event SiteLisenceListCompleted As SiteLisenceListCompletedEventHandler
        
        Public Event SiteLisenceSaveCompleted As SiteLisenceSaveCompletedEventHandler
        
        Public Event LatestLisenceInfoCompleted As LatestLisenceInfoCompletedEventHandler
        
        Public Event DiscountCategoryListCompleted As DiscountCategoryListCompletedEventHandler
        
        Public Event DiscountCategorySaveCompleted As DiscountCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' Only code inside wsMain, in this or another part of the partial class, can use
        ''' RaiseEvent on these events. Other classes can only attach and detach handlers.
        ''' </summary>
        Public Event SaleOrderStatusTypeListCompleted As SaleOrderStatusTypeListCompletedEventHandler
        
        Public Event SaleOrderStatusListCompleted As SaleOrderStatusListCompletedEventHandler
        
        Public Event SaleOrderStatusByCountrySelectCompleted As SaleOrderStatusByCountrySelectCompletedEventHandler
        
        Public Event SaleOrderStatusByCountryUpdateCompleted As SaleOrderStatusByCountryUpdateCompletedEventHandler
        
        Public Event SaleOrderStatusUpdateCompleted As SaleOrderStatusUpdateCompletedEventHandler
        
        Public Event URUCheckLogInsertCompleted As URUCheckLogInsertCompletedEventHandler
        
        Public Event IdentityCheckResultListCompleted As IdentityCheckResultListCompletedEventHandler
        
        Public Event IdentityCheckResultInsertCompleted As IdentityCheckResultInsertCompletedEventHandler
        
        ''' <summary>
        ''' Handlers on one event run in the order they were attached. If one throws, the handlers
        ''' after it do not run and the exception reaches the code that raised the event.
        ''' </summary>
        Public Event SaleOrderValidateForDuplicateDataCompleted As SaleOrderValidateForDuplicateDataCompletedEventHandler
        
        Public Event SaleOrderURUCheckCompleted As SaleOrderURUCheckCompletedEventHandler
        
        Public Event ChangeSaleEmployeeCompleted As ChangeSaleEmployeeCompletedEventHandler
        
        Public Event ChangeSaleAdminCompleted As ChangeSaleAdminCompletedEventHandler
        
        Public Event WebSaleImportDetailsListCompleted As WebSaleImportDetailsListCompletedEventHandler
        
        Public Event ProcessWebSalesCompleted As ProcessWebSalesCompletedEventHandler
        
        Public Event WebSaleImportAllInsertCompleted As WebSaleImportAllInsertCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler only detaches a delegate equal to the one that was attached. A lambda
        ''' written out a second time creates a new delegate, so keep the lambda in a variable if it
        ''' must be detached later.
        ''' </summary>
        Public Event SaleOrderListCompleted As SaleOrderListCompletedEventHandler
        
        Public Event SaleOrderListByDealerCompleted As SaleOrderListByDealerCompletedEventHandler
        
        Public Event SaleOrderDetailListCompleted As SaleOrderDetailListCompletedEventHandler
        
        Public Event SaleOrderItemViaExSaleOrderDtlIDListCompleted As SaleOrderItemViaExSaleOrderDtlIDListCompletedEventHandler
        
        Public Event SaleOrderItemListCompleted As SaleOrderItemListCompletedEventHandler
        
        Public Event SaleOrderLayawayListByteListCompleted As SaleOrderLayawayListByteListCompletedEventHandler
        
        ''' <summary>
        ''' SaleOrderSaveByteCompleted, SaleOrderSaveCompleted,
        ''' SaleOrderSaveWithWorkstationCompleted and SaleOrderSaveWithTransactionCompleted are four
        ''' distinct events. Attaching a handler to one does not attach it to the others.
        ''' </summary>
        Public Event SaleOrderSaveByteCompleted As SaleOrderSaveByteCompletedEventHandler
        
        ''' <summary>
        ''' None of these events is declared Custom, so the compiler supplies the add and remove
        ''' accessors and a hidden backing field named after the event with an "Event" suffix, such
        ''' as SaleOrderSaveCompletedEvent, which code inside the class can test for Nothing.
        ''' </summary>
        Public Event SaleOrderSaveCompleted As SaleOrderSaveCompletedEventHandler
        
        Public Event SaleOrderSaveWithWorkstationCompleted As SaleOrderSaveWithWorkstationCompletedEventHandler
        
        Public Event SaleOrderSaveWithTransactionCompleted As SaleOrderSaveWithTransactionCompletedEventHandler
        
        Public Event DealerReturnSaleOrderSaveWithTransactionCompleted As DealerReturnSaleOrderSaveWithTransactionCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from DealerReturnSaleOrderSaveWithTransactionCompleted, and each
        ''' needs its own handler.
        ''' </summary>
        Public Event DealerReturnSaleOrderSaveWithTransactionByteCompleted As DealerReturnSaleOrderSaveWithTransactionByteCompletedEventHandler
        
        ''' <summary>
        ''' Removing a handler that was never attached does nothing and raises no error.
        ''' </summary>
        Public Event UpdatePOReferenceCompleted As UpdatePOReferenceCompletedEventHandler
        
        Public Event SaleOrderItemUpdateCompleted As SaleOrderItemUpdateCompletedEventHandler
        
        ''' <summary>
        ''' A Sub with no parameters can still be attached here through relaxed delegate conversion,
        ''' but it then cannot read the arguments passed when the event is raised.
        ''' </summary>
        Public Event SaleOrderRetailSaveCompleted As SaleOrderRetailSaveCompletedEventHandler
        
    End Class
    
End Namespace
