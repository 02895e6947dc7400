' Declares the callback signatures used when web service operations complete, with one Sub
' delegate per operation from GPTotals_EmployeesWithDetail through HeadOfficeReturnStatusList,
' each paired by name with its own CompletedEventArgs class. Nothing here runs by itself: code
' that declares events of these types raises them, and every attached handler receives the sender
' as Object plus that operation's arguments object. The delegates hold no state and require no
' call order. Their only contract is the two-parameter shape and the exact args type, so a handler
' typed for one operation's args class fits another operation's delegate only if that args type
' converts to it.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' The GeneratedCode attribute is metadata only and does not change how the delegate is
    ''' invoked. Code analysis tools that honour it treat the type as tool-produced and usually skip
    ''' their rules for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GPTotals_EmployeesWithDetailCompletedEventHandler(ByVal sender As Object, ByVal e As GPTotals_EmployeesWithDetailCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate declaration compiles to a sealed class deriving from System.MulticastDelegate,
    ''' with Invoke, BeginInvoke and EndInvoke methods. A GPTotals_SitesCompletedEventHandler value
    ''' can therefore hold several handlers, which run one after another in the order they were
    ''' attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GPTotals_SitesCompletedEventHandler(ByVal sender As Object, ByVal e As GPTotals_SitesCompletedEventArgs)
    
    ''' <summary>
    ''' Entries are ordered by ordinal, case-sensitive name comparison. GPbyTariffCategoryReport
    ''' follows both GPTotals entries because uppercase T (0x54) sorts before lowercase b (0x62).
    ''' Keeping that order puts a new delegate where the first and last names in the file path still
    ''' bound the set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GPbyTariffCategoryReportCompletedEventHandler(ByVal sender As Object, ByVal e As GPbyTariffCategoryReportCompletedEventArgs)
    
    ''' <summary>
    ''' The GRN group starts here. Its uppercase R (0x52) sorts before the lowercase e of
    ''' GenerateDiscrepancies, so all GRN entries come ahead of that one even though G-e would come
    ''' first alphabetically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNBatchNumbersCompletedEventHandler(ByVal sender As Object, ByVal e As GRNBatchNumbersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As GRNDetailListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNDetailProductSearchCompletedEventHandler(ByVal sender As Object, ByVal e As GRNDetailProductSearchCompletedEventArgs)
    
    ''' <summary>
    ''' The second parameter type GRNDetailSaveCompletedEventArgs is resolved by name from the ws
    ''' namespace or a project-level import, since none of the three namespaces imported above
    ''' defines it. Renaming or removing that class breaks this declaration at compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNDetailSaveCompletedEventHandler(ByVal sender As Object, ByVal e As GRNDetailSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNListCompletedEventHandler(ByVal sender As Object, ByVal e As GRNListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNOutstandingCheckCompletedEventHandler(ByVal sender As Object, ByVal e As GRNOutstandingCheckCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNProductClassTrackingDataCompletedEventHandler(ByVal sender As Object, ByVal e As GRNProductClassTrackingDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNReceivableProductListCompletedEventHandler(ByVal sender As Object, ByVal e As GRNReceivableProductListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNReceivedProductCompletedEventHandler(ByVal sender As Object, ByVal e As GRNReceivedProductCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNReportReceivedProductCompletedEventHandler(ByVal sender As Object, ByVal e As GRNReportReceivedProductCompletedEventArgs)
    
    ''' <summary>
    ''' GRNSaveByteCompletedEventHandler and the GRNSaveCompletedEventHandler below are unrelated
    ''' types despite their shared prefix. A variable of one cannot hold an instance of the other;
    ''' the same target method must be wrapped in a new delegate of the other type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNSaveByteCompletedEventHandler(ByVal sender As Object, ByVal e As GRNSaveByteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNSaveCompletedEventHandler(ByVal sender As Object, ByVal e As GRNSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNSearchByGRNRefCompletedEventHandler(ByVal sender As Object, ByVal e As GRNSearchByGRNRefCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is ByVal Object, and the raising code decides what it carries. A
    ''' handler that needs its members must cast it first: DirectCast throws InvalidCastException on
    ''' a different type, while TryCast returns Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNSearchByteCompletedEventHandler(ByVal sender As Object, ByVal e As GRNSearchByteCompletedEventArgs)
    
    ''' <summary>
    ''' The args object is passed ByVal but is a reference type. A handler can change its writable
    ''' members, and handlers that run later in the same invocation see those changes. Assigning a
    ''' new object to e only changes the handler's local parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNSearchCompletedEventHandler(ByVal sender As Object, ByVal e As GRNSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GRNStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GRNStatusListCompletedEventArgs)
    
    ''' <summary>
    ''' As a Sub delegate this returns nothing, so a handler cannot hand a value back through the
    ''' invocation. Any outcome it wants to report must go through the args object or state shared
    ''' elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GenerateDiscrepanciesCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateDiscrepanciesCompletedEventArgs)
    
    ''' <summary>
    ''' Get3IDs opens the Get group because the digit 3 (0x33) sorts before every uppercase letter,
    ''' including the B of GetBaseDataForEmail in the next entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub Get3IDsCompletedEventHandler(ByVal sender As Object, ByVal e As Get3IDsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetBaseDataForEmailCompletedEventHandler(ByVal sender As Object, ByVal e As GetBaseDataForEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetBusinessURLPartCompletedEventHandler(ByVal sender As Object, ByVal e As GetBusinessURLPartCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCardTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCardTypeListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetConnectionStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConnectionStatusListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetContraDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetContraDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' The name ends in 1 and sorts before GetCustomerLatestContractEndDateCompletedEventHandler.
    ''' After the shared prefix, 1 (0x31) is compared with the C (0x43) of Completed, and 1 is
    ''' lower.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCustomerLatestContractEndDate1CompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLatestContractEndDate1CompletedEventArgs)
    
    ''' <summary>
    ''' This delegate and the one above have separate args types. A handler written for
    ''' GetCustomerLatestContractEndDate1CompletedEventArgs does not match this signature unless
    ''' that args type converts to this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCustomerLatestContractEndDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLatestContractEndDateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCustomerMandatoryFieldsFromLeadCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerMandatoryFieldsFromLeadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCustomersforAccManagerCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersforAccManagerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetCv2AvsCheckLookUpCompletedEventHandler(ByVal sender As Object, ByVal e As GetCv2AvsCheckLookUpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetDetailedCallBackStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetailedCallBackStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetDeviceorTariffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceorTariffIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEBusinessProcessStoreCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GetEBusinessProcessStoreCodeCompletedEventArgs)
    
    ''' <summary>
    ''' GetEBusinessProcessStoreCode comes before this entry because uppercase B (0x42) sorts below
    ''' lowercase b (0x62). Ignoring case, Additional would have placed this name first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEbusinessProcessAdditionalSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEbusinessProcessAdditionalSettingsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEmployeeCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEmployeeForGPInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeForGPInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEmployeeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeListCompletedEventArgs)
    
    ''' <summary>
    ''' GetEmployeeforSetup follows GetEmployeeList because lowercase f (0x66) is greater than
    ''' uppercase L (0x4C) in ordinal order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetEmployeeforSetupCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmployeeforSetupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetExportedDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportedDataCompletedEventArgs)
    
    ''' <summary>
    ''' GetExportedData precedes this entry. Both names share GetExportedDataComp, and then the l of
    ''' Completed (0x6C) sorts before the r of Compressed (0x72).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetExportedDataCompressedCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportedDataCompressedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetExternalServiceTimeoutCompletedEventHandler(ByVal sender As Object, ByVal e As GetExternalServiceTimeoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetGRNReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetGRNReportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetGRNSupplierInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As GetGRNSupplierInvoiceCompletedEventArgs)
    
    ''' <summary>
    ''' An event declared As GetJobStatusCompletedEventHandler can be raised with RaiseEvent even
    ''' when no handler is attached. Visual Basic then does nothing, so raising without subscribers
    ''' is not an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetJobStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetLatestInventoryAndTrackableItemsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLatestInventoryAndTrackableItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetMailMergeTemplateFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMailMergeTemplateFieldsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetMenu1CompletedEventHandler(ByVal sender As Object, ByVal e As GetMenu1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetMenuCompletedEventHandler(ByVal sender As Object, ByVal e As GetMenuCompletedEventArgs)
    
    ''' <summary>
    ''' GetMenuDataSet follows GetMenu because, after the shared GetMenu, the C of Completed sorts
    ''' before the D of DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetMenuDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetMenuDataSetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNetworkIntegTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As GetNetworkIntegTransactionCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches only a delegate equal to one that was added, meaning the same method
    ''' on the same target. A lambda passed to AddHandler must be kept in a variable, because
    ''' writing the lambda again creates a new instance that RemoveHandler will not match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNetworkIntegratePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetNetworkIntegratePasswordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNetworkListCompletedEventHandler(ByVal sender As Object, ByVal e As GetNetworkListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNextProspectToCallCompletedEventHandler(ByVal sender As Object, ByVal e As GetNextProspectToCallCompletedEventArgs)
    
    ''' <summary>
    ''' A method wired with a Handles clause or AddHandler needs a signature compatible with this
    ''' delegate. Visual Basic's relaxed delegate conversion also lets the handler omit both
    ''' parameters entirely when it needs neither sender nor args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNextReferenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetNextReferenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetNotRemovableQtyForDeallocateCompletedEventHandler(ByVal sender As Object, ByVal e As GetNotRemovableQtyForDeallocateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetPrivacyPolicyByTemplateIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrivacyPolicyByTemplateIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetProductCategoryListByProductClassIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductCategoryListByProductClassIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetProductClassProductCategoryListByProductClassIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductClassProductCategoryListByProductClassIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetProductCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetPropositionIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetPropositionIDCompletedEventArgs)
    
    ''' <summary>
    ''' GetProspectQueryCount and GetProspectQueryResult below are independent delegates, and each
    ''' completion is reported separately. Nothing in these declarations orders one relative to the
    ''' other, so a handler of one cannot assume the other has already run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetProspectQueryCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetProspectQueryCountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetProspectQueryResultCompletedEventHandler(ByVal sender As Object, ByVal e As GetProspectQueryResultCompletedEventArgs)
    
    ''' <summary>
    ''' Calling Invoke on a delegate of this type runs every attached handler synchronously on the
    ''' calling thread. Which thread that is depends entirely on the code that raises the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetReferenceDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferenceDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetReportDataSourceCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportDataSourceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSaleOrderDeliveryAddressCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaleOrderDeliveryAddressCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSaleOrderDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaleOrderDetailListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSaleOrderListForPOCompletedEventHandler(ByVal sender As Object, ByVal e As GetSaleOrderListForPOCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSalesToExportCompletedEventHandler(ByVal sender As Object, ByVal e As GetSalesToExportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSamePhoneNumberInActiveConnectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSamePhoneNumberInActiveConnectionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetScanedItemForBlindStockTakeCompletedEventHandler(ByVal sender As Object, ByVal e As GetScanedItemForBlindStockTakeCompletedEventArgs)
    
    ''' <summary>
    ''' GetServiceTimeoutCompletedEventHandler is distinct from
    ''' GetExternalServiceTimeoutCompletedEventHandler declared earlier. The two have separate args
    ''' classes, and a handler matching one does not match the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetServiceTimeoutCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceTimeoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetStockWriteOffReportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStockWriteOffReportDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSupplierProductCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierProductCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSupplierSiteCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierSiteCodeCompletedEventArgs)
    
    ''' <summary>
    ''' If one handler in the invocation list throws, the handlers after it are not called. The
    ''' exception propagates to the code that invoked the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetSystemSettingsOnLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemSettingsOnLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetTariffDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTariffDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetTemplateDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateDocumentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetTemplateFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateFieldsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetUnApprovedDealerCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnApprovedDealerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetUnderWarrantyReturnlistCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnderWarrantyReturnlistCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate name is long, and its args class name must match it character for character.
    ''' Visual Basic ignores case when resolving names but not spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GetWorkflowCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkflowCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GiftVoucherDetailReportCompletedEventHandler(ByVal sender As Object, ByVal e As GiftVoucherDetailReportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GiftVoucherSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As GiftVoucherSummaryReportCompletedEventArgs)
    
    ''' <summary>
    ''' The GlobalPurchaseOrder entries run in ordinal order: DetailList, DetailListForSO,
    ''' ScanItemDetailList, then the lowercase-p entry below. Because lowercase p (0x70) sorts after
    ''' uppercase S (0x53), it comes last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GlobalPurchaseOrderDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As GlobalPurchaseOrderDetailListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GlobalPurchaseOrderDetailListForSOCompletedEventHandler(ByVal sender As Object, ByVal e As GlobalPurchaseOrderDetailListForSOCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GlobalPurchaseOrderScanItemDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As GlobalPurchaseOrderScanItemDetailListCompletedEventArgs)
    
    ''' <summary>
    ''' The name is used exactly as written here. Its args class,
    ''' GlobalPurchaseOrderpdateCompletedEventArgs, must carry the same spelling, or the declaration
    ''' will not compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GlobalPurchaseOrderpdateCompletedEventHandler(ByVal sender As Object, ByVal e As GlobalPurchaseOrderpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GoodsInTransitReportCompletedEventHandler(ByVal sender As Object, ByVal e As GoodsInTransitReportCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub GroupCompanyDepartmentFunctionListCompletedEventHandler(ByVal sender As Object, ByVal e As GroupCompanyDepartmentFunctionListCompletedEventArgs)
    
    ''' <summary>
    ''' Every HandSetTariff entry sorts before HandsetCostDetails because uppercase S (0x53) is
    ''' lower than lowercase s (0x73). That splits the two spellings into separate runs in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCashBackListCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCashBackListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCashBackSaveAddonCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCashBackSaveAddonCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCashBackSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCashBackSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCommissionDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCommissionDeleteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCommissionSaveAddonCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCommissionSaveAddonCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCommissionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCommissionSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive. A name differing only in the case of Set from
    ''' an existing entry would collide with it; for example, a
    ''' HandSetTariffSaveCompletedEventHandler would clash with
    ''' HandsetTariffSaveCompletedEventHandler further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffCommissionSaveForSynchronizingCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffCommissionSaveForSynchronizingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffPriceCheckEffectiveDateServerCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffPriceCheckEffectiveDateServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffPriceCountryListCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffPriceCountryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffPriceSaveAddonCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffPriceSaveAddonCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffPriceSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffPriceSaveCompletedEventArgs)
    
    ''' <summary>
    ''' HandSetTariffPriceSaveEffectiveFromNow follows HandSetTariffPriceSave because the C of
    ''' Completed sorts before the E of EffectiveFromNow. The two delegates remain independent
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandSetTariffPriceSaveEffectiveFromNowCompletedEventHandler(ByVal sender As Object, ByVal e As HandSetTariffPriceSaveEffectiveFromNowCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetCostDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetCostDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffCashBackDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffCashBackDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffCombinationDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffCombinationDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffCommissionDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffCommissionDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffCommissionForSynchronizingCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffCommissionForSynchronizingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffCommissionListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffCommissionListCompletedEventArgs)
    
    ''' <summary>
    ''' HandsetTariffMatrixListForPivot and the HansetTariffInMetrix group below are unrelated
    ''' despite their similar names. They have separate args types and no implicit conversion
    ''' between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffMatrixListForPivotCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffMatrixListForPivotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffPriceCommissionCashBackListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffPriceCommissionCashBackListCompletedEventArgs)
    
    ''' <summary>
    ''' The Retail variant follows HandsetTariffPriceCommissionCashBackList because, after the
    ''' shared text, the C of Completed (0x43) sorts before the R of Retail (0x52).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffPriceCommissionCashBackListRetailCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffPriceCommissionCashBackListRetailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffPriceDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffPriceDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffPriceForSynchronizingCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffPriceForSynchronizingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffStaffCommissionDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionDetailListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffStaffCommissionListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffStaffCommissionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffStaffCommissionSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HandsetTariffSupplierListCompletedEventHandler(ByVal sender As Object, ByVal e As HandsetTariffSupplierListCompletedEventArgs)
    
    ''' <summary>
    ''' The Hanset entries sort after every Handset entry because the fourth character d (0x64) is
    ''' lower than s (0x73).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HansetTariffInMetrixCompletedEventHandler(ByVal sender As Object, ByVal e As HansetTariffInMetrixCompletedEventArgs)
    
    ''' <summary>
    ''' HansetTariffMetrixByte comes before HansetTariffMetrix since B sorts before the C of
    ''' Completed. ForAddonByte follows both because F (0x46) is greater than C (0x43).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HansetTariffMetrixByteCompletedEventHandler(ByVal sender As Object, ByVal e As HansetTariffMetrixByteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HansetTariffMetrixCompletedEventHandler(ByVal sender As Object, ByVal e As HansetTariffMetrixCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HansetTariffMetrixForAddonByteCompletedEventHandler(ByVal sender As Object, ByVal e As HansetTariffMetrixForAddonByteCompletedEventArgs)
    
    ''' <summary>
    ''' The HeadOfficeReturn group comes last because the e in its second position (0x65) sorts
    ''' after the a of every Han entry (0x61).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnAdvancedSearchCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnAdvancedSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnDetailProductSearchCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnDetailProductSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnPrintSelectCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnPrintSelectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnReasonListCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnReasonListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnSearchCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnSelectCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnSelectCompletedEventArgs)
    
    ''' <summary>
    ''' This is the final entry and the upper bound named in the file path. A new delegate whose
    ''' name sorts ordinally after HeadOfficeReturnStatusListCompletedEventHandler falls outside the
    ''' range this file covers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.9037.0")> _
    Public Delegate Sub HeadOfficeReturnStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As HeadOfficeReturnStatusListCompletedEventArgs)
    
End Namespace
