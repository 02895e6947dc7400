' Declares the completion events of the wsMain SOAP client proxy for customer, dealer, contact and
' connection-definition operations. Each event is typed by its own delegate, so a handler must
' match that delegate's signature. Handlers attach with AddHandler, or by declaring a wsMain
' variable WithEvents and using Handles. Option Strict Off permits late binding and implicit
' narrowing conversions throughout this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every event here has one shape: a public event named after an operation plus Completed.
        ''' The delegate type after As fixes the handler signature, rather than an inline parameter
        ''' list.
        ''' </summary>
        Public Event CustomerB2BAllLookupDataDataLoadCompleted As CustomerB2BAllLookupDataDataLoadCompletedEventHandler
        
        Public Event CustomerB2BAllDataLoadCompleted As CustomerB2BAllDataLoadCompletedEventHandler
        
        ''' <summary>
        ''' This Byte variant is a separate event from CustomerB2BAllDataLoadCompleted, so code that
        ''' needs notice from both operations must handle each one.
        ''' </summary>
        Public Event CustomerB2BAllDataLoadByteCompleted As CustomerB2BAllDataLoadByteCompletedEventHandler
        
        Public Event DealerAllLookupDataDataLoadCompleted As DealerAllLookupDataDataLoadCompletedEventHandler
        
        Public Event DealerAllDataLoadCompleted As DealerAllDataLoadCompletedEventHandler
        
        ''' <summary>
        ''' As with the customer events, the dealer lookup, full and Byte loads each have an
        ''' independent event, and subscribing to one delivers nothing from the others.
        ''' </summary>
        Public Event DealerAllDataLoadByteCompleted As DealerAllDataLoadByteCompletedEventHandler
        
        Public Event DirectAccessDealerConnectionsCompleted As DirectAccessDealerConnectionsCompletedEventHandler
        
        Public Event CheckCustomerTransactionsCompleted As CheckCustomerTransactionsCompletedEventHandler
        
        Public Event ContactCommunicationDataUpdateCompleted As ContactCommunicationDataUpdateCompletedEventHandler
        
        Public Event ContactCommunicationDataUpdatesCompleted As ContactCommunicationDataUpdatesCompletedEventHandler
        
        Public Event CustomerConnectionListCompleted As CustomerConnectionListCompletedEventHandler
        
        Public Event GetCustomerLatestContractEndDateCompleted As GetCustomerLatestContractEndDateCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from GetCustomerLatestContractEndDateCompleted despite the shared
        ''' stem. The trailing 1 gives it its own delegate type, so one handler method can serve
        ''' both only if the two delegate signatures are compatible.
        ''' </summary>
        Public Event GetCustomerLatestContractEndDate1Completed As GetCustomerLatestContractEndDate1CompletedEventHandler
        
        Public Event CustomerInitialByteListCompleted As CustomerInitialByteListCompletedEventHandler
        
        Public Event ConnectionDefinitionSearchCompleted As ConnectionDefinitionSearchCompletedEventHandler
        
        Public Event ListConnectionDefinitionForServiceProviderCompleted As ListConnectionDefinitionForServiceProviderCompletedEventHandler
        
        Public Event ListConnectionDefinitionForSychronisingIDCompleted As ListConnectionDefinitionForSychronisingIDCompletedEventHandler
        
        Public Event ListConnectionDefinitionForGlobalIDCompleted As ListConnectionDefinitionForGlobalIDCompletedEventHandler
        
        Public Event ConnectioDefinitionListCompleted As ConnectioDefinitionListCompletedEventHandler
        
        Public Event ConnectioDefinitionAttributeListCompleted As ConnectioDefinitionAttributeListCompletedEventHandler
        
        Public Event ConnectioDefinitionCommisionListCompleted As ConnectioDefinitionCommisionListCompletedEventHandler
        
        Public Event ConnectioDefinitionListWithLookUpDataCompleted As ConnectioDefinitionListWithLookUpDataCompletedEventHandler
        
        Public Event ConnectionDefinitionSaveCompleted As ConnectionDefinitionSaveCompletedEventHandler
        
        Public Event ConnectionDefinitionDeleteCompleted As ConnectionDefinitionDeleteCompletedEventHandler
        
        Public Event ConnectionDefinitionCommissionSaveCompleted As ConnectionDefinitionCommissionSaveCompletedEventHandler
        
        Public Event ListConnectionDefinitionComponentForComponentIDCompleted As ListConnectionDefinitionComponentForComponentIDCompletedEventHandler
        
        Public Event ConnectionDefinitionComponetListCompleted As ConnectionDefinitionComponetListCompletedEventHandler
        
        Public Event ConnectionDefinitionComponetProductClassListCompleted As ConnectionDefinitionComponetProductClassListCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentCommissionListCompleted As ConnectionDefinitionComponentCommissionListCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentCommissionSaveCompleted As ConnectionDefinitionComponentCommissionSaveCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentListWithLookupCompleted As ConnectionDefinitionComponentListWithLookupCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers to ConnectiondefinitionComponentSaveCompleted do not receive this event,
        ''' since each component save operation has its own event.
        ''' </summary>
        Public Event ConnectiondefinitionComponentAndLinkTablesSaveCompleted As ConnectiondefinitionComponentAndLinkTablesSaveCompletedEventHandler
        
        Public Event ConnectiondefinitionComponentSaveCompleted As ConnectiondefinitionComponentSaveCompletedEventHandler
        
        Public Event ConnectionDefinitionComponentDeleteCompleted As ConnectionDefinitionComponentDeleteCompletedEventHandler
        
        Public Event ConnectionDefinitionServiceProviderListCompleted As ConnectionDefinitionServiceProviderListCompletedEventHandler
        
        Public Event ConnectionDefinitionServiceProviderListWithLookUpDataCompleted As ConnectionDefinitionServiceProviderListWithLookUpDataCompletedEventHandler
        
        Public Event ConnectionDefinitionServiceProviderSaveCompleted As ConnectionDefinitionServiceProviderSaveCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so any event added to this class must
        ''' differ from every existing event name by more than letter case.
        ''' </summary>
        Public Event ConnectionDefinitionServiceProviderDeleteCompleted As ConnectionDefinitionServiceProviderDeleteCompletedEventHandler
        
    End Class
    
End Namespace
