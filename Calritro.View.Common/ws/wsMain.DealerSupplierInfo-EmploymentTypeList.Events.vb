' Declares the completion events of the wsMain SOAP client proxy, one for each service operation,
' from dealer and supplier lookups through to employment type lists. Each event is typed by its
' own handler delegate. Because the class is partial, these declarations join the members of
' wsMain's other parts, and only code inside wsMain can raise them with RaiseEvent. Callers
' subscribe with AddHandler, or with WithEvents and Handles, and every handler must match the
' signature of the named delegate. Raising one of these events when no handler is attached does
' nothing.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each event is declared with an explicit delegate type rather than a parameter list, so
        ''' its arguments and their order come entirely from that delegate's signature.
        ''' </summary>
        Public Event DealerSupplierInfoCompleted As DealerSupplierInfoCompletedEventHandler

        Public Event DealerInfoCompleted As DealerInfoCompletedEventHandler

        Public Event InsuranceStatusListCompleted As InsuranceStatusListCompletedEventHandler

        Public Event CurrencyDenominationListCompleted As CurrencyDenominationListCompletedEventHandler

        Public Event DiscrepancyResolveTypeListCompleted As DiscrepancyResolveTypeListCompletedEventHandler

        Public Event DiscrepancyTypeListCompleted As DiscrepancyTypeListCompletedEventHandler

        Public Event DiscrepancySourceListCompleted As DiscrepancySourceListCompletedEventHandler

        Public Event TrackableFormatTypeListCompleted As TrackableFormatTypeListCompletedEventHandler

        Public Event ConnectionDurationListCompleted As ConnectionDurationListCompletedEventHandler

        Public Event ConnectionCategoryListCompleted As ConnectionCategoryListCompletedEventHandler

        Public Event SupplierInfoGlobalToLocalMapCompleted As SupplierInfoGlobalToLocalMapCompletedEventHandler

        Public Event ConnectionDefinitionDurationListCompleted As ConnectionDefinitionDurationListCompletedEventHandler

        ''' <summary>
        ''' The save-operation events below are separate members from the matching list events, so a
        ''' subscriber to ConnectionDurationListCompleted is not called when this one is raised.
        ''' </summary>
        Public Event ConnectionDurationSaveCompleted As ConnectionDurationSaveCompletedEventHandler

        Public Event ConnectionCategorySaveCompleted As ConnectionCategorySaveCompletedEventHandler

        Public Event ConnectionDefinitionDurationSaveCompleted As ConnectionDefinitionDurationSaveCompletedEventHandler

        Public Event AttachProductsToConnectiondefinitionProcessCompleted As AttachProductsToConnectiondefinitionProcessCompletedEventHandler

        Public Event UpdateCustomerLastAccountStatmentDetailsCompleted As UpdateCustomerLastAccountStatmentDetailsCompletedEventHandler

        Public Event CustomerNameAndPostCodeValidateCompleted As CustomerNameAndPostCodeValidateCompletedEventHandler

        Public Event ApplicationMenuListCompleted As ApplicationMenuListCompletedEventHandler

        Public Event OverReceivePolicyListCompleted As OverReceivePolicyListCompletedEventHandler

        Public Event PasswordPolicyListCompleted As PasswordPolicyListCompletedEventHandler

        Public Event LicensingModelListCompleted As LicensingModelListCompletedEventHandler

        Public Event AgeGroupListCompleted As AgeGroupListCompletedEventHandler

        Public Event DespatchStatusListCompleted As DespatchStatusListCompletedEventHandler

        Public Event ContactCategoryListCompleted As ContactCategoryListCompletedEventHandler

        Public Event DemographicCategoryListCompleted As DemographicCategoryListCompletedEventHandler

        Public Event IndustryCategoryListCompleted As IndustryCategoryListCompletedEventHandler

        Public Event TurnoverLevelListCompleted As TurnoverLevelListCompletedEventHandler

        Public Event EmployeeCountLevelListCompleted As EmployeeCountLevelListCompletedEventHandler

        Public Event MobilePhoneCountLevelListCompleted As MobilePhoneCountLevelListCompletedEventHandler

        Public Event ServiceLevelListCompleted As ServiceLevelListCompletedEventHandler

        Public Event TariffProfitabilityListCompleted As TariffProfitabilityListCompletedEventHandler

        Public Event BonusBandListCompleted As BonusBandListCompletedEventHandler

        ''' <summary>
        ''' This is a distinct event from BonusBandListCompleted, with its own handler list, so code
        ''' that needs both completions must subscribe to each one.
        ''' </summary>
        Public Event BonusBandListNewCompleted As BonusBandListNewCompletedEventHandler

        Public Event ListCustomerSharedAccountManagerCompleted As ListCustomerSharedAccountManagerCompletedEventHandler

        Public Event ListPremisesTypeCompleted As ListPremisesTypeCompletedEventHandler

        Public Event CustomerHistoryListCompleted As CustomerHistoryListCompletedEventHandler

        Public Event CustomerHistorySaveCompleted As CustomerHistorySaveCompletedEventHandler

        Public Event ListDealerEmailCompleted As ListDealerEmailCompletedEventHandler

        Public Event ItemStatusListCompleted As ItemStatusListCompletedEventHandler

        Public Event ChannelCountryCardTypeListCompleted As ChannelCountryCardTypeListCompletedEventHandler

        Public Event ReconciliationStatusListCompleted As ReconciliationStatusListCompletedEventHandler

        Public Event ReconciliationStatusDisputeListCompleted As ReconciliationStatusDisputeListCompletedEventHandler

        Public Event HistoryListCompleted As HistoryListCompletedEventHandler

        ''' <summary>
        ''' This is independent of HistoryListCompleted, so a handler attached to one is never
        ''' invoked through the other.
        ''' </summary>
        Public Event HistoryListForDisplayCompleted As HistoryListForDisplayCompletedEventHandler

        Public Event BusinessTypeListCompleted As BusinessTypeListCompletedEventHandler

        Public Event ConnectionTypeListCompleted As ConnectionTypeListCompletedEventHandler

        Public Event ClockInMethodListCompleted As ClockInMethodListCompletedEventHandler

        Public Event EmploymentStatusListCompleted As EmploymentStatusListCompletedEventHandler

        ''' <summary>
        ''' Every event keeps its own multicast handler list. Attaching the same handler twice makes
        ''' it run twice per raise, and each RemoveHandler call detaches only one of those
        ''' attachments.
        ''' </summary>
        Public Event EmploymentTypeListCompleted As EmploymentTypeListCompletedEventHandler

    End Class

End Namespace
