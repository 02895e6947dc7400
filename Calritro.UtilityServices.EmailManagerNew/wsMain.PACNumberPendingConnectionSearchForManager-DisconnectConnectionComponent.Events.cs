#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// A field-like event: its delegate stays null until a handler is added with +=, and
        /// several handlers combine into one multicast delegate called in the order they were
        /// added.
        /// </summary>
        public event PACNumberPendingConnectionSearchForManagerCompletedEventHandler PACNumberPendingConnectionSearchForManagerCompleted;
        
        public event CreditCheckPendingConnectionSearchForManagerCompletedEventHandler CreditCheckPendingConnectionSearchForManagerCompleted;
        
        public event ConnectionPendingConnectionSearchForManagerCompletedEventHandler ConnectionPendingConnectionSearchForManagerCompleted;
        
        public event SearchConnectionsCompletedEventHandler SearchConnectionsCompleted;
        
        public event DealerConnectionSearchWithEmployeeCompletedEventHandler DealerConnectionSearchWithEmployeeCompleted;
        
        public event DealerConnectionSearchCompletedEventHandler DealerConnectionSearchCompleted;
        
        public event ConnectionComponentCommissionListCompletedEventHandler ConnectionComponentCommissionListCompleted;
        
        public event ConnectionComponentCommissionListForComponentCompletedEventHandler ConnectionComponentCommissionListForComponentCompleted;
        
        public event ListConnectionDetailCompletedEventHandler ListConnectionDetailCompleted;
        
        public event SaveConnectionOnlyCompletedEventHandler SaveConnectionOnlyCompleted;
        
        public event ReconnectConnectionCompletedEventHandler ReconnectConnectionCompleted;
        
        public event CallConnectionCommissionCalculationCompletedEventHandler CallConnectionCommissionCalculationCompleted;
        
        public event PenetrationReportCompletedEventHandler PenetrationReportCompleted;
        
        public event ConnectionProofApplicationPrintSelectCompletedEventHandler ConnectionProofApplicationPrintSelectCompleted;
        
        public event ConnectionProofApplicationPrintSelectByDespatchCompletedEventHandler ConnectionProofApplicationPrintSelectByDespatchCompleted;
        
        public event ConnectionPerformanceReportCompletedEventHandler ConnectionPerformanceReportCompleted;
        
        public event NettConnectionReportCompletedEventHandler NettConnectionReportCompleted;
        
        public event ConnectionAnalysisReportCompletedEventHandler ConnectionAnalysisReportCompleted;
        
        public event ConnectionRenewalReportCompletedEventHandler ConnectionRenewalReportCompleted;
        
        /// <summary>
        /// This list event and the customer and connection-ID variants below are separate, so a
        /// handler on one does not receive completions for the others.
        /// </summary>
        public event ConnectionListCompletedEventHandler ConnectionListCompleted;
        
        public event ConnectionListForCustomerCompletedEventHandler ConnectionListForCustomerCompleted;
        
        public event ConnectionListByConnectionIDCompletedEventHandler ConnectionListByConnectionIDCompleted;
        
        public event ConnectionComponentListCompletedEventHandler ConnectionComponentListCompleted;
        
        public event ConnectionDisconnectCompletedEventHandler ConnectionDisconnectCompleted;
        
        /// <summary>
        /// Separate from ConnectionDisconnectCompleted above, so subscribe to both if both outcomes
        /// matter.
        /// </summary>
        public event DisconnectConnectionComponentCompletedEventHandler DisconnectConnectionComponentCompleted;
    }
}

#pragma warning restore 1591
