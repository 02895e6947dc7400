namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{

	public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol
	{
		/// <remarks/>
		public event CreditCheckStatusListCompletedEventHandler CreditCheckStatusListCompleted;

		/// <remarks/>
		public event GetPropositionIDCompletedEventHandler GetPropositionIDCompleted;

		/// <remarks/>
		public event GetDeviceorTariffIDCompletedEventHandler GetDeviceorTariffIDCompleted;

		/// <remarks/>
		public event Get3IDsCompletedEventHandler Get3IDsCompleted;

		/// <remarks/>
		public event SynchronisingIDCompletedEventHandler SynchronisingIDCompleted;

		/// <remarks/>
		public event ProductSynchronizingCompletedEventHandler ProductSynchronizingCompleted;

		/// <remarks/>
		public event ConnectionSearchCompletedEventHandler ConnectionSearchCompleted;

		/// <remarks/>
		public event ConnectionSearchWithEmployeeCompletedEventHandler ConnectionSearchWithEmployeeCompleted;

		/// <remarks/>
		public event ConnectionViewSearchWithEmployeeCompletedEventHandler ConnectionViewSearchWithEmployeeCompleted;

		/// <remarks/>
		public event SuspendedConnectionListByteCompletedEventHandler SuspendedConnectionListByteCompleted;

		/// <remarks/>
		public event BackorderProductsListCompletedEventHandler BackorderProductsListCompleted;

		/// <remarks/>
		public event SuspendedConnectionListCompletedEventHandler SuspendedConnectionListCompleted;

		/// <remarks/>
		public event ReconciliationExpectedPaidCompletedEventHandler ReconciliationExpectedPaidCompleted;

		/// <remarks/>
		public event ReconciliationFullyPaidCompletedEventHandler ReconciliationFullyPaidCompleted;

		/// <remarks/>
		public event ReconciliationMarkUnderPaidCompletedEventHandler ReconciliationMarkUnderPaidCompleted;

		/// <remarks/>
		public event ReconciliationConnectionListCompletedEventHandler ReconciliationConnectionListCompleted;

		/// <remarks/>
		public event ReconciliationPaymentElementDetailListCompletedEventHandler ReconciliationPaymentElementDetailListCompleted;

		/// <remarks/>
		public event ReconciliationPaymentElementDetailListForDisplayCompletedEventHandler ReconciliationPaymentElementDetailListForDisplayCompleted;

		/// <remarks/>
		public event ReconciliationConnectionDetailListCompletedEventHandler ReconciliationConnectionDetailListCompleted;

		/// <remarks/>
		public event CommissionReconciliationSaveCompletedEventHandler CommissionReconciliationSaveCompleted;

		/// <remarks/>
		public event ReconciliationPaymentAmtAdjustedCompletedEventHandler ReconciliationPaymentAmtAdjustedCompleted;

		/// <remarks/>
		public event ReconciliationResolveDisputesCompletedEventHandler ReconciliationResolveDisputesCompleted;

		/// <remarks/>
		public event ReconciliationResolveUnrecognisedPaymentsCompletedEventHandler ReconciliationResolveUnrecognisedPaymentsCompleted;

		/// <remarks/>
		public event ReconciliationResolveUnrecognisedPaymentCompletedEventHandler ReconciliationResolveUnrecognisedPaymentCompleted;

		/// <remarks/>
		public event ReconciliationMarkEnqWithNetworkCompletedEventHandler ReconciliationMarkEnqWithNetworkCompleted;
	}
}
