Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The proxy keeps every handler added with AddHandler, and the object that owns it,
        ''' reachable until RemoveHandler runs. A form that subscribes each time it opens and never
        ''' detaches stays alive, and its handler runs once per subscription.
        ''' </summary>
        Public Event ConnectionDefinitionServiceProviderCommissionListCompleted As ConnectionDefinitionServiceProviderCommissionListCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached to this event must have a signature compatible with the delegate type
        ''' named after As, so changing that delegate's parameters affects every subscriber to the
        ''' event.
        ''' </summary>
        Public Event ConnectionDefinitionServiceProviderCommissionSaveCompleted As ConnectionDefinitionServiceProviderCommissionSaveCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentServiceProviderCommissionListCompleted As ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentValidateProductTypeCompleted As ConnectionDefinitionComponentValidateProductTypeCompletedEventHandler
        
        Public Event ConnectionDefinitionValidateServiceProviderCompleted As ConnectionDefinitionValidateServiceProviderCompletedEventHandler
        
        Public Event ConnectionDefinitionValidateTypeCompleted As ConnectionDefinitionValidateTypeCompletedEventHandler
        
        ''' <summary>
        ''' Declaring the event with an As clause makes the compiler create a hidden private field
        ''' named after the event with the suffix Event, which holds the current list of attached
        ''' handlers.
        ''' </summary>
        Public Event SourceListCompleted As SourceListCompletedEventHandler
        
        Public Event SourceUpdateCompleted As SourceUpdateCompletedEventHandler
        
        ''' <summary>
        ''' RaiseEvent on an event with no attached handlers does nothing, so the call that raises
        ''' it needs no null check and no subscriber is required.
        ''' </summary>
        Public Event MaritalStatusListCompleted As MaritalStatusListCompletedEventHandler
        
        Public Event ReportFormatListCompleted As ReportFormatListCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers refer to each event by its exact spelling, in Handles clauses and AddHandler
        ''' alike, so renaming an event here breaks them at compile time.
        ''' </summary>
        Public Event EmployeementStatusListCompleted As EmployeementStatusListCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the order in which they were attached. If one of them throws, the
        ''' handlers attached after it are not called for that raise.
        ''' </summary>
        Public Event BankListCompleted As BankListCompletedEventHandler
        
        Public Event AttributeCategoryListCompleted As AttributeCategoryListCompletedEventHandler
        
        Public Event AttributeCategorySaveCompleted As AttributeCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler with a handler that was never attached does nothing. If the same handler
        ''' was attached more than once, each RemoveHandler call detaches only one occurrence.
        ''' </summary>
        Public Event AttributeListCompleted As AttributeListCompletedEventHandler
        
        Public Event AttributeSaveCompleted As AttributeSaveCompletedEventHandler
        
        Public Event DefaultAddressListCompleted As DefaultAddressListCompletedEventHandler
        
        Public Event DeliverAddressLengthListCompleted As DeliverAddressLengthListCompletedEventHandler
        
        ''' <summary>
        ''' A Handles clause for this event needs a WithEvents variable of type wsMain. Assigning a
        ''' new proxy to that variable moves the static subscription to the new instance.
        ''' </summary>
        Public Event DeliveryAddressLengthSaveCompleted As DeliveryAddressLengthSaveCompletedEventHandler
        
        Public Event ViewDeliverAddressLengthCompleted As ViewDeliverAddressLengthCompletedEventHandler
        
        Public Event GetSaleOrderDeliveryAddressCompleted As GetSaleOrderDeliveryAddressCompletedEventHandler
        
        Public Event AddressListCompleted As AddressListCompletedEventHandler
        
        ''' <summary>
        ''' These are instance events, so each wsMain object keeps its own handler list, and a newly
        ''' created proxy starts with no subscribers.
        ''' </summary>
        Public Event ServiceProviderListCompleted As ServiceProviderListCompletedEventHandler
        
        Public Event ActiveServiceProviderListCompleted As ActiveServiceProviderListCompletedEventHandler
        
        Public Event ActiveServiceProviderList_AllowDirectAccessisFalseCompleted As ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventHandler
        
        Public Event SupplierForSynchronizingCompleted As SupplierForSynchronizingCompletedEventHandler
        
        ''' <summary>
        ''' Each raise of this event invokes every handler attached to this proxy instance, not only
        ''' the handler of the code that started the call. A form that shares the proxy, or starts
        ''' overlapping calls, has to tell the results apart itself.
        ''' </summary>
        Public Event SupplierListCompleted As SupplierListCompletedEventHandler
        
        Public Event SupplierListForSetUpCompleted As SupplierListForSetUpCompletedEventHandler
        
        Public Event ActiveSupplierListCompleted As ActiveSupplierListCompletedEventHandler
        
        Public Event HandsetTariffSupplierListCompleted As HandsetTariffSupplierListCompletedEventHandler
        
        ''' <summary>
        ''' A handler is reached only through the event name used when it was attached. Attaching it
        ''' to a similarly spelled neighbour such as SupplierForSynchronizingCompleted compiles
        ''' without error and silently listens for the wrong result.
        ''' </summary>
        Public Event SupplierForSyncronisingIDCompleted As SupplierForSyncronisingIDCompletedEventHandler
        
        Public Event SupplierForGlobalIDCompleted As SupplierForGlobalIDCompletedEventHandler
        
        Public Event SupplierSaveCompleted As SupplierSaveCompletedEventHandler
        
        Public Event SupplierSaveWithTransectionCompleted As SupplierSaveWithTransectionCompletedEventHandler
        
        ''' <summary>
        ''' Events with near-identical names, such as the Supplier and SupplierSetup save variants,
        ''' are independent. Subscribing to one never delivers the other's completions.
        ''' </summary>
        Public Event SupplierSetupSaveWithTransectionCompleted As SupplierSetupSaveWithTransectionCompletedEventHandler
        
        Public Event SupplierContactWithAddressSaveCompleted As SupplierContactWithAddressSaveCompletedEventHandler
        
        Public Event SupplierSearchCompleted As SupplierSearchCompletedEventHandler
        
        Public Event SupplierSearchForSetupCompleted As SupplierSearchForSetupCompletedEventHandler
        
        Public Event SupplierTypeListCompleted As SupplierTypeListCompletedEventHandler
        
        Public Event SupplierSiteListCompleted As SupplierSiteListCompletedEventHandler
        
        Public Event SupplierTypeSaveCompleted As SupplierTypeSaveCompletedEventHandler
        
        ''' <summary>
        ''' Handlers for list results and handlers for save results are attached separately. A form
        ''' that both reads and writes supplier data subscribes to each event it cares about.
        ''' </summary>
        Public Event SupplierAddressListCompleted As SupplierAddressListCompletedEventHandler
        
        Public Event SupplierContactListCompleted As SupplierContactListCompletedEventHandler
        
        Public Event SupplierListForeBusinessProcessCompleted As SupplierListForeBusinessProcessCompletedEventHandler
        
        Public Event EBusinessProcessListWithSupplierTypeCompleted As EBusinessProcessListWithSupplierTypeCompletedEventHandler
        
        Public Event UpfrontSubsidyClaimServiceProviderListCompleted As UpfrontSubsidyClaimServiceProviderListCompletedEventHandler
        
        Public Event CheckDuplicateSupplierReferenceCompleted As CheckDuplicateSupplierReferenceCompletedEventHandler
        
        ''' <summary>
        ''' The caller receives a result only through its handler, so a handler must be attached
        ''' before the result arrives. Anything raised before AddHandler runs is lost.
        ''' </summary>
        Public Event EmployeeCategoryListCompleted As EmployeeCategoryListCompletedEventHandler
        
        ''' <summary>
        ''' As the last event of this part of the class, this has no ordering dependency on the
        ''' others. Events may be declared in any order within the partial class without changing
        ''' behaviour.
        ''' </summary>
        Public Event EmployeeCategorySaveCompleted As EmployeeCategorySaveCompletedEventHandler
        
    End Class
    
End Namespace
