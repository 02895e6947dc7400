namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        public event ProductPriceCountrySaveEffectiveFromNowCompletedEventHandler ProductPriceCountrySaveEffectiveFromNowCompleted;
        
        public event SaleOrderDetailPriceUpdateCompletedEventHandler SaleOrderDetailPriceUpdateCompleted;
        
        public event ProductPriceCountrySaveBySyncronizingCompletedEventHandler ProductPriceCountrySaveBySyncronizingCompleted;
        
        public event ProductCashBackSaveCompletedEventHandler ProductCashBackSaveCompleted;
        
        public event ProductKitFundListCompletedEventHandler ProductKitFundListCompleted;
        
        public event ProductKitFundSaveCompletedEventHandler ProductKitFundSaveCompleted;
        
        public event CustomerKitFundSummaryCompletedEventHandler CustomerKitFundSummaryCompleted;
        
        public event CustomerKitFundStatementCompletedEventHandler CustomerKitFundStatementCompleted;
        
        public event KitFundCreditNoteSaveCompletedEventHandler KitFundCreditNoteSaveCompleted;
        
        public event ProductCashBackSaveBySyncronizingCompletedEventHandler ProductCashBackSaveBySyncronizingCompleted;
        
        public event ProductSupplierListForSynchronizingCompletedEventHandler ProductSupplierListForSynchronizingCompleted;
        
        public event ProductSupplierListCompletedEventHandler ProductSupplierListCompleted;
        
        public event ProductSupplierListAltCompletedEventHandler ProductSupplierListAltCompleted;
        
        public event ProductSupplierSearchCompletedEventHandler ProductSupplierSearchCompleted;
        
        public event ListProductwithProductSupplierCompletedEventHandler ListProductwithProductSupplierCompleted;
        
        public event ListSuppliersWithSuppliedProductCompletedEventHandler ListSuppliersWithSuppliedProductCompleted;
        
        public event ProductCommissionBySupplierListCompletedEventHandler ProductCommissionBySupplierListCompleted;
        
        public event ProductClassTrackingListCompletedEventHandler ProductClassTrackingListCompleted;
        
        public event ProductClassTrackingListForClassCompletedEventHandler ProductClassTrackingListForClassCompleted;
        
        public event ProductPriceCommissionCashBackListCompletedEventHandler ProductPriceCommissionCashBackListCompleted;
        
        public event ProductCategoryListCompletedEventHandler ProductCategoryListCompleted;
        
        public event ProductCategoryListforTransferCompletedEventHandler ProductCategoryListforTransferCompleted;
        
        public event ProductCategoryListForSupplier_NetworkCompletedEventHandler ProductCategoryListForSupplier_NetworkCompleted;

        public event ProductCategoryTangibleListCompletedEventHandler ProductCategoryTangibleListCompleted;

        public event ProductCategoryTangibleList1CompletedEventHandler ProductCategoryTangibleList1Completed;
    }
}
