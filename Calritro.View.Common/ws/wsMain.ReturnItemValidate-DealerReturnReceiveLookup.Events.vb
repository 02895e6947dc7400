Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
	
	Partial Public Class wsMain
		Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
		
		'''<remarks/>
		Public Event ReturnItemValidateCompleted As ReturnItemValidateCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnStatusListCompleted As HeadOfficeReturnStatusListCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnReasonListCompleted As HeadOfficeReturnReasonListCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnSearchCompleted As HeadOfficeReturnSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnAdvancedSearchCompleted As HeadOfficeReturnAdvancedSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event UpdateReceivingStatusCompleted As UpdateReceivingStatusCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnSelectCompleted As HeadOfficeReturnSelectCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnUpdateCompleted As HeadOfficeReturnUpdateCompletedEventHandler
		
		'''<remarks/>
		Public Event HeadOfficeReturnDetailProductSearchCompleted As HeadOfficeReturnDetailProductSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNStatusListCompleted As StockReturnGRNStatusListCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNReasonListCompleted As StockReturnGRNReasonListCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnOutstandingSearchCompleted As StockReturnOutstandingSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNSearchCompleted As StockReturnGRNSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNAdvancedSearchCompleted As StockReturnGRNAdvancedSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNSelectCompleted As StockReturnGRNSelectCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNUpdateCompleted As StockReturnGRNUpdateCompletedEventHandler
		
		'''<remarks/>
		Public Event StockReturnGRNDetailProductSearchCompleted As StockReturnGRNDetailProductSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event LoginLookupListCompleted As LoginLookupListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleInitialDataListCompleted As SaleInitialDataListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleProductDataByteListCompleted As SaleProductDataByteListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleInitialDataByteListCompleted As SaleInitialDataByteListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataListForRetailReturnCompleted As SaleOrderDataListForRetailReturnCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataByteListCompleted As SaleOrderDataByteListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataListCompleted As SaleOrderDataListCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataListForB2BConnectingCompleted As SaleOrderDataListForB2BConnectingCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataByteList1Completed As SaleOrderDataByteList1CompletedEventHandler
		
		'''<remarks/>
		Public Event SaleOrderDataList1Completed As SaleOrderDataList1CompletedEventHandler
		
		'''<remarks/>
		Public Event InitialisationRetailListCompleted As InitialisationRetailListCompletedEventHandler
		
		'''<remarks/>
		Public Event InitialisationRetailPrimaryListCompleted As InitialisationRetailPrimaryListCompletedEventHandler
		
		'''<remarks/>
		Public Event InitialisationRetailPrimaryByteListCompleted As InitialisationRetailPrimaryByteListCompletedEventHandler
		
		'''<remarks/>
		Public Event InitialisationRetailSecondaryListCompleted As InitialisationRetailSecondaryListCompletedEventHandler
		
		'''<remarks/>
		Public Event DisconnectConnectionComponentCompleted As DisconnectConnectionComponentCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionDateChangeCompleted As ConnectionDateChangeCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionViewListCompleted As ConnectionViewListCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionViewSearchCompleted As ConnectionViewSearchCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionViewHistoryCompleted As ConnectionViewHistoryCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionExportLoadLookupsCompleted As ConnectionExportLoadLookupsCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionDetailsForExportingCompleted As ConnectionDetailsForExportingCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionComponentDetailsForExportingCompleted As ConnectionComponentDetailsForExportingCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionUpdateExportedFlagCompleted As ConnectionUpdateExportedFlagCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionDetailsForDirectExportingCompleted As ConnectionDetailsForDirectExportingCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionSearchForConnectAfterDispatchCompleteCompleted As ConnectionSearchForConnectAfterDispatchCompleteCompletedEventHandler
		
		'''<remarks/>
		Public Event ConnectionSearchForConnectWhenDispatchingCompleted As ConnectionSearchForConnectWhenDispatchingCompletedEventHandler
		
		'''<remarks/>
		Public Event GetSamePhoneNumberInActiveConnectionsCompleted As GetSamePhoneNumberInActiveConnectionsCompletedEventHandler
		
		'''<remarks/>
		Public Event GetConnectionStatusListCompleted As GetConnectionStatusListCompletedEventHandler
		
		'''<remarks/>
		Public Event TempProductIDInsertCompleted As TempProductIDInsertCompletedEventHandler
		
		'''<remarks/>
		Public Event SaleReturnSearchByInvoiceRefForRetailCompleted As SaleReturnSearchByInvoiceRefForRetailCompletedEventHandler
		
		'''<remarks/>
		Public Event DealerReturnReceiveLookupCompleted As DealerReturnReceiveLookupCompletedEventHandler
		
	End Class
	
End Namespace
