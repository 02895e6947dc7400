/*
 * Declares twenty-seven completion events on the partial wsMain SOAP client class, each backed by
 * a private delegate field and given explicit add and remove accessors. Each accessor reads the
 * field, builds a new delegate with Delegate.Combine or Delegate.Remove, and publishes it with
 * Interlocked.CompareExchange, retrying until no other thread changed the field in between.
 * Concurrent subscribers and unsubscribers therefore never lose each other's updates, and no lock
 * is taken. Each field holds the whole invocation list and is null while its event has no
 * handlers. Nothing in this file raises the events.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing list for StockTakeStatusListCompleted: null with no subscribers, otherwise the
        /// combined delegate, and changed only by the CompareExchange loops in that event's
        /// accessors.
        /// </summary>
        private StockTakeStatusListCompletedEventHandler StockTakeStatusListCompletedEvent;
        
        /// <summary>
        /// Holds BlindStockTakeExportListCompleted's handlers; each add or remove replaces this
        /// reference with a new delegate instead of editing it.
        /// </summary>
        private BlindStockTakeExportListCompletedEventHandler BlindStockTakeExportListCompletedEvent;
        
        /// <summary>
        /// Subscriber list behind PendingStockTakeListCompleted, null until the first add succeeds.
        /// </summary>
        private PendingStockTakeListCompletedEventHandler PendingStockTakeListCompletedEvent;
        
        /// <summary>
        /// Handlers for StockTakeFileImportDetailSaveCompleted; it is private, so outside code
        /// reaches it only through the event's add and remove.
        /// </summary>
        private StockTakeFileImportDetailSaveCompletedEventHandler StockTakeFileImportDetailSaveCompletedEvent;
        
        /// <summary>
        /// Combined handlers of StockDetailForProductCompleted; it returns to null after its last
        /// handler is removed.
        /// </summary>
        private StockDetailForProductCompletedEventHandler StockDetailForProductCompletedEvent;
        
        /// <summary>
        /// Backing delegate for ListStockTakingReportCompleted, kept apart from the similarly named
        /// ListStockTakesCompleted list.
        /// </summary>
        private ListStockTakingReportCompletedEventHandler ListStockTakingReportCompletedEvent;
        
        /// <summary>
        /// Invocation list for ListStockTakesCompleted; a handler added twice is stored twice here.
        /// </summary>
        private ListStockTakesCompletedEventHandler ListStockTakesCompletedEvent;
        
        /// <summary>
        /// Holds LatestStockTakeListCompleted's subscribers in the order in which their adds
        /// succeeded.
        /// </summary>
        private LatestStockTakeListCompletedEventHandler LatestStockTakeListCompletedEvent;
        
        /// <summary>
        /// Handler list for SaveStockTakeCompleted, swapped atomically by its accessors.
        /// </summary>
        private SaveStockTakeCompletedEventHandler SaveStockTakeCompletedEvent;
        
        /// <summary>
        /// Subscriber list for StockTransferStatusTypeListCompleted; null means no handlers.
        /// </summary>
        private StockTransferStatusTypeListCompletedEventHandler StockTransferStatusTypeListCompletedEvent;
        
        /// <summary>
        /// Backing field of TransactionTypeListCompleted, replaced whole on every successful add or
        /// remove.
        /// </summary>
        private TransactionTypeListCompletedEventHandler TransactionTypeListCompletedEvent;
        
        /// <summary>
        /// Handlers for InternalTransferProductListCompleted; read without a lock at the start of
        /// each accessor.
        /// </summary>
        private InternalTransferProductListCompletedEventHandler InternalTransferProductListCompletedEvent;
        
        /// <summary>
        /// Invocation list behind StockTransferSearchCompleted.
        /// </summary>
        private StockTransferSearchCompletedEventHandler StockTransferSearchCompletedEvent;
        
        /// <summary>
        /// Subscribers to GoodsInTransitReportCompleted; every write goes through CompareExchange.
        /// </summary>
        private GoodsInTransitReportCompletedEventHandler GoodsInTransitReportCompletedEvent;
        
        /// <summary>
        /// Backing list for RptStockTransferListCompleted.
        /// </summary>
        private RptStockTransferListCompletedEventHandler RptStockTransferListCompletedEvent;
        
        /// <summary>
        /// Handler list of StockTransferSelectCompleted, null while nothing is subscribed.
        /// </summary>
        private StockTransferSelectCompletedEventHandler StockTransferSelectCompletedEvent;
        
        /// <summary>
        /// Holds StockTransferUpdateCompleted's handlers as one immutable delegate.
        /// </summary>
        private StockTransferUpdateCompletedEventHandler StockTransferUpdateCompletedEvent;
        
        /// <summary>
        /// Backing field for StockTransferDetailProductSearchCompleted, separate from the
        /// ForWelsaNo list below.
        /// </summary>
        private StockTransferDetailProductSearchCompletedEventHandler StockTransferDetailProductSearchCompletedEvent;
        
        /// <summary>
        /// Handlers of StockTransferDetailProductSearchForWelsaNoCompleted.
        /// </summary>
        private StockTransferDetailProductSearchForWelsaNoCompletedEventHandler StockTransferDetailProductSearchForWelsaNoCompletedEvent;
        
        /// <summary>
        /// Subscriber list for StockTransferLocationUpdateCompleted.
        /// </summary>
        private StockTransferLocationUpdateCompletedEventHandler StockTransferLocationUpdateCompletedEvent;
        
        /// <summary>
        /// Backing delegate of ExternalSupplierListCompleted.
        /// </summary>
        private ExternalSupplierListCompletedEventHandler ExternalSupplierListCompletedEvent;
        
        /// <summary>
        /// Handlers for SaveExternalSupplierCompleted; null until something subscribes.
        /// </summary>
        private SaveExternalSupplierCompletedEventHandler SaveExternalSupplierCompletedEvent;
        
        /// <summary>
        /// Invocation list behind CompanyListCompleted.
        /// </summary>
        private CompanyListCompletedEventHandler CompanyListCompletedEvent;
        
        /// <summary>
        /// Subscribers to CompanySaveCompleted, swapped atomically.
        /// </summary>
        private CompanySaveCompletedEventHandler CompanySaveCompletedEvent;
        
        /// <summary>
        /// Backing list for LicenseModuleListCompleted.
        /// </summary>
        private LicenseModuleListCompletedEventHandler LicenseModuleListCompletedEvent;
        
        /// <summary>
        /// Handler list for LicenseModuleSaveCompleted.
        /// </summary>
        private LicenseModuleSaveCompletedEventHandler LicenseModuleSaveCompletedEvent;
        
        /// <summary>
        /// Backing field for CompanySupplierListCompleted, the last of the twenty-seven lists
        /// declared in this partial class declaration.
        /// </summary>
        private CompanySupplierListCompletedEventHandler CompanySupplierListCompletedEvent;
        
        /// <remarks/>
        public event StockTakeStatusListCompletedEventHandler StockTakeStatusListCompleted {
            // Subscribes by building a new invocation list rather than changing the old one, since
            // delegates are immutable; the loop below retries until the new list is stored over an
            // unchanged field.
            add {
                // Takes a snapshot of the current list; on later passes inValue instead comes from
                // CompareExchange, which already holds what the field contained when the attempt
                // failed.
                StockTakeStatusListCompletedEventHandler inValue = this.StockTakeStatusListCompletedEvent;
                StockTakeStatusListCompletedEventHandler val;
                do {
                    val = inValue;
                    // Combine returns a Delegate, so the cast back to the handler type is needed;
                    // with a null snapshot, meaning no handlers yet, the result is simply value.
                    StockTakeStatusListCompletedEventHandler val2 = (StockTakeStatusListCompletedEventHandler)Delegate.Combine(val, value);
                    // Stores val2 only if the field still references val and returns whatever the
                    // field held, so inValue equals val exactly when the write happened.
                    inValue = System.Threading.Interlocked.CompareExchange<StockTakeStatusListCompletedEventHandler>(ref this.StockTakeStatusListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Unsubscribes with the same read, rebuild and compare-exchange loop as add, so a
            // removal racing with an add on another thread cannot erase that add.
            remove {
                StockTakeStatusListCompletedEventHandler inValue = this.StockTakeStatusListCompletedEvent;
                StockTakeStatusListCompletedEventHandler val;
                do {
                    val = inValue;
                    // Delegate.Remove drops the last occurrence of value from the list; if value
                    // is absent the snapshot comes back unchanged and the exchange writes the same
                    // reference back, so nothing fails.
                    StockTakeStatusListCompletedEventHandler val2 = (StockTakeStatusListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTakeStatusListCompletedEventHandler>(ref this.StockTakeStatusListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event BlindStockTakeExportListCompletedEventHandler BlindStockTakeExportListCompleted {
            // Race example: the field holds A, and threads adding B and C both snapshot A. The
            // first exchange stores A+B; the second gets A+B back instead of A, loops with val =
            // A+B and stores A+B+C, so neither handler is lost.
            add {
                BlindStockTakeExportListCompletedEventHandler inValue = this.BlindStockTakeExportListCompletedEvent;
                BlindStockTakeExportListCompletedEventHandler val;
                do {
                    val = inValue;
                    // Appends value to the end, so the list keeps handlers in the order their
                    // subscriptions succeeded.
                    BlindStockTakeExportListCompletedEventHandler val2 = (BlindStockTakeExportListCompletedEventHandler)Delegate.Combine(val, value);
                    // The loop test after this call casts both sides to object so that it compares
                    // reference identity, as CompareExchange does; delegate == compares contents
                    // and could end the loop after a failed write if the two lists happened to
                    // hold the same handlers.
                    inValue = System.Threading.Interlocked.CompareExchange<BlindStockTakeExportListCompletedEventHandler>(ref this.BlindStockTakeExportListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removing from a null field causes no error: Delegate.Remove(null, value) gives null,
            // and exchanging null for null succeeds on the first pass.
            remove {
                BlindStockTakeExportListCompletedEventHandler inValue = this.BlindStockTakeExportListCompletedEvent;
                BlindStockTakeExportListCompletedEventHandler val;
                do {
                    val = inValue;
                    BlindStockTakeExportListCompletedEventHandler val2 = (BlindStockTakeExportListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<BlindStockTakeExportListCompletedEventHandler>(ref this.BlindStockTakeExportListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event PendingStockTakeListCompletedEventHandler PendingStockTakeListCompleted {
            // Adding the same handler twice puts it in the list twice, so it will run twice
            // whenever the list is invoked; each add is independent.
            add {
                PendingStockTakeListCompletedEventHandler inValue = this.PendingStockTakeListCompletedEvent;
                PendingStockTakeListCompletedEventHandler val;
                do {
                    val = inValue;
                    // A null value leaves the list unchanged: Combine(val, null) returns val, and
                    // the exchange then succeeds without altering the field.
                    PendingStockTakeListCompletedEventHandler val2 = (PendingStockTakeListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<PendingStockTakeListCompletedEventHandler>(ref this.PendingStockTakeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // With a handler added twice, one remove takes out only the later copy; a second
            // remove is needed to clear both.
            remove {
                PendingStockTakeListCompletedEventHandler inValue = this.PendingStockTakeListCompletedEvent;
                PendingStockTakeListCompletedEventHandler val;
                do {
                    val = inValue;
                    // When the removed handler was the only one, Remove returns null and the field
                    // goes back to the no-handler state.
                    PendingStockTakeListCompletedEventHandler val2 = (PendingStockTakeListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<PendingStockTakeListCompletedEventHandler>(ref this.PendingStockTakeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTakeFileImportDetailSaveCompletedEventHandler StockTakeFileImportDetailSaveCompleted {
            // No lock is taken; under contention a thread repeats the loop once for each competing
            // write that landed between its snapshot and its exchange.
            add {
                StockTakeFileImportDetailSaveCompletedEventHandler inValue = this.StockTakeFileImportDetailSaveCompletedEvent;
                StockTakeFileImportDetailSaveCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTakeFileImportDetailSaveCompletedEventHandler val2 = (StockTakeFileImportDetailSaveCompletedEventHandler)Delegate.Combine(val, value);
                    // The generic CompareExchange applies because the handler type is a delegate
                    // and therefore a reference type, and the interlocked write makes the new list
                    // visible to other threads.
                    inValue = System.Threading.Interlocked.CompareExchange<StockTakeFileImportDetailSaveCompletedEventHandler>(ref this.StockTakeFileImportDetailSaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // value may itself be a multicast delegate; Remove then takes out its handlers only
            // where they appear together, in the same order, in the current list.
            remove {
                StockTakeFileImportDetailSaveCompletedEventHandler inValue = this.StockTakeFileImportDetailSaveCompletedEvent;
                StockTakeFileImportDetailSaveCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTakeFileImportDetailSaveCompletedEventHandler val2 = (StockTakeFileImportDetailSaveCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTakeFileImportDetailSaveCompletedEventHandler>(ref this.StockTakeFileImportDetailSaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockDetailForProductCompletedEventHandler StockDetailForProductCompleted {
            // Outside code using += on StockDetailForProductCompleted lands in this accessor with
            // its handler as value; this is the only code in the file that writes the field.
            add {
                StockDetailForProductCompletedEventHandler inValue = this.StockDetailForProductCompletedEvent;
                StockDetailForProductCompletedEventHandler val;
                do {
                    val = inValue;
                    // The old list held in val is not modified, so any snapshot another thread
                    // already read keeps its complete, older set of handlers.
                    StockDetailForProductCompletedEventHandler val2 = (StockDetailForProductCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockDetailForProductCompletedEventHandler>(ref this.StockDetailForProductCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Mirrors add. Example: the field holds A+B and this call removes B while another
            // thread adds C; if the add lands first this exchange fails, val becomes A+B+C, and
            // A+C is stored.
            remove {
                StockDetailForProductCompletedEventHandler inValue = this.StockDetailForProductCompletedEvent;
                StockDetailForProductCompletedEventHandler val;
                do {
                    val = inValue;
                    StockDetailForProductCompletedEventHandler val2 = (StockDetailForProductCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockDetailForProductCompletedEventHandler>(ref this.StockDetailForProductCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event ListStockTakingReportCompletedEventHandler ListStockTakingReportCompleted {
            // Same pattern as every other accessor pair in this file; any change to the loop must
            // keep the snapshot, rebuild and reference-compare steps in this order.
            add {
                ListStockTakingReportCompletedEventHandler inValue = this.ListStockTakingReportCompletedEvent;
                ListStockTakingReportCompletedEventHandler val;
                do {
                    val = inValue;
                    // Combining with val rather than re-reading the field matters: the field may
                    // change after the read, and val is the reference the exchange compares
                    // against.
                    ListStockTakingReportCompletedEventHandler val2 = (ListStockTakingReportCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<ListStockTakingReportCompletedEventHandler>(ref this.ListStockTakingReportCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Unsubscribing a handler that was never added is not an error and leaves the field's
            // reference unchanged.
            remove {
                ListStockTakingReportCompletedEventHandler inValue = this.ListStockTakingReportCompletedEvent;
                ListStockTakingReportCompletedEventHandler val;
                do {
                    val = inValue;
                    ListStockTakingReportCompletedEventHandler val2 = (ListStockTakingReportCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<ListStockTakingReportCompletedEventHandler>(ref this.ListStockTakingReportCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event ListStockTakesCompletedEventHandler ListStockTakesCompleted {
            // Each event has its own backing field, so subscriptions to ListStockTakesCompleted
            // never appear in ListStockTakingReportCompleted's list or any other event's list.
            add {
                ListStockTakesCompletedEventHandler inValue = this.ListStockTakesCompletedEvent;
                ListStockTakesCompletedEventHandler val;
                do {
                    val = inValue;
                    ListStockTakesCompletedEventHandler val2 = (ListStockTakesCompletedEventHandler)Delegate.Combine(val, value);
                    // On success the returned value equals val and the loop stops after one pass,
                    // which is what happens when no other thread subscribes at the same moment.
                    inValue = System.Threading.Interlocked.CompareExchange<ListStockTakesCompletedEventHandler>(ref this.ListStockTakesCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removal matches handlers by target object and method, so a separately created
            // delegate for the same method on the same instance removes the earlier subscription.
            remove {
                ListStockTakesCompletedEventHandler inValue = this.ListStockTakesCompletedEvent;
                ListStockTakesCompletedEventHandler val;
                do {
                    val = inValue;
                    ListStockTakesCompletedEventHandler val2 = (ListStockTakesCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<ListStockTakesCompletedEventHandler>(ref this.ListStockTakesCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event LatestStockTakeListCompletedEventHandler LatestStockTakeListCompleted {
            // Combine throws when its operands have different delegate types, but the event
            // signature forces value to be a LatestStockTakeListCompletedEventHandler, so that
            // cannot occur here.
            add {
                LatestStockTakeListCompletedEventHandler inValue = this.LatestStockTakeListCompletedEvent;
                LatestStockTakeListCompletedEventHandler val;
                do {
                    val = inValue;
                    // Produces value alone when the list is empty, and val followed by value
                    // otherwise.
                    LatestStockTakeListCompletedEventHandler val2 = (LatestStockTakeListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LatestStockTakeListCompletedEventHandler>(ref this.LatestStockTakeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            remove {
                LatestStockTakeListCompletedEventHandler inValue = this.LatestStockTakeListCompletedEvent;
                LatestStockTakeListCompletedEventHandler val;
                do {
                    val = inValue;
                    LatestStockTakeListCompletedEventHandler val2 = (LatestStockTakeListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LatestStockTakeListCompletedEventHandler>(ref this.LatestStockTakeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event SaveStockTakeCompletedEventHandler SaveStockTakeCompleted {
            // A failed exchange never throws; the failure shows only as a returned reference that
            // differs from val, which sends the loop round again.
            add {
                SaveStockTakeCompletedEventHandler inValue = this.SaveStockTakeCompletedEvent;
                SaveStockTakeCompletedEventHandler val;
                do {
                    val = inValue;
                    SaveStockTakeCompletedEventHandler val2 = (SaveStockTakeCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<SaveStockTakeCompletedEventHandler>(ref this.SaveStockTakeCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // If any thread changed the field after the snapshot, the whole removal is recomputed
            // from the newer list on the next pass.
            remove {
                SaveStockTakeCompletedEventHandler inValue = this.SaveStockTakeCompletedEvent;
                SaveStockTakeCompletedEventHandler val;
                do {
                    val = inValue;
                    SaveStockTakeCompletedEventHandler val2 = (SaveStockTakeCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<SaveStockTakeCompletedEventHandler>(ref this.SaveStockTakeCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferStatusTypeListCompletedEventHandler StockTransferStatusTypeListCompleted {
            // Two racing adds may end up in the list in either order; the order is fixed by which
            // exchange succeeds first, not by which call started first.
            add {
                StockTransferStatusTypeListCompletedEventHandler inValue = this.StockTransferStatusTypeListCompletedEvent;
                StockTransferStatusTypeListCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferStatusTypeListCompletedEventHandler val2 = (StockTransferStatusTypeListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferStatusTypeListCompletedEventHandler>(ref this.StockTransferStatusTypeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removal allocates a new delegate only when value is actually found; otherwise the
            // same reference is exchanged back in.
            remove {
                StockTransferStatusTypeListCompletedEventHandler inValue = this.StockTransferStatusTypeListCompletedEvent;
                StockTransferStatusTypeListCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferStatusTypeListCompletedEventHandler val2 = (StockTransferStatusTypeListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferStatusTypeListCompletedEventHandler>(ref this.StockTransferStatusTypeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event TransactionTypeListCompletedEventHandler TransactionTypeListCompleted {
            // Example with one subscriber already present: the field holds H1, val is H1, Combine
            // gives H1+H2, and the exchange stores it on the first pass because no other thread
            // intervened.
            add {
                TransactionTypeListCompletedEventHandler inValue = this.TransactionTypeListCompletedEvent;
                TransactionTypeListCompletedEventHandler val;
                do {
                    val = inValue;
                    TransactionTypeListCompletedEventHandler val2 = (TransactionTypeListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<TransactionTypeListCompletedEventHandler>(ref this.TransactionTypeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Example: the field holds H1+H2+H1; removing H1 yields H1+H2, because only the final
            // copy of H1 is taken out.
            remove {
                TransactionTypeListCompletedEventHandler inValue = this.TransactionTypeListCompletedEvent;
                TransactionTypeListCompletedEventHandler val;
                do {
                    val = inValue;
                    TransactionTypeListCompletedEventHandler val2 = (TransactionTypeListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<TransactionTypeListCompletedEventHandler>(ref this.TransactionTypeListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event InternalTransferProductListCompletedEventHandler InternalTransferProductListCompleted {
            // Any snapshot already read from the field is unaffected by this add; the new handler
            // appears only in reads made after the exchange succeeds.
            add {
                InternalTransferProductListCompletedEventHandler inValue = this.InternalTransferProductListCompletedEvent;
                InternalTransferProductListCompletedEventHandler val;
                do {
                    val = inValue;
                    InternalTransferProductListCompletedEventHandler val2 = (InternalTransferProductListCompletedEventHandler)Delegate.Combine(val, value);
                    // inValue receives the field's value at the moment of the exchange, ready to
                    // become the next val if this attempt failed.
                    inValue = System.Threading.Interlocked.CompareExchange<InternalTransferProductListCompletedEventHandler>(ref this.InternalTransferProductListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Two threads removing the same handler: both snapshot H1+H2, one stores H1, the other
            // fails, loops on H1, finds no H2 and stores H1 again, so the outcome is consistent.
            remove {
                InternalTransferProductListCompletedEventHandler inValue = this.InternalTransferProductListCompletedEvent;
                InternalTransferProductListCompletedEventHandler val;
                do {
                    val = inValue;
                    InternalTransferProductListCompletedEventHandler val2 = (InternalTransferProductListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<InternalTransferProductListCompletedEventHandler>(ref this.InternalTransferProductListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferSearchCompletedEventHandler StockTransferSearchCompleted {
            // Several threads adding at once all finish; each failed exchange means another
            // thread's write succeeded, so the loop cannot spin without some update going through.
            add {
                StockTransferSearchCompletedEventHandler inValue = this.StockTransferSearchCompletedEvent;
                StockTransferSearchCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferSearchCompletedEventHandler val2 = (StockTransferSearchCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferSearchCompletedEventHandler>(ref this.StockTransferSearchCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Whichever exchange lands first, add or remove, defines the list that the other then
            // recomputes from.
            remove {
                StockTransferSearchCompletedEventHandler inValue = this.StockTransferSearchCompletedEvent;
                StockTransferSearchCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferSearchCompletedEventHandler val2 = (StockTransferSearchCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferSearchCompletedEventHandler>(ref this.StockTransferSearchCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event GoodsInTransitReportCompletedEventHandler GoodsInTransitReportCompleted {
            // Because val2 is built before the exchange, a failed attempt only discards that new
            // delegate; the field is never left half-updated.
            add {
                GoodsInTransitReportCompletedEventHandler inValue = this.GoodsInTransitReportCompletedEvent;
                GoodsInTransitReportCompletedEventHandler val;
                do {
                    val = inValue;
                    GoodsInTransitReportCompletedEventHandler val2 = (GoodsInTransitReportCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<GoodsInTransitReportCompletedEventHandler>(ref this.GoodsInTransitReportCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removing a value equal to the whole current list, for example H1+H2 from H1+H2,
            // leaves null.
            remove {
                GoodsInTransitReportCompletedEventHandler inValue = this.GoodsInTransitReportCompletedEvent;
                GoodsInTransitReportCompletedEventHandler val;
                do {
                    val = inValue;
                    GoodsInTransitReportCompletedEventHandler val2 = (GoodsInTransitReportCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<GoodsInTransitReportCompletedEventHandler>(ref this.GoodsInTransitReportCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event RptStockTransferListCompletedEventHandler RptStockTransferListCompleted {
            // Adding a null handler while the list is empty keeps the field null, since
            // Combine(null, null) returns null.
            add {
                RptStockTransferListCompletedEventHandler inValue = this.RptStockTransferListCompletedEvent;
                RptStockTransferListCompletedEventHandler val;
                do {
                    val = inValue;
                    RptStockTransferListCompletedEventHandler val2 = (RptStockTransferListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<RptStockTransferListCompletedEventHandler>(ref this.RptStockTransferListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Passing null to remove changes nothing, because Remove(val, null) returns val.
            remove {
                RptStockTransferListCompletedEventHandler inValue = this.RptStockTransferListCompletedEvent;
                RptStockTransferListCompletedEventHandler val;
                do {
                    val = inValue;
                    RptStockTransferListCompletedEventHandler val2 = (RptStockTransferListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<RptStockTransferListCompletedEventHandler>(ref this.RptStockTransferListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferSelectCompletedEventHandler StockTransferSelectCompleted {
            // The cast from Delegate to the handler type cannot fail here, as both operands of
            // Combine are of this same delegate type or null.
            add {
                StockTransferSelectCompletedEventHandler inValue = this.StockTransferSelectCompletedEvent;
                StockTransferSelectCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferSelectCompletedEventHandler val2 = (StockTransferSelectCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferSelectCompletedEventHandler>(ref this.StockTransferSelectCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Order example: with H1+H2+H3, removing H2 gives H1+H3, and the remaining handlers
            // keep their relative order.
            remove {
                StockTransferSelectCompletedEventHandler inValue = this.StockTransferSelectCompletedEvent;
                StockTransferSelectCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferSelectCompletedEventHandler val2 = (StockTransferSelectCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferSelectCompletedEventHandler>(ref this.StockTransferSelectCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferUpdateCompletedEventHandler StockTransferUpdateCompleted {
            // The snapshot is a plain field read; if it is stale, the exchange detects the
            // mismatch and the loop corrects it.
            add {
                StockTransferUpdateCompletedEventHandler inValue = this.StockTransferUpdateCompletedEvent;
                StockTransferUpdateCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferUpdateCompletedEventHandler val2 = (StockTransferUpdateCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferUpdateCompletedEventHandler>(ref this.StockTransferUpdateCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removing the multicast H2+H3 from H1+H2+H3 gives H1; removing H3+H2 from the same
            // list leaves it unchanged, because that sequence does not occur in it.
            remove {
                StockTransferUpdateCompletedEventHandler inValue = this.StockTransferUpdateCompletedEvent;
                StockTransferUpdateCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferUpdateCompletedEventHandler val2 = (StockTransferUpdateCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferUpdateCompletedEventHandler>(ref this.StockTransferUpdateCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferDetailProductSearchCompletedEventHandler StockTransferDetailProductSearchCompleted {
            // This loop never blocks a subscriber; the cost is recomputing the combined list on
            // each retry.
            add {
                StockTransferDetailProductSearchCompletedEventHandler inValue = this.StockTransferDetailProductSearchCompletedEvent;
                StockTransferDetailProductSearchCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferDetailProductSearchCompletedEventHandler val2 = (StockTransferDetailProductSearchCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferDetailProductSearchCompletedEventHandler>(ref this.StockTransferDetailProductSearchCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Like add, removal builds a new delegate whenever the list actually changes, leaving
            // earlier snapshots intact.
            remove {
                StockTransferDetailProductSearchCompletedEventHandler inValue = this.StockTransferDetailProductSearchCompletedEvent;
                StockTransferDetailProductSearchCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferDetailProductSearchCompletedEventHandler val2 = (StockTransferDetailProductSearchCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferDetailProductSearchCompletedEventHandler>(ref this.StockTransferDetailProductSearchCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferDetailProductSearchForWelsaNoCompletedEventHandler StockTransferDetailProductSearchForWelsaNoCompleted {
            // Its own field means a handler subscribed here is not placed in
            // StockTransferDetailProductSearchCompleted's list, even though the two names share a
            // prefix.
            add {
                StockTransferDetailProductSearchForWelsaNoCompletedEventHandler inValue = this.StockTransferDetailProductSearchForWelsaNoCompletedEvent;
                StockTransferDetailProductSearchForWelsaNoCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferDetailProductSearchForWelsaNoCompletedEventHandler val2 = (StockTransferDetailProductSearchForWelsaNoCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferDetailProductSearchForWelsaNoCompletedEventHandler>(ref this.StockTransferDetailProductSearchForWelsaNoCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Unsubscribing here has no effect on a handler that was only subscribed to the other
            // product-search event.
            remove {
                StockTransferDetailProductSearchForWelsaNoCompletedEventHandler inValue = this.StockTransferDetailProductSearchForWelsaNoCompletedEvent;
                StockTransferDetailProductSearchForWelsaNoCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferDetailProductSearchForWelsaNoCompletedEventHandler val2 = (StockTransferDetailProductSearchForWelsaNoCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferDetailProductSearchForWelsaNoCompletedEventHandler>(ref this.StockTransferDetailProductSearchForWelsaNoCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event StockTransferLocationUpdateCompletedEventHandler StockTransferLocationUpdateCompleted {
            // Retry example: the snapshot is null, another thread stores H1 first, so the exchange
            // returns H1; the next pass combines H1 with value and stores H1+value.
            add {
                StockTransferLocationUpdateCompletedEventHandler inValue = this.StockTransferLocationUpdateCompletedEvent;
                StockTransferLocationUpdateCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferLocationUpdateCompletedEventHandler val2 = (StockTransferLocationUpdateCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferLocationUpdateCompletedEventHandler>(ref this.StockTransferLocationUpdateCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // If the field becomes null between passes, Remove(null, value) yields null and the
            // loop ends after storing null again.
            remove {
                StockTransferLocationUpdateCompletedEventHandler inValue = this.StockTransferLocationUpdateCompletedEvent;
                StockTransferLocationUpdateCompletedEventHandler val;
                do {
                    val = inValue;
                    StockTransferLocationUpdateCompletedEventHandler val2 = (StockTransferLocationUpdateCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<StockTransferLocationUpdateCompletedEventHandler>(ref this.StockTransferLocationUpdateCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event ExternalSupplierListCompletedEventHandler ExternalSupplierListCompleted {
            // The add and remove bodies differ only in Combine versus Remove, so any change to the
            // retry logic belongs in both.
            add {
                ExternalSupplierListCompletedEventHandler inValue = this.ExternalSupplierListCompletedEvent;
                ExternalSupplierListCompletedEventHandler val;
                do {
                    val = inValue;
                    ExternalSupplierListCompletedEventHandler val2 = (ExternalSupplierListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<ExternalSupplierListCompletedEventHandler>(ref this.ExternalSupplierListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // A handler added to another event, such as SaveExternalSupplierCompleted, is
            // untouched here because each event has its own field.
            remove {
                ExternalSupplierListCompletedEventHandler inValue = this.ExternalSupplierListCompletedEvent;
                ExternalSupplierListCompletedEventHandler val;
                do {
                    val = inValue;
                    ExternalSupplierListCompletedEventHandler val2 = (ExternalSupplierListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<ExternalSupplierListCompletedEventHandler>(ref this.ExternalSupplierListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event SaveExternalSupplierCompletedEventHandler SaveExternalSupplierCompleted {
            // value is the handler on the right of +=; the accessor returns nothing, so a caller
            // cannot tell whether it retried.
            add {
                SaveExternalSupplierCompletedEventHandler inValue = this.SaveExternalSupplierCompletedEvent;
                SaveExternalSupplierCompletedEventHandler val;
                do {
                    val = inValue;
                    SaveExternalSupplierCompletedEventHandler val2 = (SaveExternalSupplierCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<SaveExternalSupplierCompletedEventHandler>(ref this.SaveExternalSupplierCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removing a handler that was never added finishes on the first pass when no other
            // thread interferes, with the field unchanged.
            remove {
                SaveExternalSupplierCompletedEventHandler inValue = this.SaveExternalSupplierCompletedEvent;
                SaveExternalSupplierCompletedEventHandler val;
                do {
                    val = inValue;
                    SaveExternalSupplierCompletedEventHandler val2 = (SaveExternalSupplierCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<SaveExternalSupplierCompletedEventHandler>(ref this.SaveExternalSupplierCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event CompanyListCompletedEventHandler CompanyListCompleted {
            // Subscribing the same method on the same instance again grows the list each time;
            // nothing here checks for an existing entry.
            add {
                CompanyListCompletedEventHandler inValue = this.CompanyListCompletedEvent;
                CompanyListCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanyListCompletedEventHandler val2 = (CompanyListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanyListCompletedEventHandler>(ref this.CompanyListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // To fully detach a handler added N times, remove must be called N times, and each
            // call drops the latest copy.
            remove {
                CompanyListCompletedEventHandler inValue = this.CompanyListCompletedEvent;
                CompanyListCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanyListCompletedEventHandler val2 = (CompanyListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanyListCompletedEventHandler>(ref this.CompanyListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event CompanySaveCompletedEventHandler CompanySaveCompleted {
            // The read and the exchange both target CompanySaveCompletedEvent; pointing either one
            // at another event's field would mix their subscriber lists.
            add {
                CompanySaveCompletedEventHandler inValue = this.CompanySaveCompletedEvent;
                CompanySaveCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanySaveCompletedEventHandler val2 = (CompanySaveCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanySaveCompletedEventHandler>(ref this.CompanySaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Example: with H1+H2, one thread removes H1 while another removes H2; whichever loses
            // loops on the winner's result and stores null.
            remove {
                CompanySaveCompletedEventHandler inValue = this.CompanySaveCompletedEvent;
                CompanySaveCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanySaveCompletedEventHandler val2 = (CompanySaveCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanySaveCompletedEventHandler>(ref this.CompanySaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event LicenseModuleListCompletedEventHandler LicenseModuleListCompleted {
            // Subscription may happen on any thread; the successful exchanges give one total order
            // of all updates to this field.
            add {
                LicenseModuleListCompletedEventHandler inValue = this.LicenseModuleListCompletedEvent;
                LicenseModuleListCompletedEventHandler val;
                do {
                    val = inValue;
                    LicenseModuleListCompletedEventHandler val2 = (LicenseModuleListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LicenseModuleListCompletedEventHandler>(ref this.LicenseModuleListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Delegate.Remove returns a new list without value only when value was present;
            // otherwise val itself is stored back.
            remove {
                LicenseModuleListCompletedEventHandler inValue = this.LicenseModuleListCompletedEvent;
                LicenseModuleListCompletedEventHandler val;
                do {
                    val = inValue;
                    LicenseModuleListCompletedEventHandler val2 = (LicenseModuleListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LicenseModuleListCompletedEventHandler>(ref this.LicenseModuleListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event LicenseModuleSaveCompletedEventHandler LicenseModuleSaveCompleted {
            // Keeps the rule that the field is either null or a
            // LicenseModuleSaveCompletedEventHandler holding every handler currently subscribed.
            add {
                LicenseModuleSaveCompletedEventHandler inValue = this.LicenseModuleSaveCompletedEvent;
                LicenseModuleSaveCompletedEventHandler val;
                do {
                    val = inValue;
                    LicenseModuleSaveCompletedEventHandler val2 = (LicenseModuleSaveCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LicenseModuleSaveCompletedEventHandler>(ref this.LicenseModuleSaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // A removal that empties the list restores null, so later adds start again from
            // Combine(null, value).
            remove {
                LicenseModuleSaveCompletedEventHandler inValue = this.LicenseModuleSaveCompletedEvent;
                LicenseModuleSaveCompletedEventHandler val;
                do {
                    val = inValue;
                    LicenseModuleSaveCompletedEventHandler val2 = (LicenseModuleSaveCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<LicenseModuleSaveCompletedEventHandler>(ref this.LicenseModuleSaveCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
        
        /// <remarks/>
        public event CompanySupplierListCompletedEventHandler CompanySupplierListCompleted {
            // Last accessor pair in this partial class declaration; it follows the same pattern
            // and differs only in the field and handler type it uses.
            add {
                CompanySupplierListCompletedEventHandler inValue = this.CompanySupplierListCompletedEvent;
                CompanySupplierListCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanySupplierListCompletedEventHandler val2 = (CompanySupplierListCompletedEventHandler)Delegate.Combine(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanySupplierListCompletedEventHandler>(ref this.CompanySupplierListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
            // Removing and then re-adding the same handler moves it to the end: from H1+H2,
            // removing H1 gives H2, and adding H1 back gives H2+H1.
            remove {
                CompanySupplierListCompletedEventHandler inValue = this.CompanySupplierListCompletedEvent;
                CompanySupplierListCompletedEventHandler val;
                do {
                    val = inValue;
                    CompanySupplierListCompletedEventHandler val2 = (CompanySupplierListCompletedEventHandler)Delegate.Remove(val, value);
                    inValue = System.Threading.Interlocked.CompareExchange<CompanySupplierListCompletedEventHandler>(ref this.CompanySupplierListCompletedEvent, val2, val);
                }
                while ((object)inValue != (object)val);
            }
        }
    }
}
