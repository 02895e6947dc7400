/*
 * Declares completion events on the partial wsMain SOAP client, one per remote operation. The
 * operations cover country price saves, sale order detail price updates, cash-back and kit-fund
 * data, and a tangible category list. Each event has its own handler delegate type, so subscribers
 * get arguments typed for that operation. Because the class is partial, these events belong to the
 * same client instance as the methods declared in its other parts.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        public event ProductPriceCountrySaveEffectiveFromNowCompletedEventHandler ProductPriceCountrySaveEffectiveFromNowCompleted;
        
        public event SaleOrderDetailPriceUpdateCompletedEventHandler SaleOrderDetailPriceUpdateCompleted;
        
        public event ProductPriceCountrySaveBySyncronizingCompletedEventHandler ProductPriceCountrySaveBySyncronizingCompleted;
        
        public event ProductCashBackSaveCompletedEventHandler ProductCashBackSaveCompleted;
        
        public event ProductKitFundListCompletedEventHandler ProductKitFundListCompleted;
        
        public event ProductKitFundSaveCompletedEventHandler ProductKitFundSaveCompleted;
        
        public event CustomerKitFundSummaryCompletedEventHandler CustomerKitFundSummaryCompleted;
        
        public event CustomerKitFundStatementCompletedEventHandler CustomerKitFundStatementCompleted;
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        


        public event ProductCategoryTangibleList1CompletedEventHandler ProductCategoryTangibleList1Completed;
    }
}
