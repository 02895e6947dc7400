Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event SupplierCategoryListCompleted As SupplierCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event SupplierCategorySaveCompleted As SupplierCategorySaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactCommunicationSelectCompleted As ContactCommunicationSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactSelectCompleted As ContactSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactListCompleted As ContactListCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactSelectAllWithoutPrimaryContactCompleted As ContactSelectAllWithoutPrimaryContactCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactSelectAllCompleted As ContactSelectAllCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactUpdateCompleted As ContactUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactCommunicationForOwnerCompleted As ContactCommunicationForOwnerCompletedEventHandler
        
        '''<remarks/>
        Public Event ContactWithMarketingFalgsUpdateCompleted As ContactWithMarketingFalgsUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event CommunicationTypeListCompleted As CommunicationTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event FileFormatListCompleted As FileFormatListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCategoryListCompleted As CustomerCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCategorySaveCompleted As CustomerCategorySaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerReportCompleted As CustomerReportCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerOutstandingAmountDetailCompleted As CustomerOutstandingAmountDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event ExistingBankDetailsForCompleted As ExistingBankDetailsForCompletedEventHandler
        
        '''<remarks/>
        Public Event ListCustomerBankAccountCompleted As ListCustomerBankAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerBankAccountSaveCompleted As CustomerBankAccountSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListWithAccountSummaryCompleted As CustomerListWithAccountSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerOpportunitySelectCompleted As CustomerOpportunitySelectCompletedEventHandler
        
        '''<remarks/>
        Public Event AccountBalanceCompleted As AccountBalanceCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListCompleted As CustomerListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerList1Completed As CustomerList1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerListHeaderOnlyCompleted As CustomerListHeaderOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSaveCompleted As CustomerSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event EraseBulkCustomerDataCompleted As EraseBulkCustomerDataCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSavewithTransectionCompleted As CustomerSavewithTransectionCompletedEventHandler
        
        '''<remarks/>
        Public Event RetailCustomerSaveCompleted As RetailCustomerSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event RetailCustomerSaveOnceCompleted As RetailCustomerSaveOnceCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchCompleted As CustomerSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteAddressListwithDefualtCompleted As SiteAddressListwithDefualtCompletedEventHandler
        
        '''<remarks/>
        Public Event AgedDebtorReportSelectWithFCCompleted As AgedDebtorReportSelectWithFCCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAddressListCompleted As CustomerAddressListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAddressListCompressedCompleted As CustomerAddressListCompressedCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAddressListCompressed1Completed As CustomerAddressListCompressed1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAddressByteListCompleted As CustomerAddressByteListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAddressByteListForSaleCompleted As CustomerAddressByteListForSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerTypeListCompleted As CustomerTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerContactListCompleted As CustomerContactListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerContactListCompressedCompleted As CustomerContactListCompressedCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchSaleCompleted As CustomerSearchSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerListForSaleCompleted As DealerListForSaleCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerListForSale1Completed As DealerListForSale1CompletedEventHandler
        
        '''<remarks/>
        Public Event DealerSearchForDisplayCompleted As DealerSearchForDisplayCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerSearchWithVatNumberForDistributionCompleted As DealerSearchWithVatNumberForDistributionCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerSearchWithVatNumberForDisplayCompleted As DealerSearchWithVatNumberForDisplayCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchForDisplayWithEmailCompleted As CustomerSearchForDisplayWithEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchForDisplayCompleted As CustomerSearchForDisplayCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchForDisplay1Completed As CustomerSearchForDisplay1CompletedEventHandler
        
    End Class
    
End Namespace
