Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ProcessSuspectedDuplicateActionCompleted As ProcessSuspectedDuplicateActionCompletedEventHandler
        
        '''<remarks/>
        Public Event ProspectDuplicatePreviewListCompleted As ProspectDuplicatePreviewListCompletedEventHandler
        
        '''<remarks/>
        Public Event CampaignReAssignOptionListCompleted As CampaignReAssignOptionListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetServiceTimeoutCompleted As GetServiceTimeoutCompletedEventHandler
        
        '''<remarks/>
        Public Event GetExternalServiceTimeoutCompleted As GetExternalServiceTimeoutCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleOrderCancelListCompleted As SaleOrderCancelListCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchSelfInvoicesForPeriodCompleted As SearchSelfInvoicesForPeriodCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchSelfInvoicesForFreeTextOnlyCompleted As SearchSelfInvoicesForFreeTextOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchSelfInvoicesForFreeTextOnly1Completed As SearchSelfInvoicesForFreeTextOnly1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetailsCompleted As SelfBillCommissionStatmentDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetails1Completed As SelfBillCommissionStatmentDetails1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetailsAF1Completed As SelfBillCommissionStatmentDetailsAF1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetailsRePrintAF1Completed As SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetailsRePrintCompleted As SelfBillCommissionStatmentDetailsRePrintCompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentDetailsRePrint1Completed As SelfBillCommissionStatmentDetailsRePrint1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillCommissionStatmentElementDetailsRePrintCompleted As SelfBillCommissionStatmentElementDetailsRePrintCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSelfBillCompleted As SaveSelfBillCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSelfBillByteCompleted As SaveSelfBillByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSelfBillByte1Completed As SaveSelfBillByte1CompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillAutoContraListCompleted As SelfBillAutoContraListCompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillAutoSettleCompleted As SelfBillAutoSettleCompletedEventHandler
        
        '''<remarks/>
        Public Event SelfBillExportCompleted As SelfBillExportCompletedEventHandler
        
        '''<remarks/>
        Public Event AccountCodeSelectCompleted As AccountCodeSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event AccountCodeUpdateCompleted As AccountCodeUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event AccountTypeSelectCompleted As AccountTypeSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ListAdjustmentCategoryCompleted As ListAdjustmentCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ListAdjustmentCategoryForMatchCompleted As ListAdjustmentCategoryForMatchCompletedEventHandler
        
        '''<remarks/>
        Public Event AdjustmentCategorySelectCompleted As AdjustmentCategorySelectCompletedEventHandler
        
        '''<remarks/>
        Public Event AdjustmentCategoryUpdateCompleted As AdjustmentCategoryUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNotePendingListByteCompleted As SupplierCreditNotePendingListByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNotePendingListForManagerByteCompleted As SupplierCreditNotePendingListForManagerByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNotePendingListCompleted As SupplierCreditNotePendingListCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSelectCompleted As SupplierCreditNoteSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSaveCompleted As SupplierCreditNoteSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSearchCompleted As SupplierCreditNoteSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSearchWithTRNoCompleted As SupplierCreditNoteSearchWithTRNoCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSearchExportCompleted As SupplierCreditNoteSearchExportCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteSaveImportCompleted As SupplierCreditNoteSaveImportCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNoteReferenceValidationCompleted As SupplierCreditNoteReferenceValidationCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCreditNotePrintSelectCompleted As SupplierCreditNotePrintSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event MessageComposeSelect_SecureCompleted As MessageComposeSelect_SecureCompletedEventHandler
        
        '''<remarks/>
        Public Event MessageSearchSelectCompleted As MessageSearchSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event MessageReadSelectCompleted As MessageReadSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event MessageComposeUpdateCompleted As MessageComposeUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event MessageSearchUpdateCompleted As MessageSearchUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReturnSelectCompleted As DealerReturnSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReturnReceivedItemListCompleted As DealerReturnReceivedItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReturnListForManagerByteCompleted As DealerReturnListForManagerByteCompletedEventHandler
        
    End Class
    
End Namespace
