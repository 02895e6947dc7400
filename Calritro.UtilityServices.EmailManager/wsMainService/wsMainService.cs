namespace Calritro.UtilityServices.EmailManager.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using Calritro.UtilityServices.EmailManager;


    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.81.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event CheckIsRemovableForDeallocationCompletedEventHandler CheckIsRemovableForDeallocationCompleted;
        
        /// <remarks/>
        public event GetGRNReportCompletedEventHandler GetGRNReportCompleted;
        
        /// <remarks/>
        public event GetStockWriteOffReportDetailsCompletedEventHandler GetStockWriteOffReportDetailsCompleted;

        /// <remarks/>
        public event GetGRNSupplierInvoiceCompletedEventHandler GetGRNSupplierInvoiceCompleted;

        /// <remarks/>
        public event DespatchlistForGRNCompletedEventHandler DespatchlistForGRNCompleted;
        
        /// <remarks/>
        public event DespatchProductListforGRNCompletedEventHandler DespatchProductListforGRNCompleted;
        
        /// <remarks/>
        public event InternalGRNSaveCompletedEventHandler InternalGRNSaveCompleted;
        
        /// <remarks/>
        public event DespatchReceivedproductListCompletedEventHandler DespatchReceivedproductListCompleted;
        
        /// <remarks/>
        public event OutstandingDeliveriesSearchCompletedEventHandler OutstandingDeliveriesSearchCompleted;
        
        /// <remarks/>
        public event GRNOutstandingCheckCompletedEventHandler GRNOutstandingCheckCompleted;
        
        /// <remarks/>
        public event TrackableItemListForIDListCompletedEventHandler TrackableItemListForIDListCompleted;
        
        /// <remarks/>
        public event PickTrackableItemCompletedEventHandler PickTrackableItemCompleted;
        
        /// <remarks/>
        public event TrackableItemListForGRNCompletedEventHandler TrackableItemListForGRNCompleted;
        
        /// <remarks/>
        public event TrackableNumberListCompletedEventHandler TrackableNumberListCompleted;
        
        /// <remarks/>
        public event TrackableNumberList1CompletedEventHandler TrackableNumberList1Completed;
        
        /// <remarks/>
        public event TrackableNumberListForNoCompletedEventHandler TrackableNumberListForNoCompleted;
        
        /// <remarks/>
        public event ListTrackableNumberforEditCompletedEventHandler ListTrackableNumberforEditCompleted;
        
        /// <remarks/>
        public event TrackableNumberEditCompletedEventHandler TrackableNumberEditCompleted;
        
        /// <remarks/>
        public event TrackableNumberUpdateCompletedEventHandler TrackableNumberUpdateCompleted;
        
        /// <remarks/>
        public event CheckTrackableNumberCompletedEventHandler CheckTrackableNumberCompleted;
        
        /// <remarks/>
        public event IsTrackableNumberExistCompletedEventHandler IsTrackableNumberExistCompleted;
        
        /// <remarks/>
        public event TrackableNumberValidationForGRNFileImportCompletedEventHandler TrackableNumberValidationForGRNFileImportCompleted;
        
        /// <remarks/>
        public event TrackableNumberValidationForGRNFileImport1CompletedEventHandler TrackableNumberValidationForGRNFileImport1Completed;
        
        /// <remarks/>
        public event TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler TrackableNumberValidationForGRNFileImportWithSaveCompleted;
        
        /// <remarks/>
        public event TrackableNumberValidationForGRNCompletedEventHandler TrackableNumberValidationForGRNCompleted;

        /// <remarks/>
        public event ListTrackableNumberForSaleOrderCompletedEventHandler ListTrackableNumberForSaleOrderCompleted;
    }
}
