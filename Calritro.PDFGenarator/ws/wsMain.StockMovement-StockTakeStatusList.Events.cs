#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Like every delegate field in this class it starts as null and holds a single multicast
        /// delegate combining all handlers currently added through the matching event, so any code
        /// that invokes it has to allow for null when nobody has subscribed.
        /// </summary>
        private StockMovementCompletedEventHandler StockMovementCompletedEvent;
        
        private MovementDetailsCompletedEventHandler MovementDetailsCompletedEvent;
        
        private NextMovementCompletedEventHandler NextMovementCompletedEvent;
        
        /// <summary>
        /// Fields with similar names, such as the resolved list and the resolved list info ones,
        /// are still separate, so a handler added through one event is never called through another
        /// event's field.
        /// </summary>
        private DiscrepancyResolvedListCompletedEventHandler DiscrepancyResolvedListCompletedEvent;
        
        private DiscrepancyResolvedDetailListCompletedEventHandler DiscrepancyResolvedDetailListCompletedEvent;
        
        private DiscrepancyResolveSaveCompletedEventHandler DiscrepancyResolveSaveCompletedEvent;
        
        private StockDiscrepancyListCompletedEventHandler StockDiscrepancyListCompletedEvent;
        
        private DiscrepancyResolvedListInfoCompletedEventHandler DiscrepancyResolvedListInfoCompletedEvent;
        
        private DiscrepancyResolvedDetailListInfoCompletedEventHandler DiscrepancyResolvedDetailListInfoCompletedEvent;
        
        private StockDiscrepancyListInfoCompletedEventHandler StockDiscrepancyListInfoCompletedEvent;
        
        private StockDiscrepancyDetailListCompletedEventHandler StockDiscrepancyDetailListCompletedEvent;
        
        private StockDiscrepancyDetailListInfoCompletedEventHandler StockDiscrepancyDetailListInfoCompletedEvent;
        
        private StockDiscrepancySaveCompletedEventHandler StockDiscrepancySaveCompletedEvent;
        
        private SaveTrackableItemsForDiscrepancyCompletedEventHandler SaveTrackableItemsForDiscrepancyCompletedEvent;
        
        private DiscrepancyResolveCompletedEventHandler DiscrepancyResolveCompletedEvent;
        
        private DiscrepancyResolveWithTrackableItemCompletedEventHandler DiscrepancyResolveWithTrackableItemCompletedEvent;
        
        /// <summary>
        /// The plain, Compressed and 1 variants of the trackable-item resolve event each keep their
        /// own field, so subscribing to one of them does not subscribe to the others.
        /// </summary>
        private DiscrepancyResolveWithTrackableItemCompressedCompletedEventHandler DiscrepancyResolveWithTrackableItemCompressedCompletedEvent;
        
        private DiscrepancyResolveWithTrackableItem1CompletedEventHandler DiscrepancyResolveWithTrackableItem1CompletedEvent;
        
        private StockTakeListForBindStockTakeCompletedEventHandler StockTakeListForBindStockTakeCompletedEvent;
        
        private SaveBlindStockTakeCompletedEventHandler SaveBlindStockTakeCompletedEvent;
        
        private BlindStockTakeSearchCompletedEventHandler BlindStockTakeSearchCompletedEvent;
        
        private CompleteBlindStockTakeCompletedEventHandler CompleteBlindStockTakeCompletedEvent;
        
        private GenerateDiscrepanciesCompletedEventHandler GenerateDiscrepanciesCompletedEvent;
        
        private GetScanedItemForBlindStockTakeCompletedEventHandler GetScanedItemForBlindStockTakeCompletedEvent;
        
        /// <summary>
        /// Last of the twenty-five fields; each field is paired with exactly one event below, so
        /// adding an event means adding both a field and a matching add and remove body that name
        /// it.
        /// </summary>
        private StockTakeStatusListCompletedEventHandler StockTakeStatusListCompletedEvent;
        
        /// <summary>
        /// The add accessor uses +=, which builds a new combined delegate and stores it back in the
        /// field; adding the same handler twice puts it in the list twice, so it runs twice per
        /// invocation. Example: after adding A, then B, then A, the list is A, B, A.
        /// </summary>
        public event StockMovementCompletedEventHandler StockMovementCompleted {
            add { StockMovementCompletedEvent += value; }
            // The remove accessor uses -=, which takes out the last occurrence of a matching
            // handler: removing A from A, B, A leaves A, B. Removing a handler that was never
            // added leaves the field unchanged, and removing the only handler sets the field back
            // to null.
            remove { StockMovementCompletedEvent -= value; }
        }
        
        /// <summary>
        /// Same add and remove pattern as the event above; the same duplicate, order and null rules
        /// hold for every event in this class.
        /// </summary>
        public event MovementDetailsCompletedEventHandler MovementDetailsCompleted {
            add { MovementDetailsCompletedEvent += value; }
            remove { MovementDetailsCompletedEvent -= value; }
        }
        
        public event NextMovementCompletedEventHandler NextMovementCompleted {
            add { NextMovementCompletedEvent += value; }
            remove { NextMovementCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolvedListCompletedEventHandler DiscrepancyResolvedListCompleted {
            add { DiscrepancyResolvedListCompletedEvent += value; }
            remove { DiscrepancyResolvedListCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolvedDetailListCompletedEventHandler DiscrepancyResolvedDetailListCompleted {
            add { DiscrepancyResolvedDetailListCompletedEvent += value; }
            remove { DiscrepancyResolvedDetailListCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolveSaveCompletedEventHandler DiscrepancyResolveSaveCompleted {
            add { DiscrepancyResolveSaveCompletedEvent += value; }
            remove { DiscrepancyResolveSaveCompletedEvent -= value; }
        }
        
        public event StockDiscrepancyListCompletedEventHandler StockDiscrepancyListCompleted {
            add { StockDiscrepancyListCompletedEvent += value; }
            remove { StockDiscrepancyListCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolvedListInfoCompletedEventHandler DiscrepancyResolvedListInfoCompleted {
            add { DiscrepancyResolvedListInfoCompletedEvent += value; }
            remove { DiscrepancyResolvedListInfoCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolvedDetailListInfoCompletedEventHandler DiscrepancyResolvedDetailListInfoCompleted {
            add { DiscrepancyResolvedDetailListInfoCompletedEvent += value; }
            remove { DiscrepancyResolvedDetailListInfoCompletedEvent -= value; }
        }
        
        public event StockDiscrepancyListInfoCompletedEventHandler StockDiscrepancyListInfoCompleted {
            add { StockDiscrepancyListInfoCompletedEvent += value; }
            remove { StockDiscrepancyListInfoCompletedEvent -= value; }
        }
        
        /// <summary>
        /// The detail list event and its info counterpart in the next event are distinct, each
        /// backed by its own field.
        /// </summary>
        public event StockDiscrepancyDetailListCompletedEventHandler StockDiscrepancyDetailListCompleted {
            add { StockDiscrepancyDetailListCompletedEvent += value; }
            remove { StockDiscrepancyDetailListCompletedEvent -= value; }
        }
        
        public event StockDiscrepancyDetailListInfoCompletedEventHandler StockDiscrepancyDetailListInfoCompleted {
            add { StockDiscrepancyDetailListInfoCompletedEvent += value; }
            remove { StockDiscrepancyDetailListInfoCompletedEvent -= value; }
        }
        
        public event StockDiscrepancySaveCompletedEventHandler StockDiscrepancySaveCompleted {
            add { StockDiscrepancySaveCompletedEvent += value; }
            remove { StockDiscrepancySaveCompletedEvent -= value; }
        }
        
        public event SaveTrackableItemsForDiscrepancyCompletedEventHandler SaveTrackableItemsForDiscrepancyCompleted {
            add { SaveTrackableItemsForDiscrepancyCompletedEvent += value; }
            remove { SaveTrackableItemsForDiscrepancyCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolveCompletedEventHandler DiscrepancyResolveCompleted {
            add { DiscrepancyResolveCompletedEvent += value; }
            remove { DiscrepancyResolveCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolveWithTrackableItemCompletedEventHandler DiscrepancyResolveWithTrackableItemCompleted {
            add { DiscrepancyResolveWithTrackableItemCompletedEvent += value; }
            remove { DiscrepancyResolveWithTrackableItemCompletedEvent -= value; }
        }
        
        /// <summary>
        /// Adds and removes handlers only on the Compressed variant's field, not on the field of
        /// the uncompressed event above.
        /// </summary>
        public event DiscrepancyResolveWithTrackableItemCompressedCompletedEventHandler DiscrepancyResolveWithTrackableItemCompressedCompleted {
            add { DiscrepancyResolveWithTrackableItemCompressedCompletedEvent += value; }
            remove { DiscrepancyResolveWithTrackableItemCompressedCompletedEvent -= value; }
        }
        
        public event DiscrepancyResolveWithTrackableItem1CompletedEventHandler DiscrepancyResolveWithTrackableItem1Completed {
            add { DiscrepancyResolveWithTrackableItem1CompletedEvent += value; }
            remove { DiscrepancyResolveWithTrackableItem1CompletedEvent -= value; }
        }
        
        public event StockTakeListForBindStockTakeCompletedEventHandler StockTakeListForBindStockTakeCompleted {
            add { StockTakeListForBindStockTakeCompletedEvent += value; }
            remove { StockTakeListForBindStockTakeCompletedEvent -= value; }
        }
        
        public event SaveBlindStockTakeCompletedEventHandler SaveBlindStockTakeCompleted {
            add { SaveBlindStockTakeCompletedEvent += value; }
            remove { SaveBlindStockTakeCompletedEvent -= value; }
        }
        
        public event BlindStockTakeSearchCompletedEventHandler BlindStockTakeSearchCompleted {
            add { BlindStockTakeSearchCompletedEvent += value; }
            remove { BlindStockTakeSearchCompletedEvent -= value; }
        }
        
        public event CompleteBlindStockTakeCompletedEventHandler CompleteBlindStockTakeCompleted {
            add { CompleteBlindStockTakeCompletedEvent += value; }
            remove { CompleteBlindStockTakeCompletedEvent -= value; }
        }
        
        public event GenerateDiscrepanciesCompletedEventHandler GenerateDiscrepanciesCompleted {
            add { GenerateDiscrepanciesCompletedEvent += value; }
            remove { GenerateDiscrepanciesCompletedEvent -= value; }
        }
        
        public event GetScanedItemForBlindStockTakeCompletedEventHandler GetScanedItemForBlindStockTakeCompleted {
            add { GetScanedItemForBlindStockTakeCompletedEvent += value; }
            remove { GetScanedItemForBlindStockTakeCompletedEvent -= value; }
        }
        
        /// <summary>
        /// Final event, backed by StockTakeStatusListCompletedEvent; as with the others, -= only
        /// finds a handler when given a delegate with the same target and method as the one added,
        /// so removing with a differently built delegate leaves the original subscribed.
        /// </summary>
        public event StockTakeStatusListCompletedEventHandler StockTakeStatusListCompleted {
            add { StockTakeStatusListCompletedEvent += value; }
            remove { StockTakeStatusListCompletedEvent -= value; }
        }
    }
}

#pragma warning restore 1591
