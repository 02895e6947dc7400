#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the current subscriber list for DistributionInvoiceSaveCompleted as one immutable
        /// multicast delegate, with null meaning an empty list. The accessors below swap in a new
        /// delegate rather than changing this one, so a thread that copied the reference keeps a
        /// stable list.
        /// </summary>
        private DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompletedEvent;
        
        /// <summary>
        /// Uses the same layout as the field above. It stays null until the first handler is added
        /// and becomes null again when the last one is removed, because Delegate.Remove returns
        /// null for an empty result.
        /// </summary>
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
        
        /// <summary>
        /// Kept apart from UpdateInvoiceStatusID_2CompletedEvent below, so a handler added to one
        /// of those two events is not in the other's list.
        /// </summary>
        private UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompletedEvent;
        
        private UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompletedEvent;
        
        private UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2CompletedEvent;
        
        private CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompletedEvent;
        
        private CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompletedEvent;
        
        private InvoiceReportCompletedEventHandler InvoiceReportCompletedEvent;
        
        private ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompletedEvent;
        
        private InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompletedEvent;
        
        private SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompletedEvent;
        
        private SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompletedEvent;
        
        private SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompletedEvent;
        
        private SupplierReturnNonTrackableItemCompletedEventHandler SupplierReturnNonTrackableItemCompletedEvent;
        
        /// <summary>
        /// Like the other backing fields it is private, so code outside this class reaches its list
        /// only through the event's add and remove accessors.
        /// </summary>
        private SupplierCreditNoteNotificationsCompletedEventHandler SupplierCreditNoteNotificationsCompletedEvent;
        
        /// <remarks/>
        public event DistributionInvoiceSaveCompletedEventHandler DistributionInvoiceSaveCompleted {
            // Subscribes value with a compare-and-swap loop instead of a lock. Concurrent
            // subscribers to this event never block each other; a thread that loses the race
            // redoes its work against the newer list.
            add {
                // This is the snapshot the first pass starts from. The field is not re-read inside
                // the loop, because a failed CompareExchange hands back the fresh value in
                // handler.
                DistributionInvoiceSaveCompletedEventHandler handler = this.DistributionInvoiceSaveCompletedEvent;
                DistributionInvoiceSaveCompletedEventHandler handler2;
                // The loop ends only when CompareExchange returned the very reference used as the
                // snapshot, which means the write happened. The object casts force a reference
                // test, because the delegate == operator compares invocation lists.
                do {
                    // handler2 pins the exact reference the new list is built from and is also the
                    // comparand, so the swap succeeds only if nothing was written since this
                    // snapshot.
                    handler2 = handler;
                    // Combine returns a new delegate and leaves handler2 untouched. With an empty
                    // (null) field it returns value itself, and with a null value it returns
                    // handler2 unchanged. The cast is needed because Combine is typed as
                    // System.Delegate.
                    DistributionInvoiceSaveCompletedEventHandler handler3 = ((DistributionInvoiceSaveCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Atomically stores handler3 only if the field still holds handler2. In every
                    // case it returns what the field held just before, and that becomes the next
                    // snapshot.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DistributionInvoiceSaveCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Unsubscribes with the same compare-and-swap loop. Removing a handler that was never
            // added leaves the list unchanged and raises no error, since Remove then returns the
            // list it was given.
            remove {
                DistributionInvoiceSaveCompletedEventHandler handler = this.DistributionInvoiceSaveCompletedEvent;
                DistributionInvoiceSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove drops the last occurrence of value's invocation list, so removing A
                    // from [A,B,A] gives [A,B]. An empty result comes back as null, which returns
                    // the event to its no-subscriber state.
                    DistributionInvoiceSaveCompletedEventHandler handler3 = ((DistributionInvoiceSaveCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.DistributionInvoiceSaveCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event InvoiceSaveWithOutAllocationCompletedEventHandler InvoiceSaveWithOutAllocationCompleted {
            // Retry example: the field holds [A], and two threads add B and C at once, both taking
            // [A] as their snapshot. The first swap stores [A,B]. The second finds [A,B] instead
            // of [A], loops, combines to [A,B,C] and stores that, so neither handler is lost, as
            // one would be with a plain assignment.
            add {
                InvoiceSaveWithOutAllocationCompletedEventHandler handler = this.InvoiceSaveWithOutAllocationCompletedEvent;
                InvoiceSaveWithOutAllocationCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceSaveWithOutAllocationCompletedEventHandler handler3 = ((InvoiceSaveWithOutAllocationCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceSaveWithOutAllocationCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Duplicate subscriptions are kept as separate entries. A handler added twice runs
            // twice and needs two removals before it stops being called.
            remove {
                InvoiceSaveWithOutAllocationCompletedEventHandler handler = this.InvoiceSaveWithOutAllocationCompletedEvent;
                InvoiceSaveWithOutAllocationCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceSaveWithOutAllocationCompletedEventHandler handler3 = ((InvoiceSaveWithOutAllocationCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceSaveWithOutAllocationCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SearchPendingInvoiceCompletedEventHandler SearchPendingInvoiceCompleted {
            // Adding a multicast delegate appends its whole list in order, so [A] combined with
            // [B,C] stores [A,B,C]. Handlers run in that order when the stored delegate is
            // invoked.
            add {
                SearchPendingInvoiceCompletedEventHandler handler = this.SearchPendingInvoiceCompletedEvent;
                SearchPendingInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Because the new list is built completely before the swap, the field is never
                    // seen half-updated. A reader gets either the old delegate or the complete new
                    // one.
                    SearchPendingInvoiceCompletedEventHandler handler3 = ((SearchPendingInvoiceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchPendingInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // A null value passes through Remove without effect, so unsubscribing null leaves the
            // stored list as it was. The swap writes back the same reference and the loop ends on
            // its first pass.
            remove {
                SearchPendingInvoiceCompletedEventHandler handler = this.SearchPendingInvoiceCompletedEvent;
                SearchPendingInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchPendingInvoiceCompletedEventHandler handler3 = ((SearchPendingInvoiceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchPendingInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SearchPrintPendingInvoiceCompletedEventHandler SearchPrintPendingInvoiceCompleted {
            // Follows the same pattern as SearchPendingInvoiceCompleted but with its own field, so
            // the two events keep unrelated subscriber lists.
            add {
                SearchPrintPendingInvoiceCompletedEventHandler handler = this.SearchPrintPendingInvoiceCompletedEvent;
                SearchPrintPendingInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combine would throw if its two delegates had different types. Here value is
                    // already typed as this event's handler and delegate types are sealed, so the
                    // cast only restores the static type.
                    SearchPrintPendingInvoiceCompletedEventHandler handler3 = ((SearchPrintPendingInvoiceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchPrintPendingInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // When several threads remove at once, each retry recomputes Remove on the newest
            // list. A removal is therefore never applied to a list that another thread has already
            // replaced.
            remove {
                SearchPrintPendingInvoiceCompletedEventHandler handler = this.SearchPrintPendingInvoiceCompletedEvent;
                SearchPrintPendingInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchPrintPendingInvoiceCompletedEventHandler handler3 = ((SearchPrintPendingInvoiceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // If another thread subscribed between the snapshot and this call, the swap
                    // fails and returns the list that contains the new handler. The next pass
                    // removes value from that list and keeps the newcomer.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchPrintPendingInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SearchInvoiceCompletedEventHandler SearchInvoiceCompleted {
            // The first read of the field may be stale. That costs at most extra passes, because
            // the swap compares against the field's real current value, not against how old the
            // snapshot is.
            add {
                SearchInvoiceCompletedEventHandler handler = this.SearchInvoiceCompletedEvent;
                SearchInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchInvoiceCompletedEventHandler handler3 = ((SearchInvoiceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Each failed pass means another write to this field happened in between. The
                    // loop repeats only while the field keeps changing under it.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Mirrors the add accessor; the only difference is that Remove takes the place of
            // Combine when building the candidate list.
            remove {
                SearchInvoiceCompletedEventHandler handler = this.SearchInvoiceCompletedEvent;
                SearchInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove matches entries by delegate equality, meaning the same method and the
                    // same target object. A freshly created delegate for the same instance method
                    // on the same object therefore removes an earlier subscription of it.
                    SearchInvoiceCompletedEventHandler handler3 = ((SearchInvoiceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SearchInvoicewithSaleNoteCompletedEventHandler SearchInvoicewithSaleNoteCompleted {
            add {
                SearchInvoicewithSaleNoteCompletedEventHandler handler = this.SearchInvoicewithSaleNoteCompletedEvent;
                SearchInvoicewithSaleNoteCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // handler3 is rebuilt on every pass. A list built from an outdated snapshot is
                    // discarded when the swap fails and is never stored.
                    SearchInvoicewithSaleNoteCompletedEventHandler handler3 = ((SearchInvoicewithSaleNoteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoicewithSaleNoteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removing a handler does not affect a delegate that some thread has already copied,
            // because that copy is a separate immutable object. The handler can still run once
            // through such a copy.
            remove {
                SearchInvoicewithSaleNoteCompletedEventHandler handler = this.SearchInvoicewithSaleNoteCompletedEvent;
                SearchInvoicewithSaleNoteCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchInvoicewithSaleNoteCompletedEventHandler handler3 = ((SearchInvoicewithSaleNoteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoicewithSaleNoteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SearchInvoiceWithOrderRefCompletedEventHandler SearchInvoiceWithOrderRefCompleted {
            // Empty-field example: the snapshot is null and Combine(null, X) yields X. The swap
            // finds null still stored, writes X, and the loop exits after one pass.
            add {
                SearchInvoiceWithOrderRefCompletedEventHandler handler = this.SearchInvoiceWithOrderRefCompletedEvent;
                SearchInvoiceWithOrderRefCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchInvoiceWithOrderRefCompletedEventHandler handler3 = ((SearchInvoiceWithOrderRefCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoiceWithOrderRefCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Example of emptying the list: the field holds [X], Remove gives null, and the swap
            // stores null. The next add then starts again from the empty case.
            remove {
                SearchInvoiceWithOrderRefCompletedEventHandler handler = this.SearchInvoiceWithOrderRefCompletedEvent;
                SearchInvoiceWithOrderRefCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SearchInvoiceWithOrderRefCompletedEventHandler handler3 = ((SearchInvoiceWithOrderRefCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SearchInvoiceWithOrderRefCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event PendingInvoiceCreditNotePrintForManagerCompletedEventHandler PendingInvoiceCreditNotePrintForManagerCompleted {
            // The only effect of a pass is the swap at its end. That is why the body can repeat
            // any number of times without adding value more than once.
            add {
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler = this.PendingInvoiceCreditNotePrintForManagerCompletedEvent;
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler3 = ((PendingInvoiceCreditNotePrintForManagerCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PendingInvoiceCreditNotePrintForManagerCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // A failed pass changes nothing, so retries cannot remove value twice. Only the one
            // swap that succeeds takes effect.
            remove {
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler = this.PendingInvoiceCreditNotePrintForManagerCompletedEvent;
                PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    PendingInvoiceCreditNotePrintForManagerCompletedEventHandler handler3 = ((PendingInvoiceCreditNotePrintForManagerCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PendingInvoiceCreditNotePrintForManagerCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler PendingInvoiceCreditNoteCompleteForManagerCompleted {
            add {
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler = this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent;
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // handler2 and value are both of this event's handler type, so the combined
                    // result is too and the cast cannot fail.
                    PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler3 = ((PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            remove {
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler = this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent;
                PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove looks for value's list as a contiguous run. From [A,B,C], removing
                    // the pair [B,C] gives [A], while removing [A,C] finds no such run and returns
                    // [A,B,C] unchanged.
                    PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler handler3 = ((PendingInvoiceCreditNoteCompleteForManagerCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event InvoicePendingListByteCompletedEventHandler InvoicePendingListByteCompleted {
            add {
                InvoicePendingListByteCompletedEventHandler handler = this.InvoicePendingListByteCompletedEvent;
                InvoicePendingListByteCompletedEventHandler handler2;
                // Control comes back here only when the swap returned a different reference.
                // handler already holds that newer list, so no separate re-read of the field is
                // needed.
                do {
                    handler2 = handler;
                    InvoicePendingListByteCompletedEventHandler handler3 = ((InvoicePendingListByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoicePendingListByteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removing a handler here leaves it subscribed to any other event of this class it was
            // added to, since each accessor touches only its own field.
            remove {
                InvoicePendingListByteCompletedEventHandler handler = this.InvoicePendingListByteCompletedEvent;
                InvoicePendingListByteCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoicePendingListByteCompletedEventHandler handler3 = ((InvoicePendingListByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoicePendingListByteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event InvoicePrintPendingListByteCompletedEventHandler InvoicePrintPendingListByteCompleted {
            add {
                InvoicePrintPendingListByteCompletedEventHandler handler = this.InvoicePrintPendingListByteCompletedEvent;
                InvoicePrintPendingListByteCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoicePrintPendingListByteCompletedEventHandler handler3 = ((InvoicePrintPendingListByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // CompareExchange on a reference type decides the match by reference identity,
                    // not by Equals, when checking whether the field still holds handler2.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoicePrintPendingListByteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            remove {
                InvoicePrintPendingListByteCompletedEventHandler handler = this.InvoicePrintPendingListByteCompletedEvent;
                InvoicePrintPendingListByteCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoicePrintPendingListByteCompletedEventHandler handler3 = ((InvoicePrintPendingListByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoicePrintPendingListByteCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event UpdateInvoiceStatusIDCompletedEventHandler UpdateInvoiceStatusIDCompleted {
            add {
                UpdateInvoiceStatusIDCompletedEventHandler handler = this.UpdateInvoiceStatusIDCompletedEvent;
                UpdateInvoiceStatusIDCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combine places value after the existing handlers. The final order follows
                    // the order in which swaps succeeded, not the order in which threads entered
                    // add.
                    UpdateInvoiceStatusIDCompletedEventHandler handler3 = ((UpdateInvoiceStatusIDCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoiceStatusIDCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // The accessor returns nothing, so a caller cannot tell whether its handler was
            // actually found and removed.
            remove {
                UpdateInvoiceStatusIDCompletedEventHandler handler = this.UpdateInvoiceStatusIDCompletedEvent;
                UpdateInvoiceStatusIDCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    UpdateInvoiceStatusIDCompletedEventHandler handler3 = ((UpdateInvoiceStatusIDCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoiceStatusIDCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event UpdateInvoicePrintedStatusCompletedEventHandler UpdateInvoicePrintedStatusCompleted {
            // Handlers bound to the same method on two different objects are different delegates.
            // Both stay in the list, and each is called on its own object.
            add {
                UpdateInvoicePrintedStatusCompletedEventHandler handler = this.UpdateInvoicePrintedStatusCompletedEvent;
                UpdateInvoicePrintedStatusCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    UpdateInvoicePrintedStatusCompletedEventHandler handler3 = ((UpdateInvoicePrintedStatusCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoicePrintedStatusCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removing one entry keeps the relative order of the rest, so [A,B,C] minus B becomes
            // [A,C].
            remove {
                UpdateInvoicePrintedStatusCompletedEventHandler handler = this.UpdateInvoicePrintedStatusCompletedEvent;
                UpdateInvoicePrintedStatusCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    UpdateInvoicePrintedStatusCompletedEventHandler handler3 = ((UpdateInvoicePrintedStatusCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoicePrintedStatusCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event UpdateInvoiceStatusID_2CompletedEventHandler UpdateInvoiceStatusID_2Completed {
            // A lambda is stored like any other delegate. To remove it later, keep the delegate
            // instance added here, because a lambda written again at the removal site refers to a
            // different method and matches nothing.
            add {
                UpdateInvoiceStatusID_2CompletedEventHandler handler = this.UpdateInvoiceStatusID_2CompletedEvent;
                UpdateInvoiceStatusID_2CompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    UpdateInvoiceStatusID_2CompletedEventHandler handler3 = ((UpdateInvoiceStatusID_2CompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoiceStatusID_2CompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // A static-method handler has no target object, so it is matched by method alone. Any
            // delegate to that same static method removes it.
            remove {
                UpdateInvoiceStatusID_2CompletedEventHandler handler = this.UpdateInvoiceStatusID_2CompletedEvent;
                UpdateInvoiceStatusID_2CompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    UpdateInvoiceStatusID_2CompletedEventHandler handler3 = ((UpdateInvoiceStatusID_2CompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.UpdateInvoiceStatusID_2CompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event CreateInvoicesForSaleOrderCompletedEventHandler CreateInvoicesForSaleOrderCompleted {
            // CompareExchange acts as a full memory barrier. A thread that later reads the field
            // therefore sees the complete new delegate.
            add {
                CreateInvoicesForSaleOrderCompletedEventHandler handler = this.CreateInvoicesForSaleOrderCompletedEvent;
                CreateInvoicesForSaleOrderCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    CreateInvoicesForSaleOrderCompletedEventHandler handler3 = ((CreateInvoicesForSaleOrderCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CreateInvoicesForSaleOrderCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removing from an empty field does no harm. Remove(null, value) yields null, the swap
            // writes null over null, and the loop ends after one pass.
            remove {
                CreateInvoicesForSaleOrderCompletedEventHandler handler = this.CreateInvoicesForSaleOrderCompletedEvent;
                CreateInvoicesForSaleOrderCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    CreateInvoicesForSaleOrderCompletedEventHandler handler3 = ((CreateInvoicesForSaleOrderCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CreateInvoicesForSaleOrderCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event CreateInvoicesAndPrintForSaleOrderCompletedEventHandler CreateInvoicesAndPrintForSaleOrderCompleted {
            // Nothing limits the number of passes. Under heavy concurrent subscription to this
            // event a thread may loop several times, with each extra pass costing one Combine and
            // one swap.
            add {
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler = this.CreateInvoicesAndPrintForSaleOrderCompletedEvent;
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler3 = ((CreateInvoicesAndPrintForSaleOrderCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CreateInvoicesAndPrintForSaleOrderCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // handler3 can be the same object as handler2 when value is absent. CompareExchange
            // still runs and succeeds, and that is what ends the loop in this case.
            remove {
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler = this.CreateInvoicesAndPrintForSaleOrderCompletedEvent;
                CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    CreateInvoicesAndPrintForSaleOrderCompletedEventHandler handler3 = ((CreateInvoicesAndPrintForSaleOrderCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CreateInvoicesAndPrintForSaleOrderCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event InvoiceReportCompletedEventHandler InvoiceReportCompleted {
            // The swap checks only identity. If the field were changed and then set back to the
            // very same delegate object, the swap would still succeed, with no harm here because
            // that object's list cannot have changed.
            add {
                InvoiceReportCompletedEventHandler handler = this.InvoiceReportCompletedEvent;
                InvoiceReportCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceReportCompletedEventHandler handler3 = ((InvoiceReportCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceReportCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // The three locals have fixed roles: handler is the latest value seen, handler2 is the
            // snapshot this pass works from, and handler3 is the candidate to store.
            remove {
                InvoiceReportCompletedEventHandler handler = this.InvoiceReportCompletedEvent;
                InvoiceReportCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceReportCompletedEventHandler handler3 = ((InvoiceReportCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceReportCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event ChangeSaleEmployeeInInvoiceCompletedEventHandler ChangeSaleEmployeeInInvoiceCompleted {
            // Example for the object comparison: while this pass ran, another thread removed X and
            // added X again, so the field holds a new [X] that equals the snapshot [X] by value.
            // The delegate == operator would wrongly report success and drop value, but the
            // reference test makes the loop retry.
            add {
                ChangeSaleEmployeeInInvoiceCompletedEventHandler handler = this.ChangeSaleEmployeeInInvoiceCompletedEvent;
                ChangeSaleEmployeeInInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ChangeSaleEmployeeInInvoiceCompletedEventHandler handler3 = ((ChangeSaleEmployeeInInvoiceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ChangeSaleEmployeeInInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Remove never sees a list newer than handler2. Handlers added after the snapshot are
            // considered only if the swap fails and the loop runs again.
            remove {
                ChangeSaleEmployeeInInvoiceCompletedEventHandler handler = this.ChangeSaleEmployeeInInvoiceCompletedEvent;
                ChangeSaleEmployeeInInvoiceCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ChangeSaleEmployeeInInvoiceCompletedEventHandler handler3 = ((ChangeSaleEmployeeInInvoiceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ChangeSaleEmployeeInInvoiceCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event InvoiceDateUpdateCompletedEventHandler InvoiceDateUpdateCompleted {
            // If Combine throws, nothing has been written yet, so a failed subscription leaves the
            // previous list in place.
            add {
                InvoiceDateUpdateCompletedEventHandler handler = this.InvoiceDateUpdateCompletedEvent;
                InvoiceDateUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceDateUpdateCompletedEventHandler handler3 = ((InvoiceDateUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceDateUpdateCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removal cannot leave a partly shortened list behind. The field holds either the full
            // old list or the complete result.
            remove {
                InvoiceDateUpdateCompletedEventHandler handler = this.InvoiceDateUpdateCompletedEvent;
                InvoiceDateUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InvoiceDateUpdateCompletedEventHandler handler3 = ((InvoiceDateUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceDateUpdateCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SupplierReturnStatusListCompletedEventHandler SupplierReturnStatusListCompleted {
            // The list lives as long as this client object. Each handler added here, and the
            // object it targets, stays referenced until it is removed or the client itself becomes
            // unreachable.
            add {
                SupplierReturnStatusListCompletedEventHandler handler = this.SupplierReturnStatusListCompletedEvent;
                SupplierReturnStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnStatusListCompletedEventHandler handler3 = ((SupplierReturnStatusListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnStatusListCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Unsubscribing is how a handler's target object stops being referenced through this
            // client. Until then the stored delegate keeps it reachable.
            remove {
                SupplierReturnStatusListCompletedEventHandler handler = this.SupplierReturnStatusListCompletedEvent;
                SupplierReturnStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnStatusListCompletedEventHandler handler3 = ((SupplierReturnStatusListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnStatusListCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SupplierReturnLookupListCompletedEventHandler SupplierReturnLookupListCompleted {
            // The swap's return value goes into handler whether or not the swap succeeded. On
            // success it equals handler2, so the loop condition fails and the accessor returns.
            add {
                SupplierReturnLookupListCompletedEventHandler handler = this.SupplierReturnLookupListCompletedEvent;
                SupplierReturnLookupListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnLookupListCompletedEventHandler handler3 = ((SupplierReturnLookupListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnLookupListCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Removing a delegate that holds one handler only removes that handler's last entry.
            // Removing [B] from [A,B,B] leaves [A,B].
            remove {
                SupplierReturnLookupListCompletedEventHandler handler = this.SupplierReturnLookupListCompletedEvent;
                SupplierReturnLookupListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnLookupListCompletedEventHandler handler3 = ((SupplierReturnLookupListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnLookupListCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SupplierReturnTrackableItemCompletedEventHandler SupplierReturnTrackableItemCompleted {
            // Example with a populated list: the field holds [A,B], and Combine with C yields
            // [A,B,C]. If no other write intervenes, a single swap publishes it.
            add {
                SupplierReturnTrackableItemCompletedEventHandler handler = this.SupplierReturnTrackableItemCompletedEvent;
                SupplierReturnTrackableItemCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnTrackableItemCompletedEventHandler handler3 = ((SupplierReturnTrackableItemCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnTrackableItemCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Example: the field holds [A,B,C] and removing B publishes [A,C]. A second removal of
            // B then finds nothing and leaves [A,C] as it is.
            remove {
                SupplierReturnTrackableItemCompletedEventHandler handler = this.SupplierReturnTrackableItemCompletedEvent;
                SupplierReturnTrackableItemCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnTrackableItemCompletedEventHandler handler3 = ((SupplierReturnTrackableItemCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnTrackableItemCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SupplierReturnNonTrackableItemCompletedEventHandler SupplierReturnNonTrackableItemCompleted {
            // A handler subscribed to SupplierReturnTrackableItemCompleted is not called for this
            // event. The two names differ only by Non, but each uses its own field.
            add {
                SupplierReturnNonTrackableItemCompletedEventHandler handler = this.SupplierReturnNonTrackableItemCompletedEvent;
                SupplierReturnNonTrackableItemCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnNonTrackableItemCompletedEventHandler handler3 = ((SupplierReturnNonTrackableItemCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnNonTrackableItemCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Works on SupplierReturnNonTrackableItemCompletedEvent alone. Removing the last
            // handler here sets that field back to null.
            remove {
                SupplierReturnNonTrackableItemCompletedEventHandler handler = this.SupplierReturnNonTrackableItemCompletedEvent;
                SupplierReturnNonTrackableItemCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierReturnNonTrackableItemCompletedEventHandler handler3 = ((SupplierReturnNonTrackableItemCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierReturnNonTrackableItemCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
        
        /// <remarks/>
        public event SupplierCreditNoteNotificationsCompletedEventHandler SupplierCreditNoteNotificationsCompleted {
            // Follows the same add pattern as the events above and writes only
            // SupplierCreditNoteNotificationsCompletedEvent. An add starting from an empty field
            // stores value itself.
            add {
                SupplierCreditNoteNotificationsCompletedEventHandler handler = this.SupplierCreditNoteNotificationsCompletedEvent;
                SupplierCreditNoteNotificationsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierCreditNoteNotificationsCompletedEventHandler handler3 = ((SupplierCreditNoteNotificationsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierCreditNoteNotificationsCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
            // Once this removal stores null, the event has no handlers left until a later add
            // stores a delegate again.
            remove {
                SupplierCreditNoteNotificationsCompletedEventHandler handler = this.SupplierCreditNoteNotificationsCompletedEvent;
                SupplierCreditNoteNotificationsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SupplierCreditNoteNotificationsCompletedEventHandler handler3 = ((SupplierCreditNoteNotificationsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SupplierCreditNoteNotificationsCompletedEvent, handler3, handler2);
                }
                while (((object)handler != (object)handler2));
            }
        }
    }
}

#pragma warning restore 1591
