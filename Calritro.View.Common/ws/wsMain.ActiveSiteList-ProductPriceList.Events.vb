Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event ActiveSiteListCompleted As ActiveSiteListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteListCompleted As SiteListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteIntegrationListCompleted As SiteIntegrationListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteDefultListCompleted As SiteDefultListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelListCompleted As SiteChannelListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelList1Completed As SiteChannelList1CompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelSaveCompleted As SiteChannelSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckSiteNameCompleted As CheckSiteNameCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteDataCompleted As SiteDataCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteSaveCompleted As SiteSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteDetailSaveCompleted As SiteDetailSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event LocationDeleteValidateCompleted As LocationDeleteValidateCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteTypeCompleted As SiteTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteSearchCompleted As SiteSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLocationListCompleted As SiteLocationListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLocationList1Completed As SiteLocationList1CompletedEventHandler
        
        '''<remarks/>
        Public Event SiteLocationSaveCompleted As SiteLocationSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteVatRegistrationNumberCompleted As SiteVatRegistrationNumberCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelTargetListCompleted As SiteChannelTargetListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelTargetListWithSiteNamesCompleted As SiteChannelTargetListWithSiteNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteChannelTargetSaveCompleted As SiteChannelTargetSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteTargetListCompleted As SiteTargetListCompletedEventHandler
        
        '''<remarks/>
        Public Event SiteTargetSaveCompleted As SiteTargetSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event WorkigDayListCompleted As WorkigDayListCompletedEventHandler
        
        '''<remarks/>
        Public Event TargetSaveCompleted As TargetSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event DashBoardListCompleted As DashBoardListCompletedEventHandler
        
        '''<remarks/>
        Public Event EmployeePerformanceCompleted As EmployeePerformanceCompletedEventHandler
        
        '''<remarks/>
        Public Event StageListCompleted As StageListCompletedEventHandler
        
        '''<remarks/>
        Public Event ChannelListCompleted As ChannelListCompletedEventHandler
        
        '''<remarks/>
        Public Event ChannelSaveCompleted As ChannelSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ChannelTermsAndConditionSaveCompleted As ChannelTermsAndConditionSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event DocumentPrintLoadDataCompleted As DocumentPrintLoadDataCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDispatchesDocumentPrintingUpdateCompleted As SaleDispatchesDocumentPrintingUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchDetailConfirmationListCompleted As DespatchDetailConfirmationListCompletedEventHandler
        
        '''<remarks/>
        Public Event OrderDespatchConfirmationUpdateCompleted As OrderDespatchConfirmationUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateDespatchTrakingNoCompleted As UpdateDespatchTrakingNoCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchMethodListCompleted As DespatchMethodListCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchMethodSaveCompleted As DespatchMethodSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchStatusUpdateCompleted As DespatchStatusUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event DespatchStatusUpdate1Completed As DespatchStatusUpdate1CompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerDeliveryStatusListCompleted As CustomerDeliveryStatusListCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoDespatchCompleted As AutoDespatchCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenuCompleted As GetMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenuDataSetCompleted As GetMenuDataSetCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenu1Completed As GetMenu1CompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListCompleted As ProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSiteContainerListCompleted As ProductSiteContainerListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductByTypeListCompleted As ProductByTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductByTypeListForNetworkCompleted As ProductByTypeListForNetworkCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductByTypeByteListCompleted As ProductByTypeByteListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductPriceListCompleted As ProductPriceListCompletedEventHandler
        
    End Class
    
End Namespace
