/*
 * Keeps subscriber lists for 25 events of the wsMain SOAP client class, one private delegate field
 * per event. Each public event routes += and -= through add and remove accessors that never lock.
 * They read the field, build a new delegate with Delegate.Combine or Delegate.Remove, and install
 * it with Interlocked.CompareExchange only if the field still holds the value that was read,
 * retrying otherwise. Delegates are immutable, so any wsMain code that copies a field before
 * invoking it gets a complete list, even while other threads subscribe or unsubscribe.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Each of these private fields holds the current invocation list of one event below, and
        /// null means the event has no subscribers. The accessors below change a field only by
        /// swapping the whole reference. Because the fields are private, only members of wsMain can
        /// read or invoke them.
        /// </summary>
        private InvoicePaymentsCompletedEventHandler InvoicePaymentsCompletedEvent;
        
        private InvoiceSaveCompletedEventHandler InvoiceSaveCompletedEvent;
        
        private DistributionInvoiceSaveDataSetCompletedEventHandler DistributionInvoiceSaveDataSetCompletedEvent;
        
        private DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompletedEvent;
        
        private InvoiceSaveWithOutAllocationCompletedEventHandler InvoiceSaveWithOutAllocationCompletedEvent;
        
        private SearchPendingInvoiceCompletedEventHandler SearchPendingInvoiceCompletedEvent;
        
        private SearchPrintPendingInvoiceCompletedEventHandler SearchPrintPendingInvoiceCompletedEvent;
        
        private SearchInvoiceCompletedEventHandler SearchInvoiceCompletedEvent;
        
        private SearchInvoicewithSaleNoteCompletedEventHandler SearchInvoicewithSaleNoteCompletedEvent;
        
        private SearchInvoiceWithOrderRefCompletedEventHandler SearchInvoiceWithOrderRefCompletedEvent;
        
        private PendingInvoiceCreditNotePrintForManagerCompletedEventHandler PendingInvoiceCreditNotePrintForManagerCompletedEvent;
        
        private PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler PendingInvoiceCreditNoteCompleteForManagerCompletedEvent;
        
        private InvoicePendingListByteCompletedEventHandler InvoicePendingListByteCompletedEvent;
        
        private InvoicePrintPendingListByteCompletedEventHandler InvoicePrintPendingListByteCompletedEvent;
        
        private UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompletedEvent;
        
        private UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompletedEvent;
        
        /// <summary>
        /// Held apart from UpdateInvoiceStatusIDCompletedEvent, so handlers attached to one of the
        /// two events never receive the other.
        /// </summary>
        private UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2CompletedEvent;
        
        private CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompletedEvent;
        
        private CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompletedEvent;
        
        private InvoiceReportCompletedEventHandler InvoiceReportCompletedEvent;
        
        private ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompletedEvent;
        
        private InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompletedEvent;
        
        private SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompletedEvent;
        
        private SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompletedEvent;
        
        /// <summary>
        /// Like the fields above, this stays null until the first += on its event.
        /// </summary>
        private SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompletedEvent;

        /// <summary>
        /// Subscribers attach with += and detach with -=, and both land in the accessors below.
        /// These update InvoicePaymentsCompletedEvent without a lock, so concurrent subscriptions
        /// from several threads lose no handler.
        /// </summary>
        public event InvoicePaymentsCompletedEventHandler InvoicePaymentsCompleted {
            add {
                // The field is read once before the loop. Later passes reuse the value
                // CompareExchange returns instead of reading the field again.
                InvoicePaymentsCompletedEventHandler InvoicePaymentsCompletedEvent_ = this.InvoicePaymentsCompletedEvent;
                InvoicePaymentsCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePaymentsCompletedEvent_;
                    // Combine builds a new delegate, and CompareExchange stores it only if the
                    // field still equals snapshot by reference, returning whatever the field held.
                    // Trace: A reads S0, B swaps in S1, and A's exchange finds and returns S1. S1
                    // differs from S0, so A retries and combines onto S1.
                    InvoicePaymentsCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePaymentsCompletedEventHandler>(ref this.InvoicePaymentsCompletedEvent, ((InvoicePaymentsCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoicePaymentsCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoicePaymentsCompletedEventHandler InvoicePaymentsCompletedEvent_ = this.InvoicePaymentsCompletedEvent;
                InvoicePaymentsCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePaymentsCompletedEvent_;
                    // Remove yields null when the last handler leaves; for example, field h and
                    // value h give null. The field then returns to its no-subscriber state.
                    InvoicePaymentsCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePaymentsCompletedEventHandler>(ref this.InvoicePaymentsCompletedEvent, ((InvoicePaymentsCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoicePaymentsCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Subscribing the same handler twice keeps both entries, so it runs twice per raise until
        /// it has been removed twice.
        /// </summary>
        public event InvoiceSaveCompletedEventHandler InvoiceSaveCompleted {
            add {
                InvoiceSaveCompletedEventHandler InvoiceSaveCompletedEvent_ = this.InvoiceSaveCompletedEvent;
                InvoiceSaveCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceSaveCompletedEvent_;
                    // With no subscribers, snapshot is null and Combine(null, value) returns value
                    // itself, so the first subscriber becomes the whole list.
                    InvoiceSaveCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceSaveCompletedEventHandler>(ref this.InvoiceSaveCompletedEvent, ((InvoiceSaveCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoiceSaveCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoiceSaveCompletedEventHandler InvoiceSaveCompletedEvent_ = this.InvoiceSaveCompletedEvent;
                InvoiceSaveCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceSaveCompletedEvent_;
                    // Removing a handler that was never added returns snapshot unchanged.
                    // CompareExchange then writes the same reference back, and the loop exits on
                    // its first pass.
                    InvoiceSaveCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceSaveCompletedEventHandler>(ref this.InvoiceSaveCompletedEvent, ((InvoiceSaveCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoiceSaveCompletedEvent_ != (object)snapshot);
            }
        }
        
        public event DistributionInvoiceSaveDataSetCompletedEventHandler DistributionInvoiceSaveDataSetCompleted {
            add {
                DistributionInvoiceSaveDataSetCompletedEventHandler DistributionInvoiceSaveDataSetCompletedEvent_ = this.DistributionInvoiceSaveDataSetCompletedEvent;
                DistributionInvoiceSaveDataSetCompletedEventHandler snapshot;
                do {
                    snapshot = DistributionInvoiceSaveDataSetCompletedEvent_;
                    // The (object) casts in the loop condition force a reference comparison. The
                    // delegate == operator compares targets and methods, so two distinct but equal
                    // lists would look alike and end the loop even though the swap failed.
                    DistributionInvoiceSaveDataSetCompletedEvent_ = System.Threading.Interlocked.CompareExchange<DistributionInvoiceSaveDataSetCompletedEventHandler>(ref this.DistributionInvoiceSaveDataSetCompletedEvent, ((DistributionInvoiceSaveDataSetCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)DistributionInvoiceSaveDataSetCompletedEvent_ != (object)snapshot);
            }
            remove {
                DistributionInvoiceSaveDataSetCompletedEventHandler DistributionInvoiceSaveDataSetCompletedEvent_ = this.DistributionInvoiceSaveDataSetCompletedEvent;
                DistributionInvoiceSaveDataSetCompletedEventHandler snapshot;
                do {
                    snapshot = DistributionInvoiceSaveDataSetCompletedEvent_;
                    // Remove drops the last occurrence of value: the list a, b, a minus a becomes
                    // a, b, keeping the earlier a and the order.
                    DistributionInvoiceSaveDataSetCompletedEvent_ = System.Threading.Interlocked.CompareExchange<DistributionInvoiceSaveDataSetCompletedEventHandler>(ref this.DistributionInvoiceSaveDataSetCompletedEvent, ((DistributionInvoiceSaveDataSetCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)DistributionInvoiceSaveDataSetCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Handlers run in the order of +=, because Combine appends value after the entries already
        /// in snapshot.
        /// </summary>
        public event DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompleted {
            add {
                DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompletedEvent_ = this.DistributionInvoiceSaveCompletedEvent;
                DistributionInvoiceSaveCompletedEventHandler snapshot;
                do {
                    snapshot = DistributionInvoiceSaveCompletedEvent_;
                    // Passing null as value makes Combine return snapshot, so the exchange stores
                    // the same reference and nothing changes.
                    DistributionInvoiceSaveCompletedEvent_ = System.Threading.Interlocked.CompareExchange<DistributionInvoiceSaveCompletedEventHandler>(ref this.DistributionInvoiceSaveCompletedEvent, ((DistributionInvoiceSaveCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)DistributionInvoiceSaveCompletedEvent_ != (object)snapshot);
            }
            remove {
                DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompletedEvent_ = this.DistributionInvoiceSaveCompletedEvent;
                DistributionInvoiceSaveCompletedEventHandler snapshot;
                do {
                    snapshot = DistributionInvoiceSaveCompletedEvent_;
                    // Each retry recomputes Remove on the fresh snapshot, so a handler added by
                    // another thread between tries is kept rather than overwritten.
                    DistributionInvoiceSaveCompletedEvent_ = System.Threading.Interlocked.CompareExchange<DistributionInvoiceSaveCompletedEventHandler>(ref this.DistributionInvoiceSaveCompletedEvent, ((DistributionInvoiceSaveCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)DistributionInvoiceSaveCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// These accessors only replace the stored list; no handler runs while they execute.
        /// </summary>
        public event InvoiceSaveWithOutAllocationCompletedEventHandler InvoiceSaveWithOutAllocationCompleted {
            add {
                InvoiceSaveWithOutAllocationCompletedEventHandler InvoiceSaveWithOutAllocationCompletedEvent_ = this.InvoiceSaveWithOutAllocationCompletedEvent;
                InvoiceSaveWithOutAllocationCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceSaveWithOutAllocationCompletedEvent_;
                    // The combined delegate is built before the exchange. If the exchange fails,
                    // it is discarded and a fresh one is built from the returned value, so nothing
                    // built from an outdated list is ever stored.
                    InvoiceSaveWithOutAllocationCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceSaveWithOutAllocationCompletedEventHandler>(ref this.InvoiceSaveWithOutAllocationCompletedEvent, ((InvoiceSaveWithOutAllocationCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoiceSaveWithOutAllocationCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoiceSaveWithOutAllocationCompletedEventHandler InvoiceSaveWithOutAllocationCompletedEvent_ = this.InvoiceSaveWithOutAllocationCompletedEvent;
                InvoiceSaveWithOutAllocationCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceSaveWithOutAllocationCompletedEvent_;
                    // A failed exchange leaves the field untouched, so an interrupted removal
                    // never half-applies.
                    InvoiceSaveWithOutAllocationCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceSaveWithOutAllocationCompletedEventHandler>(ref this.InvoiceSaveWithOutAllocationCompletedEvent, ((InvoiceSaveWithOutAllocationCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoiceSaveWithOutAllocationCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// The list for SearchPendingInvoiceCompleted lives in SearchPendingInvoiceCompletedEvent
        /// and starts as null.
        /// </summary>
        public event SearchPendingInvoiceCompletedEventHandler SearchPendingInvoiceCompleted {
            add {
                // The field is read without a volatile barrier. An out-of-date value only costs
                // one failed CompareExchange, which returns the current value for the next try.
                SearchPendingInvoiceCompletedEventHandler SearchPendingInvoiceCompletedEvent_ = this.SearchPendingInvoiceCompletedEvent;
                SearchPendingInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchPendingInvoiceCompletedEvent_;
                    SearchPendingInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchPendingInvoiceCompletedEventHandler>(ref this.SearchPendingInvoiceCompletedEvent, ((SearchPendingInvoiceCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SearchPendingInvoiceCompletedEvent_ != (object)snapshot);
            }
            remove {
                SearchPendingInvoiceCompletedEventHandler SearchPendingInvoiceCompletedEvent_ = this.SearchPendingInvoiceCompletedEvent;
                SearchPendingInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchPendingInvoiceCompletedEvent_;
                    // If value is itself a multicast delegate, Remove takes out its whole
                    // invocation list only when that list appears as a contiguous run in snapshot.
                    // Otherwise snapshot comes back unchanged.
                    SearchPendingInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchPendingInvoiceCompletedEventHandler>(ref this.SearchPendingInvoiceCompletedEvent, ((SearchPendingInvoiceCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SearchPendingInvoiceCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// The loop runs once when uncontended, plus one extra pass for each competing swap that
        /// lands between the read and the exchange.
        /// </summary>
        public event SearchPrintPendingInvoiceCompletedEventHandler SearchPrintPendingInvoiceCompleted {
            add {
                SearchPrintPendingInvoiceCompletedEventHandler SearchPrintPendingInvoiceCompletedEvent_ = this.SearchPrintPendingInvoiceCompletedEvent;
                SearchPrintPendingInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchPrintPendingInvoiceCompletedEvent_;
                    // Example: the field holds h1 and value is h2. Combine gives h1 then h2, and
                    // CompareExchange finds h1 still there, stores the pair and returns h1. That
                    // equals snapshot, so the loop stops.
                    SearchPrintPendingInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchPrintPendingInvoiceCompletedEventHandler>(ref this.SearchPrintPendingInvoiceCompletedEvent, ((SearchPrintPendingInvoiceCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SearchPrintPendingInvoiceCompletedEvent_ != (object)snapshot);
            }
            remove {
                SearchPrintPendingInvoiceCompletedEventHandler SearchPrintPendingInvoiceCompletedEvent_ = this.SearchPrintPendingInvoiceCompletedEvent;
                SearchPrintPendingInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchPrintPendingInvoiceCompletedEvent_;
                    // Example: the field holds h1 then h2, and value is h1. Remove gives h2 alone,
                    // which is stored if the field still holds the pair.
                    SearchPrintPendingInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchPrintPendingInvoiceCompletedEventHandler>(ref this.SearchPrintPendingInvoiceCompletedEvent, ((SearchPrintPendingInvoiceCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SearchPrintPendingInvoiceCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Each change is a single reference swap, so a reader of SearchInvoiceCompletedEvent sees
        /// either the list before a change or after it, never a mix.
        /// </summary>
        public event SearchInvoiceCompletedEventHandler SearchInvoiceCompleted {
            add {
                SearchInvoiceCompletedEventHandler SearchInvoiceCompletedEvent_ = this.SearchInvoiceCompletedEvent;
                SearchInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoiceCompletedEvent_;
                    // The explicit type argument matches the field type so the ref parameter binds
                    // to SearchInvoiceCompletedEvent. The cast back to the handler type is needed
                    // because Combine returns Delegate.
                    SearchInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoiceCompletedEventHandler>(ref this.SearchInvoiceCompletedEvent, ((SearchInvoiceCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SearchInvoiceCompletedEvent_ != (object)snapshot);
            }
            remove {
                SearchInvoiceCompletedEventHandler SearchInvoiceCompletedEvent_ = this.SearchInvoiceCompletedEvent;
                SearchInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoiceCompletedEvent_;
                    // Remove also returns Delegate, hence the cast. The result is null when the
                    // only entry is removed.
                    SearchInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoiceCompletedEventHandler>(ref this.SearchInvoiceCompletedEvent, ((SearchInvoiceCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SearchInvoiceCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// The event name is spelled as declared; renaming it changes the public member that
        /// subscribers bind to.
        /// </summary>
        public event SearchInvoicewithSaleNoteCompletedEventHandler SearchInvoicewithSaleNoteCompleted {
            add {
                SearchInvoicewithSaleNoteCompletedEventHandler SearchInvoicewithSaleNoteCompletedEvent_ = this.SearchInvoicewithSaleNoteCompletedEvent;
                SearchInvoicewithSaleNoteCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoicewithSaleNoteCompletedEvent_;
                    // Combine copies entries into a new delegate and leaves snapshot intact, which
                    // is what lets a failed exchange simply retry.
                    SearchInvoicewithSaleNoteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoicewithSaleNoteCompletedEventHandler>(ref this.SearchInvoicewithSaleNoteCompletedEvent, ((SearchInvoicewithSaleNoteCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SearchInvoicewithSaleNoteCompletedEvent_ != (object)snapshot);
            }
            remove {
                SearchInvoicewithSaleNoteCompletedEventHandler SearchInvoicewithSaleNoteCompletedEvent_ = this.SearchInvoicewithSaleNoteCompletedEvent;
                SearchInvoicewithSaleNoteCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoicewithSaleNoteCompletedEvent_;
                    // Unsubscribing works with a handler built from the same method and target
                    // even if it is a different instance, since Remove matches by delegate
                    // equality, not by reference.
                    SearchInvoicewithSaleNoteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoicewithSaleNoteCompletedEventHandler>(ref this.SearchInvoicewithSaleNoteCompletedEvent, ((SearchInvoicewithSaleNoteCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SearchInvoicewithSaleNoteCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Subscription to SearchInvoiceWithOrderRefCompleted is lock-free, like the events above
        /// it.
        /// </summary>
        public event SearchInvoiceWithOrderRefCompletedEventHandler SearchInvoiceWithOrderRefCompleted {
            add {
                SearchInvoiceWithOrderRefCompletedEventHandler SearchInvoiceWithOrderRefCompletedEvent_ = this.SearchInvoiceWithOrderRefCompletedEvent;
                SearchInvoiceWithOrderRefCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoiceWithOrderRefCompletedEvent_;
                    // Retries are bounded only by contention. Each failed pass means another
                    // thread's swap succeeded, so some subscriber always makes progress.
                    SearchInvoiceWithOrderRefCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoiceWithOrderRefCompletedEventHandler>(ref this.SearchInvoiceWithOrderRefCompletedEvent, ((SearchInvoiceWithOrderRefCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SearchInvoiceWithOrderRefCompletedEvent_ != (object)snapshot);
            }
            remove {
                SearchInvoiceWithOrderRefCompletedEventHandler SearchInvoiceWithOrderRefCompletedEvent_ = this.SearchInvoiceWithOrderRefCompletedEvent;
                SearchInvoiceWithOrderRefCompletedEventHandler snapshot;
                do {
                    snapshot = SearchInvoiceWithOrderRefCompletedEvent_;
                    // If another thread removed the same single handler first, this pass finds
                    // nothing to remove and stores the current list unchanged.
                    SearchInvoiceWithOrderRefCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SearchInvoiceWithOrderRefCompletedEventHandler>(ref this.SearchInvoiceWithOrderRefCompletedEvent, ((SearchInvoiceWithOrderRefCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SearchInvoiceWithOrderRefCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// These accessors touch only PendingInvoiceCreditNotePrintForManagerCompletedEvent, so
        /// contention is per event, not per client instance.
        /// </summary>
        public event PendingInvoiceCreditNotePrintForManagerCompletedEventHandler PendingInvoiceCreditNotePrintForManagerCompleted {
            add {
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler PendingInvoiceCreditNotePrintForManagerCompletedEvent_ = this.PendingInvoiceCreditNotePrintForManagerCompletedEvent;
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler snapshot;
                do {
                    snapshot = PendingInvoiceCreditNotePrintForManagerCompletedEvent_;
                    // Example with two subscribers racing from null: both combine onto null, and
                    // the first exchange stores its handler. The second exchange returns that
                    // handler, which does not match null, so it retries and stores both.
                    PendingInvoiceCreditNotePrintForManagerCompletedEvent_ = System.Threading.Interlocked.CompareExchange<PendingInvoiceCreditNotePrintForManagerCompletedEventHandler>(ref this.PendingInvoiceCreditNotePrintForManagerCompletedEvent, ((PendingInvoiceCreditNotePrintForManagerCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)PendingInvoiceCreditNotePrintForManagerCompletedEvent_ != (object)snapshot);
            }
            remove {
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler PendingInvoiceCreditNotePrintForManagerCompletedEvent_ = this.PendingInvoiceCreditNotePrintForManagerCompletedEvent;
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler snapshot;
                do {
                    snapshot = PendingInvoiceCreditNotePrintForManagerCompletedEvent_;
                    // Remove on a null snapshot returns null, so -= before any += simply stores
                    // null again.
                    PendingInvoiceCreditNotePrintForManagerCompletedEvent_ = System.Threading.Interlocked.CompareExchange<PendingInvoiceCreditNotePrintForManagerCompletedEventHandler>(ref this.PendingInvoiceCreditNotePrintForManagerCompletedEvent, ((PendingInvoiceCreditNotePrintForManagerCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)PendingInvoiceCreditNotePrintForManagerCompletedEvent_ != (object)snapshot);
            }
        }
        
        public event PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler PendingInvoiceCreditNoteCompleteForManagerCompleted {
            add {
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ = this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent;
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler snapshot;
                do {
                    snapshot = PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_;
                    // Combining two multicast delegates appends value's whole list: a, b plus c, d
                    // gives a, b, c, d.
                    PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ = System.Threading.Interlocked.CompareExchange<PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler>(ref this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent, ((PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ != (object)snapshot);
            }
            remove {
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ = this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent;
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler snapshot;
                do {
                    snapshot = PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_;
                    // When value is absent, Remove returns snapshot itself and the exchange
                    // returns snapshot too, so the reference check ends the loop at once.
                    PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ = System.Threading.Interlocked.CompareExchange<PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler>(ref this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent, ((PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)PendingInvoiceCreditNoteCompleteForManagerCompletedEvent_ != (object)snapshot);
            }
        }
        
        public event InvoicePendingListByteCompletedEventHandler InvoicePendingListByteCompleted {
            add {
                // This local carries the last value seen across passes; after the loop it equals
                // the list that was replaced.
                InvoicePendingListByteCompletedEventHandler InvoicePendingListByteCompletedEvent_ = this.InvoicePendingListByteCompletedEvent;
                InvoicePendingListByteCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePendingListByteCompletedEvent_;
                    // Only the field passed by ref is changed; the local snapshot keeps the old
                    // list, which is why it can be compared after the call.
                    InvoicePendingListByteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePendingListByteCompletedEventHandler>(ref this.InvoicePendingListByteCompletedEvent, ((InvoicePendingListByteCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoicePendingListByteCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoicePendingListByteCompletedEventHandler InvoicePendingListByteCompletedEvent_ = this.InvoicePendingListByteCompletedEvent;
                InvoicePendingListByteCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePendingListByteCompletedEvent_;
                    // A handler subscribed twice needs two removals; a single -= leaves one copy
                    // in place.
                    InvoicePendingListByteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePendingListByteCompletedEventHandler>(ref this.InvoicePendingListByteCompletedEvent, ((InvoicePendingListByteCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoicePendingListByteCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// This event uses the same pattern with its own field and its own list of handlers.
        /// </summary>
        public event InvoicePrintPendingListByteCompletedEventHandler InvoicePrintPendingListByteCompleted {
            add {
                InvoicePrintPendingListByteCompletedEventHandler InvoicePrintPendingListByteCompletedEvent_ = this.InvoicePrintPendingListByteCompletedEvent;
                InvoicePrintPendingListByteCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePrintPendingListByteCompletedEvent_;
                    // CompareExchange returns the prior field value whether or not it swapped, so
                    // one call both tests success and supplies the next snapshot.
                    InvoicePrintPendingListByteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePrintPendingListByteCompletedEventHandler>(ref this.InvoicePrintPendingListByteCompletedEvent, ((InvoicePrintPendingListByteCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoicePrintPendingListByteCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoicePrintPendingListByteCompletedEventHandler InvoicePrintPendingListByteCompletedEvent_ = this.InvoicePrintPendingListByteCompletedEvent;
                InvoicePrintPendingListByteCompletedEventHandler snapshot;
                do {
                    snapshot = InvoicePrintPendingListByteCompletedEvent_;
                    // Trace: the field holds a, b; thread X removes a while thread Y adds c. If Y
                    // swaps first, X's exchange returns a, b, c, so X retries and stores b, c.
                    InvoicePrintPendingListByteCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoicePrintPendingListByteCompletedEventHandler>(ref this.InvoicePrintPendingListByteCompletedEvent, ((InvoicePrintPendingListByteCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoicePrintPendingListByteCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// This event is distinct from UpdateInvoiceStatusID_2Completed further down, and each has
        /// its own field.
        /// </summary>
        public event UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompleted {
            add {
                UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompletedEvent_ = this.UpdateInvoiceStatusIDCompletedEvent;
                UpdateInvoiceStatusIDCompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoiceStatusIDCompletedEvent_;
                    // Snapshot is reassigned at the top of each pass, before Combine, so the
                    // delegate being built always extends the value about to be compared.
                    UpdateInvoiceStatusIDCompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoiceStatusIDCompletedEventHandler>(ref this.UpdateInvoiceStatusIDCompletedEvent, ((UpdateInvoiceStatusIDCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)UpdateInvoiceStatusIDCompletedEvent_ != (object)snapshot);
            }
            remove {
                UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompletedEvent_ = this.UpdateInvoiceStatusIDCompletedEvent;
                UpdateInvoiceStatusIDCompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoiceStatusIDCompletedEvent_;
                    // Remove gives a fresh object unless nothing was removed or nothing remains.
                    // In every case the result still passes through the exchange.
                    UpdateInvoiceStatusIDCompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoiceStatusIDCompletedEventHandler>(ref this.UpdateInvoiceStatusIDCompletedEvent, ((UpdateInvoiceStatusIDCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)UpdateInvoiceStatusIDCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// These are the same compare-and-swap accessors applied to
        /// UpdateInvoicePrintedStatusCompletedEvent.
        /// </summary>
        public event UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompleted {
            add {
                UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompletedEvent_ = this.UpdateInvoicePrintedStatusCompletedEvent;
                UpdateInvoicePrintedStatusCompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoicePrintedStatusCompletedEvent_;
                    // Combine does not check for duplicates; if value is already in the list, it
                    // is appended again.
                    UpdateInvoicePrintedStatusCompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoicePrintedStatusCompletedEventHandler>(ref this.UpdateInvoicePrintedStatusCompletedEvent, ((UpdateInvoicePrintedStatusCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)UpdateInvoicePrintedStatusCompletedEvent_ != (object)snapshot);
            }
            remove {
                UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompletedEvent_ = this.UpdateInvoicePrintedStatusCompletedEvent;
                UpdateInvoicePrintedStatusCompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoicePrintedStatusCompletedEvent_;
                    // Example: the list h1, h2, h1 with value h1 gives h1, h2, since the last
                    // occurrence is the one removed.
                    UpdateInvoicePrintedStatusCompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoicePrintedStatusCompletedEventHandler>(ref this.UpdateInvoicePrintedStatusCompletedEvent, ((UpdateInvoicePrintedStatusCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)UpdateInvoicePrintedStatusCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Subscribing to this event never affects UpdateInvoiceStatusIDCompleted, because the two
        /// lists live in separate fields.
        /// </summary>
        public event UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2Completed {
            add {
                UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2CompletedEvent_ = this.UpdateInvoiceStatusID_2CompletedEvent;
                UpdateInvoiceStatusID_2CompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoiceStatusID_2CompletedEvent_;
                    // The exchange is atomic and acts as a full memory barrier, so the stored list
                    // is visible to other threads once the exchange succeeds.
                    UpdateInvoiceStatusID_2CompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoiceStatusID_2CompletedEventHandler>(ref this.UpdateInvoiceStatusID_2CompletedEvent, ((UpdateInvoiceStatusID_2CompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)UpdateInvoiceStatusID_2CompletedEvent_ != (object)snapshot);
            }
            remove {
                UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2CompletedEvent_ = this.UpdateInvoiceStatusID_2CompletedEvent;
                UpdateInvoiceStatusID_2CompletedEventHandler snapshot;
                do {
                    snapshot = UpdateInvoiceStatusID_2CompletedEvent_;
                    // Remove leaves snapshot untouched, so if the exchange fails the retry removes
                    // from the newer list instead.
                    UpdateInvoiceStatusID_2CompletedEvent_ = System.Threading.Interlocked.CompareExchange<UpdateInvoiceStatusID_2CompletedEventHandler>(ref this.UpdateInvoiceStatusID_2CompletedEvent, ((UpdateInvoiceStatusID_2CompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)UpdateInvoiceStatusID_2CompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Handlers for this event are stored only in CreateInvoicesForSaleOrderCompletedEvent; its
        /// accessors share no lock or state with any other event here.
        /// </summary>
        public event CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompleted {
            add {
                CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompletedEvent_ = this.CreateInvoicesForSaleOrderCompletedEvent;
                CreateInvoicesForSaleOrderCompletedEventHandler snapshot;
                do {
                    snapshot = CreateInvoicesForSaleOrderCompletedEvent_;
                    // When the loop ends, the local equals snapshot, the list that was just
                    // replaced; it is not used further.
                    CreateInvoicesForSaleOrderCompletedEvent_ = System.Threading.Interlocked.CompareExchange<CreateInvoicesForSaleOrderCompletedEventHandler>(ref this.CreateInvoicesForSaleOrderCompletedEvent, ((CreateInvoicesForSaleOrderCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)CreateInvoicesForSaleOrderCompletedEvent_ != (object)snapshot);
            }
            remove {
                CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompletedEvent_ = this.CreateInvoicesForSaleOrderCompletedEvent;
                CreateInvoicesForSaleOrderCompletedEventHandler snapshot;
                do {
                    snapshot = CreateInvoicesForSaleOrderCompletedEvent_;
                    // Removing a handler during a raise does not affect that raise if the raiser
                    // copied the field first, because a copied list is never altered in place.
                    CreateInvoicesForSaleOrderCompletedEvent_ = System.Threading.Interlocked.CompareExchange<CreateInvoicesForSaleOrderCompletedEventHandler>(ref this.CreateInvoicesForSaleOrderCompletedEvent, ((CreateInvoicesForSaleOrderCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)CreateInvoicesForSaleOrderCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// This is a separate event from CreateInvoicesForSaleOrderCompleted, with its own
        /// handlers.
        /// </summary>
        public event CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompleted {
            add {
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompletedEvent_ = this.CreateInvoicesAndPrintForSaleOrderCompletedEvent;
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler snapshot;
                do {
                    snapshot = CreateInvoicesAndPrintForSaleOrderCompletedEvent_;
                    // No thread ever waits on another here; a thread that loses the race only
                    // repeats its own short computation.
                    CreateInvoicesAndPrintForSaleOrderCompletedEvent_ = System.Threading.Interlocked.CompareExchange<CreateInvoicesAndPrintForSaleOrderCompletedEventHandler>(ref this.CreateInvoicesAndPrintForSaleOrderCompletedEvent, ((CreateInvoicesAndPrintForSaleOrderCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)CreateInvoicesAndPrintForSaleOrderCompletedEvent_ != (object)snapshot);
            }
            remove {
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompletedEvent_ = this.CreateInvoicesAndPrintForSaleOrderCompletedEvent;
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler snapshot;
                do {
                    snapshot = CreateInvoicesAndPrintForSaleOrderCompletedEvent_;
                    // A lambda written again elsewhere is a different method, so it does not match
                    // the subscribed one and Remove returns snapshot unchanged.
                    CreateInvoicesAndPrintForSaleOrderCompletedEvent_ = System.Threading.Interlocked.CompareExchange<CreateInvoicesAndPrintForSaleOrderCompletedEventHandler>(ref this.CreateInvoicesAndPrintForSaleOrderCompletedEvent, ((CreateInvoicesAndPrintForSaleOrderCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)CreateInvoicesAndPrintForSaleOrderCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Subscribe and unsubscribe each complete through a single atomic swap, so there is no
        /// window where the field holds a partial list.
        /// </summary>
        public event InvoiceReportCompletedEventHandler InvoiceReportCompleted {
            add {
                InvoiceReportCompletedEventHandler InvoiceReportCompletedEvent_ = this.InvoiceReportCompletedEvent;
                InvoiceReportCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceReportCompletedEvent_;
                    // Example from empty: the field is null and value is r. Combine gives r, and
                    // the exchange returns null, which equals snapshot, so the field holds r after
                    // one pass.
                    InvoiceReportCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceReportCompletedEventHandler>(ref this.InvoiceReportCompletedEvent, ((InvoiceReportCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoiceReportCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoiceReportCompletedEventHandler InvoiceReportCompletedEvent_ = this.InvoiceReportCompletedEvent;
                InvoiceReportCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceReportCompletedEvent_;
                    // Example: the field holds r and value is r. Remove gives null, the exchange
                    // stores null and returns r, which equals snapshot, and the loop ends.
                    InvoiceReportCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceReportCompletedEventHandler>(ref this.InvoiceReportCompletedEvent, ((InvoiceReportCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoiceReportCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// += and -= on this event may be called from any thread in any order.
        /// </summary>
        public event ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompleted {
            add {
                ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompletedEvent_ = this.ChangeSaleEmployeeInInvoiceCompletedEvent;
                ChangeSaleEmployeeInInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = ChangeSaleEmployeeInInvoiceCompletedEvent_;
                    // The loop re-runs Combine rather than merging lists, so the cost of a
                    // collision is one extra allocation.
                    ChangeSaleEmployeeInInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<ChangeSaleEmployeeInInvoiceCompletedEventHandler>(ref this.ChangeSaleEmployeeInInvoiceCompletedEvent, ((ChangeSaleEmployeeInInvoiceCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)ChangeSaleEmployeeInInvoiceCompletedEvent_ != (object)snapshot);
            }
            remove {
                ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompletedEvent_ = this.ChangeSaleEmployeeInInvoiceCompletedEvent;
                ChangeSaleEmployeeInInvoiceCompletedEventHandler snapshot;
                do {
                    snapshot = ChangeSaleEmployeeInInvoiceCompletedEvent_;
                    // Removing a list: value a, b taken from x, a, b, y gives x, y. From a, x, b
                    // it is not found and nothing changes.
                    ChangeSaleEmployeeInInvoiceCompletedEvent_ = System.Threading.Interlocked.CompareExchange<ChangeSaleEmployeeInInvoiceCompletedEventHandler>(ref this.ChangeSaleEmployeeInInvoiceCompletedEvent, ((ChangeSaleEmployeeInInvoiceCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)ChangeSaleEmployeeInInvoiceCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// If no one else changed the field, unsubscribing a handler added once returns the field
        /// to exactly the list it had before that add.
        /// </summary>
        public event InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompleted {
            add {
                InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompletedEvent_ = this.InvoiceDateUpdateCompletedEvent;
                InvoiceDateUpdateCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceDateUpdateCompletedEvent_;
                    // Success is judged only by the returned reference; the contents of the two
                    // lists are never compared.
                    InvoiceDateUpdateCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceDateUpdateCompletedEventHandler>(ref this.InvoiceDateUpdateCompletedEvent, ((InvoiceDateUpdateCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)InvoiceDateUpdateCompletedEvent_ != (object)snapshot);
            }
            remove {
                InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompletedEvent_ = this.InvoiceDateUpdateCompletedEvent;
                InvoiceDateUpdateCompletedEventHandler snapshot;
                do {
                    snapshot = InvoiceDateUpdateCompletedEvent_;
                    // Subscribers that never unsubscribe stay referenced by this field for as long
                    // as the wsMain instance is reachable.
                    InvoiceDateUpdateCompletedEvent_ = System.Threading.Interlocked.CompareExchange<InvoiceDateUpdateCompletedEventHandler>(ref this.InvoiceDateUpdateCompletedEvent, ((InvoiceDateUpdateCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)InvoiceDateUpdateCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// Handlers invoked from this list run in the order they were added.
        /// </summary>
        public event SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompleted {
            add {
                SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompletedEvent_ = this.SupplierReturnStatusListCompletedEvent;
                SupplierReturnStatusListCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnStatusListCompletedEvent_;
                    // A burst of concurrent subscribers may cause several retries each, but every
                    // pass either installs its list or learns the newer one.
                    SupplierReturnStatusListCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnStatusListCompletedEventHandler>(ref this.SupplierReturnStatusListCompletedEvent, ((SupplierReturnStatusListCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SupplierReturnStatusListCompletedEvent_ != (object)snapshot);
            }
            remove {
                SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompletedEvent_ = this.SupplierReturnStatusListCompletedEvent;
                SupplierReturnStatusListCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnStatusListCompletedEvent_;
                    // Remove with a null value returns snapshot, so -= null changes nothing.
                    SupplierReturnStatusListCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnStatusListCompletedEventHandler>(ref this.SupplierReturnStatusListCompletedEvent, ((SupplierReturnStatusListCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SupplierReturnStatusListCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// A handler attached here is not attached to SupplierReturnStatusListCompleted or
        /// SupplierReturnTrackableItemCompleted, even though the names are close.
        /// </summary>
        public event SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompleted {
            add {
                SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompletedEvent_ = this.SupplierReturnLookupListCompletedEvent;
                SupplierReturnLookupListCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnLookupListCompletedEvent_;
                    // Example: the field holds s1, and two threads add s2 and s3 at once. One
                    // thread stores s1, s2; the other's exchange returns that list, which does not
                    // match s1, so it retries and stores s1, s2, s3.
                    SupplierReturnLookupListCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnLookupListCompletedEventHandler>(ref this.SupplierReturnLookupListCompletedEvent, ((SupplierReturnLookupListCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SupplierReturnLookupListCompletedEvent_ != (object)snapshot);
            }
            remove {
                SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompletedEvent_ = this.SupplierReturnLookupListCompletedEvent;
                SupplierReturnLookupListCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnLookupListCompletedEvent_;
                    // The result is null when the last handler goes, and a later += starts again
                    // from null.
                    SupplierReturnLookupListCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnLookupListCompletedEventHandler>(ref this.SupplierReturnLookupListCompletedEvent, ((SupplierReturnLookupListCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SupplierReturnLookupListCompletedEvent_ != (object)snapshot);
            }
        }
        
        /// <summary>
        /// This event uses the same add and remove scheme as every event above it.
        /// </summary>
        public event SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompleted {
            add {
                SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompletedEvent_ = this.SupplierReturnTrackableItemCompletedEvent;
                SupplierReturnTrackableItemCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnTrackableItemCompletedEvent_;
                    // Combine followed by CompareExchange acts as one atomic append, since the
                    // stored list changes only when no other swap slipped in between.
                    SupplierReturnTrackableItemCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnTrackableItemCompletedEventHandler>(ref this.SupplierReturnTrackableItemCompletedEvent, ((SupplierReturnTrackableItemCompletedEventHandler)(System.Delegate.Combine(snapshot, value))), snapshot);
                } while ((object)SupplierReturnTrackableItemCompletedEvent_ != (object)snapshot);
            }
            remove {
                SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompletedEvent_ = this.SupplierReturnTrackableItemCompletedEvent;
                SupplierReturnTrackableItemCompletedEventHandler snapshot;
                do {
                    snapshot = SupplierReturnTrackableItemCompletedEvent_;
                    // After the loop the field no longer holds this occurrence of value. Any
                    // handler other threads added meanwhile is still there, because Remove ran on
                    // their newer list.
                    SupplierReturnTrackableItemCompletedEvent_ = System.Threading.Interlocked.CompareExchange<SupplierReturnTrackableItemCompletedEventHandler>(ref this.SupplierReturnTrackableItemCompletedEvent, ((SupplierReturnTrackableItemCompletedEventHandler)(System.Delegate.Remove(snapshot, value))), snapshot);
                } while ((object)SupplierReturnTrackableItemCompletedEvent_ != (object)snapshot);
            }
        }
    }
}
