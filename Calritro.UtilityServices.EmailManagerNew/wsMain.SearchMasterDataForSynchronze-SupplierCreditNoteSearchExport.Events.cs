#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event SearchMasterDataForSynchronzeCompletedEventHandler SearchMasterDataForSynchronzeCompleted;

        /// <remarks/>
        public event UpdateSaleOrderSupplierResponseCompletedEventHandler UpdateSaleOrderSupplierResponseCompleted;

        /// <remarks/>
        public event SupplierRespondStatusListCompletedEventHandler SupplierRespondStatusListCompleted;

        /// <remarks/>
        public event ReturnRejectUpdateCompletedEventHandler ReturnRejectUpdateCompleted;

        /// <remarks/>
        public event SaveSelfBillCompletedEventHandler SaveSelfBillCompleted;

        /// <remarks/>
        public event SaveSelfBillByteCompletedEventHandler SaveSelfBillByteCompleted;

        /// <remarks/>
        public event SaveSelfBillByte1CompletedEventHandler SaveSelfBillByte1Completed;

        /// <remarks/>
        public event SelfBillAutoContraListCompletedEventHandler SelfBillAutoContraListCompleted;

        /// <remarks/>
        public event SelfBillAutoSettleCompletedEventHandler SelfBillAutoSettleCompleted;

        /// <remarks/>
        public event SelfBillExportCompletedEventHandler SelfBillExportCompleted;

        /// <remarks/>
        public event AccountCodeSelectCompletedEventHandler AccountCodeSelectCompleted;

        /// <remarks/>
        public event AccountCodeUpdateCompletedEventHandler AccountCodeUpdateCompleted;

        /// <remarks/>
        public event AccountTypeSelectCompletedEventHandler AccountTypeSelectCompleted;

        /// <remarks/>
        public event ListAdjustmentCategoryCompletedEventHandler ListAdjustmentCategoryCompleted;

        /// <remarks/>
        public event ListAdjustmentCategoryForMatchCompletedEventHandler ListAdjustmentCategoryForMatchCompleted;

        /// <remarks/>
        public event AdjustmentCategorySelectCompletedEventHandler AdjustmentCategorySelectCompleted;

        /// <remarks/>
        public event AdjustmentCategoryUpdateCompletedEventHandler AdjustmentCategoryUpdateCompleted;

        /// <remarks/>
        public event SupplierCreditNotePendingListByteCompletedEventHandler SupplierCreditNotePendingListByteCompleted;

        /// <remarks/>
        public event SupplierCreditNotePendingListForManagerByteCompletedEventHandler SupplierCreditNotePendingListForManagerByteCompleted;

        /// <remarks/>
        public event SupplierCreditNotePendingListCompletedEventHandler SupplierCreditNotePendingListCompleted;

        /// <remarks/>
        public event SupplierCreditNoteSelectCompletedEventHandler SupplierCreditNoteSelectCompleted;

        /// <remarks/>
        public event SupplierCreditNoteSaveCompletedEventHandler SupplierCreditNoteSaveCompleted;

        /// <remarks/>
        public event SupplierCreditNoteSearchCompletedEventHandler SupplierCreditNoteSearchCompleted;

        /// <remarks/>
        public event SupplierCreditNoteSearchWithTRNoCompletedEventHandler SupplierCreditNoteSearchWithTRNoCompleted;

        /// <remarks/>
        public event SupplierCreditNoteSearchExportCompletedEventHandler SupplierCreditNoteSearchExportCompleted;
    }
}

#pragma warning restore 1591
