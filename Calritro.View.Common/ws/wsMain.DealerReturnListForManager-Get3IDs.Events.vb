Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event DealerReturnListForManagerCompleted As DealerReturnListForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReturnCompleteCompleted As DealerReturnCompleteCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReturnUpdateStatusCompleted As DealerReturnUpdateStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerConnectionReturnDetailCompleted As DealerConnectionReturnDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerConnectionReturnSaveCompleted As DealerConnectionReturnSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event PriceProtectionLookupListCompleted As PriceProtectionLookupListCompletedEventHandler
        
        '''<remarks/>
        Public Event PriceProtectionReportCompleted As PriceProtectionReportCompletedEventHandler
        
        '''<remarks/>
        Public Event ListDealerReturnItemsCompleted As ListDealerReturnItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerConnetionsErrorUpdateCompleted As DealerConnetionsErrorUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateConnectionDirectCompleted As UpdateConnectionDirectCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateConnectionCompleted As UpdateConnectionCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductByTrackableListCompleted As ProductByTrackableListCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionImportServiceCompleted As PrepayConnectionImportServiceCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionUpdateCompleted As PrepayConnectionUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionErrorsDeleteCompleted As PrepayConnectionErrorsDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportErrorListCompleted As ConnectionImportErrorListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportSettingListCompleted As ConnectionImportSettingListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportSettingsSaveCompleted As ConnectionImportSettingsSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompleted As GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportListCompleted As ConnectionImportListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportHistoryListCompleted As ConnectionImportHistoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event ThreeConnectionFileInsertCompleted As ThreeConnectionFileInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event TMobileConnectionFileInsertCompleted As TMobileConnectionFileInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerConnectionFileInsertCompleted As DealerConnectionFileInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event OrangeConnectionFileInsertCompleted As OrangeConnectionFileInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionFileInsertCompleted As PrepayConnectionFileInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionFileInsert1Completed As PrepayConnectionFileInsert1CompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionFileUpdateCompleted As PrepayConnectionFileUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event PrepayConnectionFileListCompleted As PrepayConnectionFileListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemSearchForDealerCompleted As TrackableItemSearchForDealerCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierCodeUpdateCompleted As ProductSupplierCodeUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event SelectNetworkDealerForImportCompleted As SelectNetworkDealerForImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportMandatoryFieldListCompleted As ConnectionImportMandatoryFieldListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveConnectionConfigurationCompleted As SaveConnectionConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveItemReceivingConfigurationCompleted As SaveItemReceivingConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveConnectionConfigurationDetailCompleted As SaveConnectionConfigurationDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveItemReceivingConfigurationDetailCompleted As SaveItemReceivingConfigurationDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionConfigurationListCompleted As ConnectionConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierConfigurationListCompleted As SupplierConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectionImportMapListCompleted As ConnectionImportMapListCompletedEventHandler
        
        '''<remarks/>
        Public Event MapEventTypeListCompleted As MapEventTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProofReviewPendingListCompleted As ProofReviewPendingListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProofReviewStatusUpdateCompleted As ProofReviewStatusUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCreditCheckCompleted As SaveCreditCheckCompletedEventHandler
        
        '''<remarks/>
        Public Event CreditCheckListCompleted As CreditCheckListCompletedEventHandler
        
        '''<remarks/>
        Public Event CreditCheckStatusListCompleted As CreditCheckStatusListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPropositionIDCompleted As GetPropositionIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDeviceorTariffIDCompleted As GetDeviceorTariffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event Get3IDsCompleted As Get3IDsCompletedEventHandler
    End Class
    
End Namespace
