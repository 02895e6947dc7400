/*
 * Declares the completion events of the wsMain client proxy, a System.Web.Services
 * SoapHttpClientProtocol subclass, covering sale order, commission discrepancy, URU profile and
 * sales and connection summary operations. Each event is backed by a private field of its own
 * delegate type that holds the current multicast invocation list. The public add and remove
 * accessors update that field without locks. Each reads a snapshot, builds a new immutable
 * delegate with Delegate.Combine or Delegate.Remove, and publishes it with
 * Interlocked.CompareExchange, retrying if another thread changed the field in between. The fields
 * share no state, so a subscription to one event never touches another event's list.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the invocation list behind SaleOrderConnectionListCompleted. With no initializer
        /// it defaults to null, which the accessors treat as an empty list because
        /// Delegate.Combine(null, handler) simply returns the handler.
        /// </summary>
        private SaleOrderConnectionListCompletedEventHandler SaleOrderConnectionListCompletedEvent;
        
        /// <summary>
        /// Backing list for SaleOrderConnectionListForReconciliationCompleted. It is only ever
        /// replaced as a whole and never mutated, because delegates are immutable and each add or
        /// remove publishes a fresh instance.
        /// </summary>
        private SaleOrderConnectionListForReconciliationCompletedEventHandler SaleOrderConnectionListForReconciliationCompletedEvent;
        
        /// <summary>
        /// Stores the subscribers of SaleOrderSearchForPendingFulfilmentInvoiceCompleted. A thread
        /// that has copied this reference keeps a stable list even if handlers are added
        /// afterwards.
        /// </summary>
        private SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent;
        
        /// <summary>
        /// Subscribers for the Byte variant of the pending fulfilment invoice search. This list is
        /// separate from the field above, so subscribing to one of the two events does not
        /// subscribe to the other.
        /// </summary>
        private SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent;
        
        /// <summary>
        /// Invocation list for SaleOrderSearchForFulfilmentInvoiceCompleted. It goes back to null
        /// when its last handler is removed, because Delegate.Remove yields null for an emptied
        /// list.
        /// </summary>
        private SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForFulfilmentInvoiceCompletedEvent;
        
        /// <summary>
        /// Backing store for CommissionDiscrepancySummaryCompleted. The accessors write it through
        /// Interlocked.CompareExchange, so concurrent subscribers cannot overwrite each other's
        /// changes.
        /// </summary>
        private CommissionDiscrepancySummaryCompletedEventHandler CommissionDiscrepancySummaryCompletedEvent;
        
        /// <summary>
        /// Holds handlers for CommissionDiscrepancyAnalysisCompleted. Its delegate type differs
        /// from the summary field's, and Delegate.Combine throws ArgumentException when merging
        /// delegates of different types, so static typing keeps each field to its own type.
        /// </summary>
        private CommissionDiscrepancyAnalysisCompletedEventHandler CommissionDiscrepancyAnalysisCompletedEvent;
        
        /// <summary>
        /// Invocation list for SaleOrderDetailSaveUndoAllocationCompleted. The same handler may
        /// appear several times if it was subscribed repeatedly, and it then runs once per entry.
        /// </summary>
        private SaleOrderDetailSaveUndoAllocationCompletedEventHandler SaleOrderDetailSaveUndoAllocationCompletedEvent;
        
        /// <summary>
        /// Stores SaleOrderDetailUpdateManualAllocationCompleted subscribers in the order their add
        /// calls succeeded, which is the order a multicast invocation calls them.
        /// </summary>
        private SaleOrderDetailUpdateManualAllocationCompletedEventHandler SaleOrderDetailUpdateManualAllocationCompletedEvent;
        
        /// <summary>
        /// Backing field for SaleOrderDetailUpdateManualUndoAllocationCompleted. The accessors
        /// declare a local with this same name, so inside them the unqualified name means the
        /// local, not this field.
        /// </summary>
        private SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler SaleOrderDetailUpdateManualUndoAllocationCompletedEvent;
        
        /// <summary>
        /// Subscribers for SaleOrderCreditControlApprovedCompleted. Reading it needs no lock,
        /// because a reference read is atomic and the delegate it points to never changes.
        /// </summary>
        private SaleOrderCreditControlApprovedCompletedEventHandler SaleOrderCreditControlApprovedCompletedEvent;
        
        /// <summary>
        /// Handler list behind SaleOrderMoveCreditControlCompleted. Null means no subscriber, and
        /// invoking a null delegate throws NullReferenceException, so a caller must copy the
        /// reference and check it before invoking.
        /// </summary>
        private SaleOrderMoveCreditControlCompletedEventHandler SaleOrderMoveCreditControlCompletedEvent;
        
        /// <summary>
        /// Backing store for SaleOrderAuthoriseCompleted. Because it is private, code outside the
        /// class can change it only through the add and remove accessors of the public event.
        /// </summary>
        private SaleOrderAuthoriseCompletedEventHandler SaleOrderAuthoriseCompletedEvent;
        
        /// <summary>
        /// Holds SaleOrderValidateCompleted handlers. The field is not volatile; the accessors rely
        /// on the full fence of Interlocked.CompareExchange, not on their initial plain read being
        /// current.
        /// </summary>
        private SaleOrderValidateCompletedEventHandler SaleOrderValidateCompletedEvent;
        
        /// <summary>
        /// Subscriber list for SaleOrderIdentityCheckCompleted. A stale initial read of it costs
        /// the accessors one extra loop pass but never loses a handler.
        /// </summary>
        private SaleOrderIdentityCheckCompletedEventHandler SaleOrderIdentityCheckCompletedEvent;
        
        /// <summary>
        /// Stores handlers for SaleOrderRejectCompleted. The list may mix static and instance
        /// handlers, and each one keeps its target object referenced for as long as it stays
        /// subscribed.
        /// </summary>
        private SaleOrderRejectCompletedEventHandler SaleOrderRejectCompletedEvent;
        
        /// <summary>
        /// Invocation list for RejectedOrderListForManagerCompleted, independent of the Byte
        /// variant declared next.
        /// </summary>
        private RejectedOrderListForManagerCompletedEventHandler RejectedOrderListForManagerCompletedEvent;
        
        /// <summary>
        /// Backing field for RejectedOrderListForManagerByteCompleted. Its delegate type is its
        /// own, so only handlers matching that signature can be stored here.
        /// </summary>
        private RejectedOrderListForManagerByteCompletedEventHandler RejectedOrderListForManagerByteCompletedEvent;
        
        /// <summary>
        /// Holds URUProfileListCompleted handlers. A list of n entries here grows to n + 1 after
        /// one successful add of a single-method handler.
        /// </summary>
        private URUProfileListCompletedEventHandler URUProfileListCompletedEvent;
        
        /// <summary>
        /// Subscribers of URUProfileDeatailListCompleted. An add appends all entries of the added
        /// delegate, so adding a two-handler delegate adds two entries.
        /// </summary>
        private URUProfileDeatailListCompletedEventHandler URUProfileDeatailListCompletedEvent;
        
        /// <summary>
        /// Handler list for SaleOrderHistoryListCompleted. Delegate.Remove of a multi-entry
        /// delegate only takes effect when that whole sequence appears contiguously in this list.
        /// </summary>
        private SaleOrderHistoryListCompletedEventHandler SaleOrderHistoryListCompletedEvent;
        
        /// <summary>
        /// Backing store for OriginalSaleOrderCompleted. Updates replace the reference rather than
        /// editing the list, so a copy of the list taken before a remove still includes the removed
        /// handler.
        /// </summary>
        private OriginalSaleOrderCompletedEventHandler OriginalSaleOrderCompletedEvent;
        
        /// <summary>
        /// Subscribers of SalesAndConnectionSummaryLoadLookupCompleted, kept apart from the
        /// SalesAndConnectionSummaryCompleted list declared next.
        /// </summary>
        private SalesAndConnectionSummaryLoadLookupCompletedEventHandler SalesAndConnectionSummaryLoadLookupCompletedEvent;
        
        /// <summary>
        /// Invocation list for SalesAndConnectionSummaryCompleted. Its event's accessors below
        /// write it through one CompareExchange per loop pass.
        /// </summary>
        private SalesAndConnectionSummaryCompletedEventHandler SalesAndConnectionSummaryCompletedEvent;
        
        /// <summary>
        /// Public face of SaleOrderConnectionListCompleted. The explicit accessors turn each
        /// subscription change into a lock-free compare-and-swap on the private field, so handlers
        /// added from several threads at once are all kept.
        /// </summary>
        public event SaleOrderConnectionListCompletedEventHandler SaleOrderConnectionListCompleted {
            // Appends value to the list. Combine puts the new handler last, so with h1 already
            // subscribed, adding h2 gives [h1, h2], invoked in that order.
            add {
                // Takes one plain read of the field as the starting guess. The local shadows the
                // field's name, which is why the CompareExchange call must use "this." to reach
                // the field itself.
                SaleOrderConnectionListCompletedEventHandler SaleOrderConnectionListCompletedEvent = this.SaleOrderConnectionListCompletedEvent;
                // Holds the value the current attempt started from; CompareExchange must still
                // find this value in the field for the swap to take effect.
                SaleOrderConnectionListCompletedEventHandler previous;
                // The loop condition casts both sides to object, making it a reference test.
                // Delegate == compares invocation lists, so an equal but different delegate
                // installed by another thread would otherwise end the loop even though the swap
                // failed.
                do {
                    // On a retry, previous becomes the value CompareExchange just reported, so the
                    // next Combine builds on the other thread's list instead of discarding it.
                    previous = SaleOrderConnectionListCompletedEvent;
                    // Builds the new delegate without touching the field. If previous is null,
                    // Combine returns value itself; the cast is needed because Combine is typed to
                    // return System.Delegate.
                    SaleOrderConnectionListCompletedEventHandler updated = ((SaleOrderConnectionListCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Stores updated only if the field still references previous, and always
                    // returns what the field held before the call. Keeping that result lets the
                    // next pass use it as its snapshot without rereading the field.
                    SaleOrderConnectionListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderConnectionListCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderConnectionListCompletedEvent != (object)previous);
            }
            // Removes value. Delegate.Remove drops only the last occurrence, so removing h1 from
            // [h1, h2, h1] leaves [h1, h2]. Removing a handler not in the list returns previous
            // unchanged, so the swap is a no-op that still ends the loop.
            remove {
                // Same snapshot read as in add; an outdated value here only costs one extra pass.
                SaleOrderConnectionListCompletedEventHandler SaleOrderConnectionListCompletedEvent = this.SaleOrderConnectionListCompletedEvent;
                SaleOrderConnectionListCompletedEventHandler previous;
                do {
                    previous = SaleOrderConnectionListCompletedEvent;
                    // Remove builds a new delegate and leaves previous intact, so a failed swap
                    // leaves nothing to undo.
                    SaleOrderConnectionListCompletedEventHandler updated = ((SaleOrderConnectionListCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    // Race trace: the field holds [h1, h2], thread A removes h2, and thread B adds
                    // h3 first. A's swap finds [h1, h2, h3] instead of its snapshot, so it fails
                    // and returns that list. A's next pass computes [h1, h3] from it.
                    SaleOrderConnectionListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderConnectionListCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderConnectionListCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Subscription point for SaleOrderConnectionListForReconciliationCompleted. Its accessors
        /// run the same snapshot, combine and swap loop, applied only to its own backing field.
        /// </summary>
        public event SaleOrderConnectionListForReconciliationCompletedEventHandler SaleOrderConnectionListForReconciliationCompleted {
            // Adding the same handler twice is not rejected; the list then holds it twice and it
            // runs twice per invocation.
            add {
                SaleOrderConnectionListForReconciliationCompletedEventHandler SaleOrderConnectionListForReconciliationCompletedEvent = this.SaleOrderConnectionListForReconciliationCompletedEvent;
                SaleOrderConnectionListForReconciliationCompletedEventHandler previous;
                do {
                    previous = SaleOrderConnectionListForReconciliationCompletedEvent;
                    SaleOrderConnectionListForReconciliationCompletedEventHandler updated = ((SaleOrderConnectionListForReconciliationCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Trace of two concurrent adds on an empty field: A and B both read null as
                    // their snapshot, and B swaps in hB first. A's swap then returns hB instead of
                    // null, and A's second pass combines to [hB, hA].
                    SaleOrderConnectionListForReconciliationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderConnectionListForReconciliationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderConnectionListForReconciliationCompletedEvent != (object)previous);
            }
            // Removing null is harmless. Remove(previous, null) returns previous, so the swap
            // stores the same reference and the loop ends at once.
            remove {
                SaleOrderConnectionListForReconciliationCompletedEventHandler SaleOrderConnectionListForReconciliationCompletedEvent = this.SaleOrderConnectionListForReconciliationCompletedEvent;
                SaleOrderConnectionListForReconciliationCompletedEventHandler previous;
                do {
                    previous = SaleOrderConnectionListForReconciliationCompletedEvent;
                    SaleOrderConnectionListForReconciliationCompletedEventHandler updated = ((SaleOrderConnectionListForReconciliationCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderConnectionListForReconciliationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderConnectionListForReconciliationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderConnectionListForReconciliationCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderSearchForPendingFulfilmentInvoiceCompleted. The accessors hold no
        /// lock, so an add never waits on another thread, and each failed pass means some other add
        /// or remove on this field succeeded.
        /// </summary>
        public event SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceCompleted {
            // The compiler requires value to be of this event's handler type, so casting Combine's
            // result back to that type cannot fail.
            add {
                SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent = this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent;
                SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent;
                    SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler updated = ((SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Interlocked.CompareExchange acts as a full memory fence, which makes the new
                    // list visible to later reads of the field on other threads.
                    SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent != (object)previous);
            }
            // Remove matches entries by delegate equality, meaning the same target and method. A
            // new delegate created from the same method and object therefore removes the earlier
            // subscription.
            remove {
                SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent = this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent;
                SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent;
                    SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler updated = ((SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Completion event for the Byte variant of the pending fulfilment invoice search. Handlers
        /// subscribed here are not called for the non-Byte event above, because the two lists live
        /// in different fields.
        /// </summary>
        public event SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceByteCompleted {
            // Combining a multicast value appends all of its entries in order: adding [h2, h3] to
            // [h1] gives [h1, h2, h3].
            add {
                SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent = this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent;
                SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent;
                    SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler updated = ((SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent != (object)previous);
            }
            // Removing a multicast value only works when its entries appear together in that
            // order. [h2, h3] comes out of [h1, h2, h3], but removing [h3, h2] changes nothing.
            remove {
                SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent = this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent;
                SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent;
                    SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler updated = ((SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderSearchForFulfilmentInvoiceCompleted. Any change to its accessors must
        /// keep the rule that the field is written only by a CompareExchange whose expected value
        /// is the snapshot the new delegate was built from.
        /// </summary>
        public event SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForFulfilmentInvoiceCompleted {
            add {
                // Reading the field once, outside the loop, is enough, because every later pass
                // takes its snapshot from CompareExchange's return value.
                SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForFulfilmentInvoiceCompletedEvent = this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent;
                SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForFulfilmentInvoiceCompletedEvent;
                    SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler updated = ((SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // When this swap succeeds, the returned value and previous are the same
                    // reference and the loop exits. A plain assignment here could drop a handler
                    // another thread had just published.
                    SaleOrderSearchForFulfilmentInvoiceCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForFulfilmentInvoiceCompletedEvent != (object)previous);
            }
            // Unsubscribing a handler that was already removed leaves the list as it is, so
            // repeated removes are harmless.
            remove {
                SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler SaleOrderSearchForFulfilmentInvoiceCompletedEvent = this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent;
                SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler previous;
                do {
                    previous = SaleOrderSearchForFulfilmentInvoiceCompletedEvent;
                    SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler updated = ((SaleOrderSearchForFulfilmentInvoiceCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderSearchForFulfilmentInvoiceCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderSearchForFulfilmentInvoiceCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderSearchForFulfilmentInvoiceCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for CommissionDiscrepancySummaryCompleted. Its handler type differs from the
        /// analysis event's, so the two cannot share a backing field.
        /// </summary>
        public event CommissionDiscrepancySummaryCompletedEventHandler CommissionDiscrepancySummaryCompleted {
            // Example with the field at null: adding h1 gives a snapshot of null and Combine
            // returns h1 itself. CompareExchange finds null, stores h1 and returns null, which
            // matches previous and ends the loop.
            add {
                CommissionDiscrepancySummaryCompletedEventHandler CommissionDiscrepancySummaryCompletedEvent = this.CommissionDiscrepancySummaryCompletedEvent;
                CommissionDiscrepancySummaryCompletedEventHandler previous;
                do {
                    previous = CommissionDiscrepancySummaryCompletedEvent;
                    CommissionDiscrepancySummaryCompletedEventHandler updated = ((CommissionDiscrepancySummaryCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    CommissionDiscrepancySummaryCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.CommissionDiscrepancySummaryCompletedEvent, updated, previous);
                }
                while ((object)CommissionDiscrepancySummaryCompletedEvent != (object)previous);
            }
            // Example with the field holding only h1: removing h1 gives Remove(h1, h1) = null, the
            // swap stores null, and the event has no subscribers again.
            remove {
                CommissionDiscrepancySummaryCompletedEventHandler CommissionDiscrepancySummaryCompletedEvent = this.CommissionDiscrepancySummaryCompletedEvent;
                CommissionDiscrepancySummaryCompletedEventHandler previous;
                do {
                    previous = CommissionDiscrepancySummaryCompletedEvent;
                    CommissionDiscrepancySummaryCompletedEventHandler updated = ((CommissionDiscrepancySummaryCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    CommissionDiscrepancySummaryCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.CommissionDiscrepancySummaryCompletedEvent, updated, previous);
                }
                while ((object)CommissionDiscrepancySummaryCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for CommissionDiscrepancyAnalysisCompleted, independent of the summary event
        /// above; subscribing to one never subscribes to the other.
        /// </summary>
        public event CommissionDiscrepancyAnalysisCompletedEventHandler CommissionDiscrepancyAnalysisCompleted {
            // Each successful pass creates a new delegate object, so handlers already being
            // invoked from an earlier copy of the list are unaffected by this add.
            add {
                CommissionDiscrepancyAnalysisCompletedEventHandler CommissionDiscrepancyAnalysisCompletedEvent = this.CommissionDiscrepancyAnalysisCompletedEvent;
                CommissionDiscrepancyAnalysisCompletedEventHandler previous;
                do {
                    previous = CommissionDiscrepancyAnalysisCompletedEvent;
                    CommissionDiscrepancyAnalysisCompletedEventHandler updated = ((CommissionDiscrepancyAnalysisCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    CommissionDiscrepancyAnalysisCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.CommissionDiscrepancyAnalysisCompletedEvent, updated, previous);
                }
                while ((object)CommissionDiscrepancyAnalysisCompletedEvent != (object)previous);
            }
            // A removal that loses a race retries against the newer list, so a handler another
            // thread added in the meantime is kept, not erased.
            remove {
                CommissionDiscrepancyAnalysisCompletedEventHandler CommissionDiscrepancyAnalysisCompletedEvent = this.CommissionDiscrepancyAnalysisCompletedEvent;
                CommissionDiscrepancyAnalysisCompletedEventHandler previous;
                do {
                    previous = CommissionDiscrepancyAnalysisCompletedEvent;
                    CommissionDiscrepancyAnalysisCompletedEventHandler updated = ((CommissionDiscrepancyAnalysisCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    CommissionDiscrepancyAnalysisCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.CommissionDiscrepancyAnalysisCompletedEvent, updated, previous);
                }
                while ((object)CommissionDiscrepancyAnalysisCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderDetailSaveUndoAllocationCompleted. The loop in each accessor has no
        /// retry limit, but under contention every failed pass matches a change that another thread
        /// did complete.
        /// </summary>
        public event SaleOrderDetailSaveUndoAllocationCompletedEventHandler SaleOrderDetailSaveUndoAllocationCompleted {
            // With h1 subscribed twice and h2 once, as [h1, h2, h1], this add of h2 gives [h1, h2,
            // h1, h2].
            add {
                SaleOrderDetailSaveUndoAllocationCompletedEventHandler SaleOrderDetailSaveUndoAllocationCompletedEvent = this.SaleOrderDetailSaveUndoAllocationCompletedEvent;
                SaleOrderDetailSaveUndoAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailSaveUndoAllocationCompletedEvent;
                    SaleOrderDetailSaveUndoAllocationCompletedEventHandler updated = ((SaleOrderDetailSaveUndoAllocationCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderDetailSaveUndoAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailSaveUndoAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailSaveUndoAllocationCompletedEvent != (object)previous);
            }
            // Removing h1 from [h1, h2, h1] takes out the later copy, giving [h1, h2]; a second
            // remove of h1 then gives [h2].
            remove {
                SaleOrderDetailSaveUndoAllocationCompletedEventHandler SaleOrderDetailSaveUndoAllocationCompletedEvent = this.SaleOrderDetailSaveUndoAllocationCompletedEvent;
                SaleOrderDetailSaveUndoAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailSaveUndoAllocationCompletedEvent;
                    SaleOrderDetailSaveUndoAllocationCompletedEventHandler updated = ((SaleOrderDetailSaveUndoAllocationCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderDetailSaveUndoAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailSaveUndoAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailSaveUndoAllocationCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderDetailUpdateManualAllocationCompleted, exposing only add and remove.
        /// Even inside the class, an event with explicit accessors cannot be invoked by its name;
        /// invocation has to go through the private field.
        /// </summary>
        public event SaleOrderDetailUpdateManualAllocationCompletedEventHandler SaleOrderDetailUpdateManualAllocationCompleted {
            // Snapshot, build and swap make up one attempt. A concurrent writer acting between the
            // snapshot and the swap only causes another attempt.
            add {
                SaleOrderDetailUpdateManualAllocationCompletedEventHandler SaleOrderDetailUpdateManualAllocationCompletedEvent = this.SaleOrderDetailUpdateManualAllocationCompletedEvent;
                SaleOrderDetailUpdateManualAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailUpdateManualAllocationCompletedEvent;
                    SaleOrderDetailUpdateManualAllocationCompletedEventHandler updated = ((SaleOrderDetailUpdateManualAllocationCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderDetailUpdateManualAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailUpdateManualAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailUpdateManualAllocationCompletedEvent != (object)previous);
            }
            // Removal mirrors the add loop using Delegate.Remove. The field's type stays fixed,
            // because Remove on two delegates of the same type returns that type or null.
            remove {
                SaleOrderDetailUpdateManualAllocationCompletedEventHandler SaleOrderDetailUpdateManualAllocationCompletedEvent = this.SaleOrderDetailUpdateManualAllocationCompletedEvent;
                SaleOrderDetailUpdateManualAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailUpdateManualAllocationCompletedEvent;
                    SaleOrderDetailUpdateManualAllocationCompletedEventHandler updated = ((SaleOrderDetailUpdateManualAllocationCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderDetailUpdateManualAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailUpdateManualAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailUpdateManualAllocationCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderDetailUpdateManualUndoAllocationCompleted. It is separate from the
        /// manual allocation event above, so undo subscribers are tracked in their own list.
        /// </summary>
        public event SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler SaleOrderDetailUpdateManualUndoAllocationCompleted {
            // Example under contention: if a remove on this event succeeds between this snapshot
            // and the swap, the swap fails and the next pass combines value onto the shortened
            // list.
            add {
                SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler SaleOrderDetailUpdateManualUndoAllocationCompletedEvent = this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent;
                SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailUpdateManualUndoAllocationCompletedEvent;
                    SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler updated = ((SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderDetailUpdateManualUndoAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailUpdateManualUndoAllocationCompletedEvent != (object)previous);
            }
            // When the field is null, Remove(null, value) returns null, so unsubscribing from an
            // event with no handlers stores null again and exits after one pass.
            remove {
                SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler SaleOrderDetailUpdateManualUndoAllocationCompletedEvent = this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent;
                SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler previous;
                do {
                    previous = SaleOrderDetailUpdateManualUndoAllocationCompletedEvent;
                    SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler updated = ((SaleOrderDetailUpdateManualUndoAllocationCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderDetailUpdateManualUndoAllocationCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderDetailUpdateManualUndoAllocationCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderCreditControlApprovedCompleted. A new subscription applies to any
        /// invocation that reads the field after the swap, but not to one that copied the list
        /// earlier.
        /// </summary>
        public event SaleOrderCreditControlApprovedCompletedEventHandler SaleOrderCreditControlApprovedCompleted {
            // The loop makes this add atomic with respect to other adds and removes on this event
            // only; it sets no order relative to subscriptions on other events.
            add {
                SaleOrderCreditControlApprovedCompletedEventHandler SaleOrderCreditControlApprovedCompletedEvent = this.SaleOrderCreditControlApprovedCompletedEvent;
                SaleOrderCreditControlApprovedCompletedEventHandler previous;
                do {
                    previous = SaleOrderCreditControlApprovedCompletedEvent;
                    SaleOrderCreditControlApprovedCompletedEventHandler updated = ((SaleOrderCreditControlApprovedCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderCreditControlApprovedCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderCreditControlApprovedCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderCreditControlApprovedCompletedEvent != (object)previous);
            }
            // Example: the field holds [h1, h2, h3] and h2 is removed. previous is that list,
            // Remove gives [h1, h3], and the swap succeeds if no other thread changed the field in
            // between.
            remove {
                SaleOrderCreditControlApprovedCompletedEventHandler SaleOrderCreditControlApprovedCompletedEvent = this.SaleOrderCreditControlApprovedCompletedEvent;
                SaleOrderCreditControlApprovedCompletedEventHandler previous;
                do {
                    previous = SaleOrderCreditControlApprovedCompletedEvent;
                    SaleOrderCreditControlApprovedCompletedEventHandler updated = ((SaleOrderCreditControlApprovedCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderCreditControlApprovedCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderCreditControlApprovedCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderCreditControlApprovedCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderMoveCreditControlCompleted. Its whole state is the single reference
        /// in the private field, so no lock object or counter has to be kept in step with it.
        /// </summary>
        public event SaleOrderMoveCreditControlCompletedEventHandler SaleOrderMoveCreditControlCompleted {
            // A handler added here runs last among the handlers present at the moment of the
            // successful swap.
            add {
                SaleOrderMoveCreditControlCompletedEventHandler SaleOrderMoveCreditControlCompletedEvent = this.SaleOrderMoveCreditControlCompletedEvent;
                SaleOrderMoveCreditControlCompletedEventHandler previous;
                do {
                    previous = SaleOrderMoveCreditControlCompletedEvent;
                    SaleOrderMoveCreditControlCompletedEventHandler updated = ((SaleOrderMoveCreditControlCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderMoveCreditControlCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderMoveCreditControlCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderMoveCreditControlCompletedEvent != (object)previous);
            }
            // If another thread removes the same handler first, this pass's swap fails. The
            // retry's Remove finds nothing to take out, so the swap stores the newer list
            // unchanged and only one removal happens in total.
            remove {
                SaleOrderMoveCreditControlCompletedEventHandler SaleOrderMoveCreditControlCompletedEvent = this.SaleOrderMoveCreditControlCompletedEvent;
                SaleOrderMoveCreditControlCompletedEventHandler previous;
                do {
                    previous = SaleOrderMoveCreditControlCompletedEvent;
                    SaleOrderMoveCreditControlCompletedEventHandler updated = ((SaleOrderMoveCreditControlCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderMoveCreditControlCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderMoveCreditControlCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderMoveCreditControlCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderAuthoriseCompleted. Its accessors maintain only the private field's
        /// list of handlers.
        /// </summary>
        public event SaleOrderAuthoriseCompletedEventHandler SaleOrderAuthoriseCompleted {
            // If three threads add at once, at most one swap succeeds per round. Each losing
            // thread retries on a list that now includes the winner's handler.
            add {
                SaleOrderAuthoriseCompletedEventHandler SaleOrderAuthoriseCompletedEvent = this.SaleOrderAuthoriseCompletedEvent;
                SaleOrderAuthoriseCompletedEventHandler previous;
                do {
                    previous = SaleOrderAuthoriseCompletedEvent;
                    SaleOrderAuthoriseCompletedEventHandler updated = ((SaleOrderAuthoriseCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderAuthoriseCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderAuthoriseCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderAuthoriseCompletedEvent != (object)previous);
            }
            // A removal can leave an empty, single or multicast result. From [h1, h2], removing h1
            // leaves the single delegate h2, which the field then holds directly.
            remove {
                SaleOrderAuthoriseCompletedEventHandler SaleOrderAuthoriseCompletedEvent = this.SaleOrderAuthoriseCompletedEvent;
                SaleOrderAuthoriseCompletedEventHandler previous;
                do {
                    previous = SaleOrderAuthoriseCompletedEvent;
                    SaleOrderAuthoriseCompletedEventHandler updated = ((SaleOrderAuthoriseCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderAuthoriseCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderAuthoriseCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderAuthoriseCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderValidateCompleted. Its add and remove run on the caller's thread and
        /// return only after their change is in the field.
        /// </summary>
        public event SaleOrderValidateCompletedEventHandler SaleOrderValidateCompleted {
            // Because the swap is conditional, a successful return means value is in the list that
            // was current at that moment, though a later remove can take it out again.
            add {
                SaleOrderValidateCompletedEventHandler SaleOrderValidateCompletedEvent = this.SaleOrderValidateCompletedEvent;
                SaleOrderValidateCompletedEventHandler previous;
                do {
                    previous = SaleOrderValidateCompletedEvent;
                    SaleOrderValidateCompletedEventHandler updated = ((SaleOrderValidateCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderValidateCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderValidateCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderValidateCompletedEvent != (object)previous);
            }
            // Removal compares entries with Equals, so two lambda instances with identical code
            // but separate closures may not match. The delegate instance used to subscribe should
            // be kept if it has to be removed later.
            remove {
                SaleOrderValidateCompletedEventHandler SaleOrderValidateCompletedEvent = this.SaleOrderValidateCompletedEvent;
                SaleOrderValidateCompletedEventHandler previous;
                do {
                    previous = SaleOrderValidateCompletedEvent;
                    SaleOrderValidateCompletedEventHandler updated = ((SaleOrderValidateCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderValidateCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderValidateCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderValidateCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderIdentityCheckCompleted, whose handler list is held in the private
        /// field declared for it.
        /// </summary>
        public event SaleOrderIdentityCheckCompletedEventHandler SaleOrderIdentityCheckCompleted {
            // Trace with h1 present and two threads adding h2 and h3: whichever thread swaps first
            // wins its pass. The list ends as [h1, h2, h3] or [h1, h3, h2] depending on that
            // order.
            add {
                SaleOrderIdentityCheckCompletedEventHandler SaleOrderIdentityCheckCompletedEvent = this.SaleOrderIdentityCheckCompletedEvent;
                SaleOrderIdentityCheckCompletedEventHandler previous;
                do {
                    previous = SaleOrderIdentityCheckCompletedEvent;
                    SaleOrderIdentityCheckCompletedEventHandler updated = ((SaleOrderIdentityCheckCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderIdentityCheckCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderIdentityCheckCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderIdentityCheckCompletedEvent != (object)previous);
            }
            // Remove does not throw for an absent handler; the loop just rewrites the current
            // reference and exits.
            remove {
                SaleOrderIdentityCheckCompletedEventHandler SaleOrderIdentityCheckCompletedEvent = this.SaleOrderIdentityCheckCompletedEvent;
                SaleOrderIdentityCheckCompletedEventHandler previous;
                do {
                    previous = SaleOrderIdentityCheckCompletedEvent;
                    SaleOrderIdentityCheckCompletedEventHandler updated = ((SaleOrderIdentityCheckCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderIdentityCheckCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderIdentityCheckCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderIdentityCheckCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderRejectCompleted. Its list grows by one entry for each successful add
        /// of a single handler and shrinks by one for each remove that finds its handler.
        /// </summary>
        public event SaleOrderRejectCompletedEventHandler SaleOrderRejectCompleted {
            // A retry rebuilds the combined delegate from scratch; the updated value from a failed
            // pass is discarded, not patched.
            add {
                SaleOrderRejectCompletedEventHandler SaleOrderRejectCompletedEvent = this.SaleOrderRejectCompletedEvent;
                SaleOrderRejectCompletedEventHandler previous;
                do {
                    previous = SaleOrderRejectCompletedEvent;
                    SaleOrderRejectCompletedEventHandler updated = ((SaleOrderRejectCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderRejectCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderRejectCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderRejectCompletedEvent != (object)previous);
            }
            // Example: the field holds [h1, h1]. One remove of h1 leaves the single delegate h1,
            // which is still subscribed once.
            remove {
                SaleOrderRejectCompletedEventHandler SaleOrderRejectCompletedEvent = this.SaleOrderRejectCompletedEvent;
                SaleOrderRejectCompletedEventHandler previous;
                do {
                    previous = SaleOrderRejectCompletedEvent;
                    SaleOrderRejectCompletedEventHandler updated = ((SaleOrderRejectCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderRejectCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderRejectCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderRejectCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for RejectedOrderListForManagerCompleted, with its own delegate type, separate
        /// from the Byte variant that follows.
        /// </summary>
        public event RejectedOrderListForManagerCompletedEventHandler RejectedOrderListForManagerCompleted {
            // Combine's output is cast to this event's handler type because the field is typed to
            // it. The generic CompareExchange<T> overload keeps that type through the swap.
            add {
                RejectedOrderListForManagerCompletedEventHandler RejectedOrderListForManagerCompletedEvent = this.RejectedOrderListForManagerCompletedEvent;
                RejectedOrderListForManagerCompletedEventHandler previous;
                do {
                    previous = RejectedOrderListForManagerCompletedEvent;
                    RejectedOrderListForManagerCompletedEventHandler updated = ((RejectedOrderListForManagerCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    RejectedOrderListForManagerCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.RejectedOrderListForManagerCompletedEvent, updated, previous);
                }
                while ((object)RejectedOrderListForManagerCompletedEvent != (object)previous);
            }
            // Trace: the field holds [h1, h2] and h2 is being removed while another thread adds h3
            // and then h4 before this swap. The first failed swap returns [h1, h2, h3], the next
            // may return [h1, h2, h3, h4], and the final list is [h1, h3, h4].
            remove {
                RejectedOrderListForManagerCompletedEventHandler RejectedOrderListForManagerCompletedEvent = this.RejectedOrderListForManagerCompletedEvent;
                RejectedOrderListForManagerCompletedEventHandler previous;
                do {
                    previous = RejectedOrderListForManagerCompletedEvent;
                    RejectedOrderListForManagerCompletedEventHandler updated = ((RejectedOrderListForManagerCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    RejectedOrderListForManagerCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.RejectedOrderListForManagerCompletedEvent, updated, previous);
                }
                while ((object)RejectedOrderListForManagerCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for the Byte variant, RejectedOrderListForManagerByteCompleted. Changes here leave
        /// the handlers of the non-Byte list above untouched.
        /// </summary>
        public event RejectedOrderListForManagerByteCompletedEventHandler RejectedOrderListForManagerByteCompleted {
            // The initial read needs no fence. A stale null or older list only makes the first
            // CompareExchange fail and return the current value.
            add {
                RejectedOrderListForManagerByteCompletedEventHandler RejectedOrderListForManagerByteCompletedEvent = this.RejectedOrderListForManagerByteCompletedEvent;
                RejectedOrderListForManagerByteCompletedEventHandler previous;
                do {
                    previous = RejectedOrderListForManagerByteCompletedEvent;
                    RejectedOrderListForManagerByteCompletedEventHandler updated = ((RejectedOrderListForManagerByteCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    RejectedOrderListForManagerByteCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.RejectedOrderListForManagerByteCompletedEvent, updated, previous);
                }
                while ((object)RejectedOrderListForManagerByteCompletedEvent != (object)previous);
            }
            // Once this remove's swap succeeds, later reads of the field no longer include the
            // handler, unless the list held another copy of it.
            remove {
                RejectedOrderListForManagerByteCompletedEventHandler RejectedOrderListForManagerByteCompletedEvent = this.RejectedOrderListForManagerByteCompletedEvent;
                RejectedOrderListForManagerByteCompletedEventHandler previous;
                do {
                    previous = RejectedOrderListForManagerByteCompletedEvent;
                    RejectedOrderListForManagerByteCompletedEventHandler updated = ((RejectedOrderListForManagerByteCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    RejectedOrderListForManagerByteCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.RejectedOrderListForManagerByteCompletedEvent, updated, previous);
                }
                while ((object)RejectedOrderListForManagerByteCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for URUProfileListCompleted. Subscriptions here change only the
        /// URUProfileListCompletedEvent field.
        /// </summary>
        public event URUProfileListCompletedEventHandler URUProfileListCompleted {
            // An add and a remove of the same handler may run concurrently. Each conditional swap
            // sees the other's result, so the outcome matches one of the two serial orders.
            add {
                URUProfileListCompletedEventHandler URUProfileListCompletedEvent = this.URUProfileListCompletedEvent;
                URUProfileListCompletedEventHandler previous;
                do {
                    previous = URUProfileListCompletedEvent;
                    URUProfileListCompletedEventHandler updated = ((URUProfileListCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    URUProfileListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.URUProfileListCompletedEvent, updated, previous);
                }
                while ((object)URUProfileListCompletedEvent != (object)previous);
            }
            // If the list is [h1] and two threads remove h1 at once, one stores null. The other
            // then computes Remove(null, h1) = null, so the field ends empty without error.
            remove {
                URUProfileListCompletedEventHandler URUProfileListCompletedEvent = this.URUProfileListCompletedEvent;
                URUProfileListCompletedEventHandler previous;
                do {
                    previous = URUProfileListCompletedEvent;
                    URUProfileListCompletedEventHandler updated = ((URUProfileListCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    URUProfileListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.URUProfileListCompletedEvent, updated, previous);
                }
                while ((object)URUProfileListCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for URUProfileDeatailListCompleted. It sits next to the URUProfileList event above
        /// but holds its own handler list.
        /// </summary>
        public event URUProfileDeatailListCompletedEventHandler URUProfileDeatailListCompleted {
            // Each pass rereads nothing beyond one reference. The cost of a retry is a new Combine
            // over the current list, which grows with the list's length.
            add {
                URUProfileDeatailListCompletedEventHandler URUProfileDeatailListCompletedEvent = this.URUProfileDeatailListCompletedEvent;
                URUProfileDeatailListCompletedEventHandler previous;
                do {
                    previous = URUProfileDeatailListCompletedEvent;
                    URUProfileDeatailListCompletedEventHandler updated = ((URUProfileDeatailListCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    URUProfileDeatailListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.URUProfileDeatailListCompletedEvent, updated, previous);
                }
                while ((object)URUProfileDeatailListCompletedEvent != (object)previous);
            }
            // A handler subscribed twice needs two removes; after the first, one copy stays and
            // still runs.
            remove {
                URUProfileDeatailListCompletedEventHandler URUProfileDeatailListCompletedEvent = this.URUProfileDeatailListCompletedEvent;
                URUProfileDeatailListCompletedEventHandler previous;
                do {
                    previous = URUProfileDeatailListCompletedEvent;
                    URUProfileDeatailListCompletedEventHandler updated = ((URUProfileDeatailListCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    URUProfileDeatailListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.URUProfileDeatailListCompletedEvent, updated, previous);
                }
                while ((object)URUProfileDeatailListCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SaleOrderHistoryListCompleted. Its accessors depend on no other field, so it
        /// can be changed independently of the other events.
        /// </summary>
        public event SaleOrderHistoryListCompletedEventHandler SaleOrderHistoryListCompleted {
            // Example starting from null: adding h1 stores h1, adding h1 again stores [h1, h1],
            // and each invocation then calls h1 twice.
            add {
                SaleOrderHistoryListCompletedEventHandler SaleOrderHistoryListCompletedEvent = this.SaleOrderHistoryListCompletedEvent;
                SaleOrderHistoryListCompletedEventHandler previous;
                do {
                    previous = SaleOrderHistoryListCompletedEvent;
                    SaleOrderHistoryListCompletedEventHandler updated = ((SaleOrderHistoryListCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SaleOrderHistoryListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderHistoryListCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderHistoryListCompletedEvent != (object)previous);
            }
            // Removing the delegate [h1, h2] from [h1, h2, h3] leaves the single h3, because the
            // whole contiguous run is dropped.
            remove {
                SaleOrderHistoryListCompletedEventHandler SaleOrderHistoryListCompletedEvent = this.SaleOrderHistoryListCompletedEvent;
                SaleOrderHistoryListCompletedEventHandler previous;
                do {
                    previous = SaleOrderHistoryListCompletedEvent;
                    SaleOrderHistoryListCompletedEventHandler updated = ((SaleOrderHistoryListCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SaleOrderHistoryListCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderHistoryListCompletedEvent, updated, previous);
                }
                while ((object)SaleOrderHistoryListCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for OriginalSaleOrderCompleted. Its backing field starts without subscribers and
        /// gains them through this add accessor.
        /// </summary>
        public event OriginalSaleOrderCompletedEventHandler OriginalSaleOrderCompleted {
            // A pass ends with the field holding updated only when CompareExchange returns a
            // reference equal to previous; no other result signals success.
            add {
                OriginalSaleOrderCompletedEventHandler OriginalSaleOrderCompletedEvent = this.OriginalSaleOrderCompletedEvent;
                OriginalSaleOrderCompletedEventHandler previous;
                do {
                    previous = OriginalSaleOrderCompletedEvent;
                    OriginalSaleOrderCompletedEventHandler updated = ((OriginalSaleOrderCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    OriginalSaleOrderCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.OriginalSaleOrderCompletedEvent, updated, previous);
                }
                while ((object)OriginalSaleOrderCompletedEvent != (object)previous);
            }
            // If value's entries are not in the list, Remove returns previous itself, and the swap
            // replaces the field with the same reference.
            remove {
                OriginalSaleOrderCompletedEventHandler OriginalSaleOrderCompletedEvent = this.OriginalSaleOrderCompletedEvent;
                OriginalSaleOrderCompletedEventHandler previous;
                do {
                    previous = OriginalSaleOrderCompletedEvent;
                    OriginalSaleOrderCompletedEventHandler updated = ((OriginalSaleOrderCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    OriginalSaleOrderCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.OriginalSaleOrderCompletedEvent, updated, previous);
                }
                while ((object)OriginalSaleOrderCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SalesAndConnectionSummaryLoadLookupCompleted, independent of the
        /// SalesAndConnectionSummaryCompleted event after it.
        /// </summary>
        public event SalesAndConnectionSummaryLoadLookupCompletedEventHandler SalesAndConnectionSummaryLoadLookupCompleted {
            // Each pass allocates a new delegate when value is not null and previous is not null,
            // so heavy contention produces short-lived delegates that are dropped when their swap
            // fails.
            add {
                SalesAndConnectionSummaryLoadLookupCompletedEventHandler SalesAndConnectionSummaryLoadLookupCompletedEvent = this.SalesAndConnectionSummaryLoadLookupCompletedEvent;
                SalesAndConnectionSummaryLoadLookupCompletedEventHandler previous;
                do {
                    previous = SalesAndConnectionSummaryLoadLookupCompletedEvent;
                    SalesAndConnectionSummaryLoadLookupCompletedEventHandler updated = ((SalesAndConnectionSummaryLoadLookupCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SalesAndConnectionSummaryLoadLookupCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SalesAndConnectionSummaryLoadLookupCompletedEvent, updated, previous);
                }
                while ((object)SalesAndConnectionSummaryLoadLookupCompletedEvent != (object)previous);
            }
            // Removal keeps the remaining handlers in their original relative order: removing h1
            // from [h1, h2, h3] gives [h2, h3].
            remove {
                SalesAndConnectionSummaryLoadLookupCompletedEventHandler SalesAndConnectionSummaryLoadLookupCompletedEvent = this.SalesAndConnectionSummaryLoadLookupCompletedEvent;
                SalesAndConnectionSummaryLoadLookupCompletedEventHandler previous;
                do {
                    previous = SalesAndConnectionSummaryLoadLookupCompletedEvent;
                    SalesAndConnectionSummaryLoadLookupCompletedEventHandler updated = ((SalesAndConnectionSummaryLoadLookupCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SalesAndConnectionSummaryLoadLookupCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SalesAndConnectionSummaryLoadLookupCompletedEvent, updated, previous);
                }
                while ((object)SalesAndConnectionSummaryLoadLookupCompletedEvent != (object)previous);
            }
        }
        
        /// <summary>
        /// Event for SalesAndConnectionSummaryCompleted. Its handler list follows the same update
        /// rules as the load lookup event above, kept in a field of its own.
        /// </summary>
        public event SalesAndConnectionSummaryCompletedEventHandler SalesAndConnectionSummaryCompleted {
            // Example without contention: the field holds h1 and this thread adds h2. previous is
            // h1, updated is [h1, h2], and the swap returns h1, which equals previous, so the loop
            // ends after one pass.
            add {
                SalesAndConnectionSummaryCompletedEventHandler SalesAndConnectionSummaryCompletedEvent = this.SalesAndConnectionSummaryCompletedEvent;
                SalesAndConnectionSummaryCompletedEventHandler previous;
                do {
                    previous = SalesAndConnectionSummaryCompletedEvent;
                    SalesAndConnectionSummaryCompletedEventHandler updated = ((SalesAndConnectionSummaryCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    SalesAndConnectionSummaryCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SalesAndConnectionSummaryCompletedEvent, updated, previous);
                }
                while ((object)SalesAndConnectionSummaryCompletedEvent != (object)previous);
            }
            // Example without contention: the field holds [h1, h2] and h1 is removed. Remove gives
            // h2, and the swap returns [h1, h2], which matches previous, so the field now holds h2
            // alone.
            remove {
                SalesAndConnectionSummaryCompletedEventHandler SalesAndConnectionSummaryCompletedEvent = this.SalesAndConnectionSummaryCompletedEvent;
                SalesAndConnectionSummaryCompletedEventHandler previous;
                do {
                    previous = SalesAndConnectionSummaryCompletedEvent;
                    SalesAndConnectionSummaryCompletedEventHandler updated = ((SalesAndConnectionSummaryCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    SalesAndConnectionSummaryCompletedEvent = System.Threading.Interlocked.CompareExchange(ref this.SalesAndConnectionSummaryCompletedEvent, updated, previous);
                }
                while ((object)SalesAndConnectionSummaryCompletedEvent != (object)previous);
            }
        }
    }
}
