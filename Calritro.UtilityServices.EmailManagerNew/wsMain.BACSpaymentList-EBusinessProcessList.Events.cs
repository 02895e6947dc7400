/*
 * Stores the subscriber lists for the web service client's Completed events. Each public event has
 * a private delegate field of the matching name. Each event's add and remove accessors update that
 * field without a lock: they read the current delegate, build a new one with Delegate.Combine or
 * Delegate.Remove, and publish it with Interlocked.CompareExchange. They loop until no other
 * thread has changed the field in between. Every event repeats the same two loops, differing only
 * in the delegate type and the field they touch. The lists are only maintained here and never
 * invoked.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the BACSpaymentListCompleted subscribers as one multicast delegate. It has no
        /// initializer, so it starts null, meaning no subscribers, and it returns to null when the
        /// last one is removed. Every write to it below goes through CompareExchange; a plain
        /// assignment would let a concurrent add or remove be overwritten.
        /// </summary>
        private BACSpaymentListCompletedEventHandler BACSpaymentListCompletedEvent;
        
        /// <summary>
        /// Same role for GetReportDataSourceCompleted, and the same rule holds for each field that
        /// follows. A field is changed only by its own event's accessors, so the field named in an
        /// event's add and remove must match that event.
        /// </summary>
        private GetReportDataSourceCompletedEventHandler GetReportDataSourceCompletedEvent;
        
        private DealerAccountManagerPerformanceReportByGroupCompletedEventHandler DealerAccountManagerPerformanceReportByGroupCompletedEvent;
        
        private DealerReturnSearchForManagerCompletedEventHandler DealerReturnSearchForManagerCompletedEvent;
        
        private DealerAccountManagerPerformanceReportCompletedEventHandler DealerAccountManagerPerformanceReportCompletedEvent;
        
        private CheckForIncompleteDealerReturnsCompletedEventHandler CheckForIncompleteDealerReturnsCompletedEvent;
        
        private DealerReturnDetailStatusUpdateCompletedEventHandler DealerReturnDetailStatusUpdateCompletedEvent;
        
        private GetSalesToExportCompletedEventHandler GetSalesToExportCompletedEvent;
        
        private SaveDealerReturnCompletedEventHandler SaveDealerReturnCompletedEvent;
        
        private SaveDealerReturnWithTransactionCompletedEventHandler SaveDealerReturnWithTransactionCompletedEvent;
        
        private SaveDealerReturnWithTransactionByteCompletedEventHandler SaveDealerReturnWithTransactionByteCompletedEvent;
        
        private ClockInOutSelectCompletedEventHandler ClockInOutSelectCompletedEvent;
        
        private ClockInOutUpdateCompletedEventHandler ClockInOutUpdateCompletedEvent;
        
        private AttendanceListCompletedEventHandler AttendanceListCompletedEvent;
        
        private ClockInTimeReasonCodeSelectCompletedEventHandler ClockInTimeReasonCodeSelectCompletedEvent;
        
        private ClockInTimeReasonSelectCompletedEventHandler ClockInTimeReasonSelectCompletedEvent;
        
        private ClockInTimeReasonUpdateCompletedEventHandler ClockInTimeReasonUpdateCompletedEvent;
        
        private SaveInsuranceCompletedEventHandler SaveInsuranceCompletedEvent;
        
        private EBusinessSupplierListCompletedEventHandler EBusinessSupplierListCompletedEvent;
        
        private EBusinessSupplierListBySupplierTypeCompletedEventHandler EBusinessSupplierListBySupplierTypeCompletedEvent;
        
        private SaleDataListCompletedEventHandler SaleDataListCompletedEvent;
        
        private SaleDataListForSeletedInvoicesCompletedEventHandler SaleDataListForSeletedInvoicesCompletedEvent;
        
        private SaleDataSearchCompletedEventHandler SaleDataSearchCompletedEvent;
        
        private ProductCategoryListMarketingCompletedEventHandler ProductCategoryListMarketingCompletedEvent;
        
        private InvoiceUpdateMarketingStatusCompletedEventHandler InvoiceUpdateMarketingStatusCompletedEvent;
        
        /// <summary>
        /// Backs EBusinessProcessListCompleted; as with the fields above, null means nobody has
        /// subscribed.
        /// </summary>
        private EBusinessProcessListCompletedEventHandler EBusinessProcessListCompletedEvent;
        
        /// <remarks/>
        public event BACSpaymentListCompletedEventHandler BACSpaymentListCompleted {
            // Runs on each += of this event. It reads the field once, then loops: it combines the
            // snapshot with the new handler and swaps the result in only if the field still holds
            // that snapshot.
            add {
                BACSpaymentListCompletedEventHandler inHandler;
                // This is a plain read. If another thread changes the field right after it, the
                // only cost is one more pass of the loop.
                inHandler = this.BACSpaymentListCompletedEvent;
                BACSpaymentListCompletedEventHandler newHandler;
                BACSpaymentListCompletedEventHandler handler2;
                do {
                    // handler2 is both the expected value for CompareExchange and the base that
                    // newHandler is built from. They must be the same snapshot; otherwise a list
                    // built from one value could replace a different one and drop another thread's
                    // handler.
                    handler2 = inHandler;
                    // Combine returns System.Delegate, hence the cast. Delegates are immutable, so
                    // this builds a new list and leaves the snapshot untouched for any thread
                    // still holding it. With a null snapshot it yields value itself.
                    newHandler = ((BACSpaymentListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // CompareExchange writes newHandler only if the field still references
                    // handler2. Either way it returns what the field held before the call, so
                    // inHandler is already the fresh value for a retry.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.BACSpaymentListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Runs on each -= of this event, using the same read, rebuild and swap loop as add but
            // rebuilding with Delegate.Remove.
            remove {
                BACSpaymentListCompletedEventHandler inHandler;
                inHandler = this.BACSpaymentListCompletedEvent;
                BACSpaymentListCompletedEventHandler newHandler;
                BACSpaymentListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // Remove takes out the last occurrence of value's invocation list; for list A,
                    // B, A, removing A leaves A, B. If value is not in the list, or is null, the
                    // snapshot comes back unchanged and the swap writes the same reference.
                    newHandler = ((BACSpaymentListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // When the removed handler was the only one, newHandler is null and the field
                    // goes back to its empty state.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.BACSpaymentListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event GetReportDataSourceCompletedEventHandler GetReportDataSourceCompleted {
            // Worked race for this add: the field holds A, one thread adds B and another adds C.
            // Both snapshot A, and the first swap succeeds and stores A, B. The second
            // CompareExchange finds A, B instead of A and returns it, the check fails, and the
            // retry combines A, B with C.
            add {
                GetReportDataSourceCompletedEventHandler inHandler;
                inHandler = this.GetReportDataSourceCompletedEvent;
                GetReportDataSourceCompletedEventHandler newHandler;
                GetReportDataSourceCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // Combine appends value after the snapshot's entries, so the list keeps
                    // subscription order: A then B then C in the example above.
                    newHandler = ((GetReportDataSourceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.GetReportDataSourceCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Same loop as add. A handler subscribed twice is still listed once after one removal,
            // so each += needs its own -= to clear it.
            remove {
                GetReportDataSourceCompletedEventHandler inHandler;
                inHandler = this.GetReportDataSourceCompletedEvent;
                GetReportDataSourceCompletedEventHandler newHandler;
                GetReportDataSourceCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((GetReportDataSourceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The check after this line uses object.ReferenceEquals, the same identity
                    // test CompareExchange applies. Delegate == compares invocation lists by
                    // content, so a list rebuilt by another thread with equal content could pass
                    // that test even though the swap had failed.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.GetReportDataSourceCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerAccountManagerPerformanceReportByGroupCompletedEventHandler DealerAccountManagerPerformanceReportByGroupCompleted {
            // No lock is taken. A swap fails only because another thread's swap on this field
            // succeeded, so some thread always makes progress, though one caller may loop several
            // times under contention.
            add {
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler inHandler;
                inHandler = this.DealerAccountManagerPerformanceReportByGroupCompletedEvent;
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler newHandler;
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // If value is null, Combine returns the snapshot itself, so a null
                    // subscription leaves the list as it was.
                    newHandler = ((DealerAccountManagerPerformanceReportByGroupCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerAccountManagerPerformanceReportByGroupCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Unsubscribing from an empty event changes nothing: Remove on a null snapshot returns
            // null, and swapping null for null succeeds on the first pass.
            remove {
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler inHandler;
                inHandler = this.DealerAccountManagerPerformanceReportByGroupCompletedEvent;
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler newHandler;
                DealerAccountManagerPerformanceReportByGroupCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerAccountManagerPerformanceReportByGroupCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The expected value and the replacement are both typed as this event's
                    // handler, so the field, newHandler and handler2 must all keep the same
                    // delegate type.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerAccountManagerPerformanceReportByGroupCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerReturnSearchForManagerCompletedEventHandler DealerReturnSearchForManagerCompleted {
            // A subscriber supplied as an already combined multicast delegate is appended as a
            // whole: Combine adds every entry of value in its own order.
            add {
                DealerReturnSearchForManagerCompletedEventHandler inHandler;
                inHandler = this.DealerReturnSearchForManagerCompletedEvent;
                DealerReturnSearchForManagerCompletedEventHandler newHandler;
                DealerReturnSearchForManagerCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerReturnSearchForManagerCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerReturnSearchForManagerCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove matches a multicast value only when its whole invocation list appears as a
            // contiguous run in the snapshot; otherwise nothing is removed.
            remove {
                DealerReturnSearchForManagerCompletedEventHandler inHandler;
                inHandler = this.DealerReturnSearchForManagerCompletedEvent;
                DealerReturnSearchForManagerCompletedEventHandler newHandler;
                DealerReturnSearchForManagerCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerReturnSearchForManagerCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // On retry the loop keeps the value CompareExchange returned, so the next pass
                    // removes from the latest list rather than reading the field again.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerReturnSearchForManagerCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerAccountManagerPerformanceReportCompletedEventHandler DealerAccountManagerPerformanceReportCompleted {
            // Same add loop as above, with only the field and delegate type differing. When
            // editing, keep the field named in the read and in the CompareExchange identical, or
            // the list would be built from one event and stored into another.
            add {
                DealerAccountManagerPerformanceReportCompletedEventHandler inHandler;
                // Initial snapshot for the loop. A null here means there are no current
                // subscribers, and the first Combine just returns value.
                inHandler = this.DealerAccountManagerPerformanceReportCompletedEvent;
                DealerAccountManagerPerformanceReportCompletedEventHandler newHandler;
                DealerAccountManagerPerformanceReportCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerAccountManagerPerformanceReportCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerAccountManagerPerformanceReportCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Removing a handler that never subscribed leaves the list as it was, and the loop
            // raises no exception for it.
            remove {
                DealerAccountManagerPerformanceReportCompletedEventHandler inHandler;
                inHandler = this.DealerAccountManagerPerformanceReportCompletedEvent;
                DealerAccountManagerPerformanceReportCompletedEventHandler newHandler;
                DealerAccountManagerPerformanceReportCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerAccountManagerPerformanceReportCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // A successful swap returns handler2 itself, which ends the loop; anything
                    // else is a newer list stored by another thread.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerAccountManagerPerformanceReportCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event CheckForIncompleteDealerReturnsCompletedEventHandler CheckForIncompleteDealerReturnsCompleted {
            // Handlers are matched in add and remove by delegate equality. The same method on the
            // same target counts as the same subscriber even when passed as a different delegate
            // instance, which lets a -= with a fresh delegate remove an earlier +=.
            add {
                CheckForIncompleteDealerReturnsCompletedEventHandler inHandler;
                inHandler = this.CheckForIncompleteDealerReturnsCompletedEvent;
                CheckForIncompleteDealerReturnsCompletedEventHandler newHandler;
                CheckForIncompleteDealerReturnsCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // The cast back to this event's handler type holds because Combine of two
                    // delegates of one type returns that type.
                    newHandler = ((CheckForIncompleteDealerReturnsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.CheckForIncompleteDealerReturnsCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop for this event. When it ends, the field holds the list without value's
            // last occurrence, or the same list if value was absent.
            remove {
                CheckForIncompleteDealerReturnsCompletedEventHandler inHandler;
                inHandler = this.CheckForIncompleteDealerReturnsCompletedEvent;
                CheckForIncompleteDealerReturnsCompletedEventHandler newHandler;
                CheckForIncompleteDealerReturnsCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((CheckForIncompleteDealerReturnsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The expected value here must be handler2, the list Remove worked from, not a
                    // fresh read of the field.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.CheckForIncompleteDealerReturnsCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event DealerReturnDetailStatusUpdateCompletedEventHandler DealerReturnDetailStatusUpdateCompleted {
            // Subscribing here changes only this event's field. The other events in the class keep
            // separate lists and never see each other's handlers.
            add {
                DealerReturnDetailStatusUpdateCompletedEventHandler inHandler;
                inHandler = this.DealerReturnDetailStatusUpdateCompletedEvent;
                DealerReturnDetailStatusUpdateCompletedEventHandler newHandler;
                DealerReturnDetailStatusUpdateCompletedEventHandler handler2;
                do {
                    // Each pass takes its snapshot from inHandler, which after a failed swap holds
                    // the value CompareExchange found in the field.
                    handler2 = inHandler;
                    newHandler = ((DealerReturnDetailStatusUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerReturnDetailStatusUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove builds a new list object. A thread that copied the old field before this swap
            // still holds the old list, including the handler being removed.
            remove {
                DealerReturnDetailStatusUpdateCompletedEventHandler inHandler;
                inHandler = this.DealerReturnDetailStatusUpdateCompletedEvent;
                DealerReturnDetailStatusUpdateCompletedEventHandler newHandler;
                DealerReturnDetailStatusUpdateCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((DealerReturnDetailStatusUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // Once the field no longer contains value, a retry leaves it alone: Remove
                    // returns the snapshot and the swap stores the same reference.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.DealerReturnDetailStatusUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event GetSalesToExportCompletedEventHandler GetSalesToExportCompleted {
            // Worked case for add with subscribers present: the field holds A, B and value is C.
            // Combine yields A, B, C, and the swap finds A, B still there, stores A, B, C and
            // returns A, B, so the loop ends.
            add {
                GetSalesToExportCompletedEventHandler inHandler;
                inHandler = this.GetSalesToExportCompletedEvent;
                GetSalesToExportCompletedEventHandler newHandler;
                GetSalesToExportCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // newHandler is rebuilt on every pass, since a list built from an outdated
                    // snapshot must never be stored.
                    newHandler = ((GetSalesToExportCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.GetSalesToExportCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Worked case for remove: the field holds A, B, C and value is B. Remove yields A, C,
            // and the swap stores it if no thread has touched the field since the read.
            remove {
                GetSalesToExportCompletedEventHandler inHandler;
                inHandler = this.GetSalesToExportCompletedEvent;
                GetSalesToExportCompletedEventHandler newHandler;
                GetSalesToExportCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((GetSalesToExportCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // On failure the loop retries with the list now in the field, so a handler
                    // added concurrently is kept in the result.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.GetSalesToExportCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaveDealerReturnCompletedEventHandler SaveDealerReturnCompleted {
            // Adding the same handler twice is allowed; it appears in the list once per +=.
            add {
                SaveDealerReturnCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnCompletedEvent;
                SaveDealerReturnCompletedEventHandler newHandler;
                SaveDealerReturnCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaveDealerReturnCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Interlocked.CompareExchange acts as a full memory fence, so the list it
                    // stores is visible to other threads fully built.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Each -= drops one copy. With a handler listed twice, the first -= leaves one copy
            // and the second removes the remaining one.
            remove {
                SaveDealerReturnCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnCompletedEvent;
                SaveDealerReturnCompletedEventHandler newHandler;
                SaveDealerReturnCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaveDealerReturnCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // Same swap as in add: the field changes only if it still references the list
                    // Remove was given.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaveDealerReturnWithTransactionCompletedEventHandler SaveDealerReturnWithTransactionCompleted {
            // Three locals carry the loop: inHandler is the latest observed field value, handler2
            // the snapshot for this pass, and newHandler the candidate to publish.
            add {
                SaveDealerReturnWithTransactionCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnWithTransactionCompletedEvent;
                SaveDealerReturnWithTransactionCompletedEventHandler newHandler;
                SaveDealerReturnWithTransactionCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // Combine never alters handler2 or value. It returns a new delegate, or one of
                    // its arguments when the other is null.
                    newHandler = ((SaveDealerReturnWithTransactionCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnWithTransactionCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove counterpart of the add above, with the three locals in the same roles.
            remove {
                SaveDealerReturnWithTransactionCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnWithTransactionCompletedEvent;
                SaveDealerReturnWithTransactionCompletedEventHandler newHandler;
                SaveDealerReturnWithTransactionCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaveDealerReturnWithTransactionCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // If the field still holds the snapshot, it now holds the reduced list and the
                    // loop exits at the check that follows.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnWithTransactionCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaveDealerReturnWithTransactionByteCompletedEventHandler SaveDealerReturnWithTransactionByteCompleted {
            // Same lock-free add, so concurrent += calls on this event from different threads all
            // end up in the list without an outside lock.
            add {
                SaveDealerReturnWithTransactionByteCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnWithTransactionByteCompletedEvent;
                SaveDealerReturnWithTransactionByteCompletedEventHandler newHandler;
                SaveDealerReturnWithTransactionByteCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaveDealerReturnWithTransactionByteCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // When the field was null, this swap succeeds only if it is still null. Two
                    // first subscribers racing each other therefore cannot both install a
                    // one-entry list; the loser retries and combines with the winner's.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnWithTransactionByteCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop. A null value passes through Remove unchanged, so -= null leaves the
            // list intact.
            remove {
                SaveDealerReturnWithTransactionByteCompletedEventHandler inHandler;
                inHandler = this.SaveDealerReturnWithTransactionByteCompletedEvent;
                SaveDealerReturnWithTransactionByteCompletedEventHandler newHandler;
                SaveDealerReturnWithTransactionByteCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaveDealerReturnWithTransactionByteCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The loop repeats until one CompareExchange returns the exact snapshot it was
                    // given.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveDealerReturnWithTransactionByteCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ClockInOutSelectCompletedEventHandler ClockInOutSelectCompleted {
            // Add accessor whose only effect is on ClockInOutSelectCompletedEvent, read here and
            // swapped at the end of each pass.
            add {
                ClockInOutSelectCompletedEventHandler inHandler;
                // The first read happens before the loop, so each later pass reuses the value
                // CompareExchange hands back instead of reading again.
                inHandler = this.ClockInOutSelectCompletedEvent;
                ClockInOutSelectCompletedEventHandler newHandler;
                ClockInOutSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInOutSelectCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInOutSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove accessor for the same field. Add and remove share the field and the swap
            // protocol, so an add and a remove racing on this event both take effect, in some
            // order.
            remove {
                ClockInOutSelectCompletedEventHandler inHandler;
                inHandler = this.ClockInOutSelectCompletedEvent;
                ClockInOutSelectCompletedEventHandler newHandler;
                ClockInOutSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInOutSelectCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // A mismatch with handler2 sends the loop round again with the list the other
                    // thread stored.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInOutSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ClockInOutUpdateCompletedEventHandler ClockInOutUpdateCompleted {
            // Entries are compared, not identified by instance. Subscribing two distinct delegates
            // for the same method and target gives two entries, and one -= with a third equal
            // delegate removes only the later entry.
            add {
                ClockInOutUpdateCompletedEventHandler inHandler;
                inHandler = this.ClockInOutUpdateCompletedEvent;
                ClockInOutUpdateCompletedEventHandler newHandler;
                ClockInOutUpdateCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // The resulting list keeps the snapshot's entries first, followed by value's.
                    newHandler = ((ClockInOutUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInOutUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // If two threads remove the same single-copy handler at once, the first swap removes
            // it. The second retries, finds it gone and stores the list unchanged.
            remove {
                ClockInOutUpdateCompletedEventHandler inHandler;
                inHandler = this.ClockInOutUpdateCompletedEvent;
                ClockInOutUpdateCompletedEventHandler newHandler;
                ClockInOutUpdateCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInOutUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // After a swap that stores a null newHandler, later adds start again from an
                    // empty field.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInOutUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event AttendanceListCompletedEventHandler AttendanceListCompleted {
            // The loop has no retry limit. It ends as soon as no other thread writes this field
            // between the read and the swap.
            add {
                AttendanceListCompletedEventHandler inHandler;
                inHandler = this.AttendanceListCompletedEvent;
                AttendanceListCompletedEventHandler newHandler;
                AttendanceListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // The cast is required because Delegate.Combine takes and returns
                    // System.Delegate rather than this handler type.
                    newHandler = ((AttendanceListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.AttendanceListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // The remove loop mirrors add line for line, so keep the two in step when changing
            // either.
            remove {
                AttendanceListCompletedEventHandler inHandler;
                inHandler = this.AttendanceListCompletedEvent;
                AttendanceListCompletedEventHandler newHandler;
                AttendanceListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((AttendanceListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // Whether this call wrote is decided by reference identity, and the check that
                    // follows tests the same thing.
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.AttendanceListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ClockInTimeReasonCodeSelectCompletedEventHandler ClockInTimeReasonCodeSelectCompleted {
            // Worked contention for add: three threads subscribe at once to an empty field with no
            // other writers. In each round one swap wins and the others retry, so after at most
            // three rounds all three handlers are in the list, in the order their swaps succeeded.
            add {
                ClockInTimeReasonCodeSelectCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonCodeSelectCompletedEvent;
                ClockInTimeReasonCodeSelectCompletedEventHandler newHandler;
                ClockInTimeReasonCodeSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInTimeReasonCodeSelectCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonCodeSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove accessor. The handler to remove is matched by target and method, so the
            // delegate given to -= must refer to the same method and object as the one added.
            remove {
                ClockInTimeReasonCodeSelectCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonCodeSelectCompletedEvent;
                ClockInTimeReasonCodeSelectCompletedEventHandler newHandler;
                ClockInTimeReasonCodeSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInTimeReasonCodeSelectCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonCodeSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ClockInTimeReasonSelectCompletedEventHandler ClockInTimeReasonSelectCompleted {
            // When the add loop ends, the field holds the previous list plus value, unless value
            // was null.
            add {
                ClockInTimeReasonSelectCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonSelectCompletedEvent;
                ClockInTimeReasonSelectCompletedEventHandler newHandler;
                ClockInTimeReasonSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // This Combine result exists only locally until the swap below succeeds; if
                    // the swap fails, it is discarded.
                    newHandler = ((ClockInTimeReasonSelectCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // When the remove loop ends, the field holds the previous list minus the last match of
            // value.
            remove {
                ClockInTimeReasonSelectCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonSelectCompletedEvent;
                ClockInTimeReasonSelectCompletedEventHandler newHandler;
                ClockInTimeReasonSelectCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInTimeReasonSelectCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonSelectCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ClockInTimeReasonUpdateCompletedEventHandler ClockInTimeReasonUpdateCompleted {
            // An add racing a remove: the field holds A, one thread adds B and another removes A.
            // If the remove swaps first, the field is empty and the add retries, storing B alone.
            // If the add swaps first, the remove retries on A, B and stores B. Both orders end
            // with B.
            add {
                ClockInTimeReasonUpdateCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonUpdateCompletedEvent;
                ClockInTimeReasonUpdateCompletedEventHandler newHandler;
                ClockInTimeReasonUpdateCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInTimeReasonUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove counterpart; the race described on the add accessor shows how it interleaves
            // with a concurrent add.
            remove {
                ClockInTimeReasonUpdateCompletedEventHandler inHandler;
                inHandler = this.ClockInTimeReasonUpdateCompletedEvent;
                ClockInTimeReasonUpdateCompletedEventHandler newHandler;
                ClockInTimeReasonUpdateCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ClockInTimeReasonUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ClockInTimeReasonUpdateCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaveInsuranceCompletedEventHandler SaveInsuranceCompleted {
            // Add accessor reached through += on SaveInsuranceCompleted; handlers passed here must
            // be SaveInsuranceCompletedEventHandler instances.
            add {
                SaveInsuranceCompletedEventHandler inHandler;
                inHandler = this.SaveInsuranceCompletedEvent;
                SaveInsuranceCompletedEventHandler newHandler;
                SaveInsuranceCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // With snapshot A and value A, Combine yields A, A; duplicates are not
                    // filtered.
                    newHandler = ((SaveInsuranceCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveInsuranceCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove accessor reached through -= on SaveInsuranceCompleted.
            remove {
                SaveInsuranceCompletedEventHandler inHandler;
                inHandler = this.SaveInsuranceCompletedEvent;
                SaveInsuranceCompletedEventHandler newHandler;
                SaveInsuranceCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    // With snapshot A, A and value A, Remove yields A, since only the last copy is
                    // taken out.
                    newHandler = ((SaveInsuranceCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaveInsuranceCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event EBusinessSupplierListCompletedEventHandler EBusinessSupplierListCompleted {
            // Same pattern. The field changes only through the swap, never through Combine or
            // Remove, which return new lists.
            add {
                EBusinessSupplierListCompletedEventHandler inHandler;
                inHandler = this.EBusinessSupplierListCompletedEvent;
                EBusinessSupplierListCompletedEventHandler newHandler;
                EBusinessSupplierListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessSupplierListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessSupplierListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // A remove that finds nothing to drop still completes a swap, writing back the
            // reference it read.
            remove {
                EBusinessSupplierListCompletedEventHandler inHandler;
                inHandler = this.EBusinessSupplierListCompletedEvent;
                EBusinessSupplierListCompletedEventHandler newHandler;
                EBusinessSupplierListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessSupplierListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessSupplierListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event EBusinessSupplierListBySupplierTypeCompletedEventHandler EBusinessSupplierListBySupplierTypeCompleted {
            // The by-supplier-type event keeps its own list, apart from
            // EBusinessSupplierListCompleted, so a handler wanting both must subscribe to each.
            add {
                EBusinessSupplierListBySupplierTypeCompletedEventHandler inHandler;
                inHandler = this.EBusinessSupplierListBySupplierTypeCompletedEvent;
                EBusinessSupplierListBySupplierTypeCompletedEventHandler newHandler;
                EBusinessSupplierListBySupplierTypeCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessSupplierListBySupplierTypeCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessSupplierListBySupplierTypeCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Removing from one of the two supplier list events leaves the other's list untouched.
            remove {
                EBusinessSupplierListBySupplierTypeCompletedEventHandler inHandler;
                inHandler = this.EBusinessSupplierListBySupplierTypeCompletedEvent;
                EBusinessSupplierListBySupplierTypeCompletedEventHandler newHandler;
                EBusinessSupplierListBySupplierTypeCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessSupplierListBySupplierTypeCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessSupplierListBySupplierTypeCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaleDataListCompletedEventHandler SaleDataListCompleted {
            // Same add loop; the read, the Combine base and the swap target all name
            // SaleDataListCompletedEvent.
            add {
                SaleDataListCompletedEventHandler inHandler;
                inHandler = this.SaleDataListCompletedEvent;
                SaleDataListCompletedEventHandler newHandler;
                SaleDataListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop; the field ends as null once no handlers remain.
            remove {
                SaleDataListCompletedEventHandler inHandler;
                inHandler = this.SaleDataListCompletedEvent;
                SaleDataListCompletedEventHandler newHandler;
                SaleDataListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaleDataListForSeletedInvoicesCompletedEventHandler SaleDataListForSeletedInvoicesCompleted {
            // Add for SaleDataListForSeletedInvoicesCompleted, whose list is separate from the
            // SaleDataListCompleted list above.
            add {
                SaleDataListForSeletedInvoicesCompletedEventHandler inHandler;
                inHandler = this.SaleDataListForSeletedInvoicesCompletedEvent;
                SaleDataListForSeletedInvoicesCompletedEventHandler newHandler;
                SaleDataListForSeletedInvoicesCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataListForSeletedInvoicesCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataListForSeletedInvoicesCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove for the same event. A handler also subscribed to SaleDataListCompleted stays
            // in that event's list.
            remove {
                SaleDataListForSeletedInvoicesCompletedEventHandler inHandler;
                inHandler = this.SaleDataListForSeletedInvoicesCompletedEvent;
                SaleDataListForSeletedInvoicesCompletedEventHandler newHandler;
                SaleDataListForSeletedInvoicesCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataListForSeletedInvoicesCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataListForSeletedInvoicesCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event SaleDataSearchCompletedEventHandler SaleDataSearchCompleted {
            // Add loop for SaleDataSearchCompleted. A failed swap costs one extra Combine per
            // retry and nothing else.
            add {
                SaleDataSearchCompletedEventHandler inHandler;
                inHandler = this.SaleDataSearchCompletedEvent;
                SaleDataSearchCompletedEventHandler newHandler;
                SaleDataSearchCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataSearchCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataSearchCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop for SaleDataSearchCompleted, following the same retry rule as its add.
            remove {
                SaleDataSearchCompletedEventHandler inHandler;
                inHandler = this.SaleDataSearchCompletedEvent;
                SaleDataSearchCompletedEventHandler newHandler;
                SaleDataSearchCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((SaleDataSearchCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.SaleDataSearchCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event ProductCategoryListMarketingCompletedEventHandler ProductCategoryListMarketingCompleted {
            // Same add loop. As in every accessor here, value is appended to, never inserted
            // before, the existing entries.
            add {
                ProductCategoryListMarketingCompletedEventHandler inHandler;
                inHandler = this.ProductCategoryListMarketingCompletedEvent;
                ProductCategoryListMarketingCompletedEventHandler newHandler;
                ProductCategoryListMarketingCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ProductCategoryListMarketingCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ProductCategoryListMarketingCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop; the remaining handlers keep their relative order after the removal.
            remove {
                ProductCategoryListMarketingCompletedEventHandler inHandler;
                inHandler = this.ProductCategoryListMarketingCompletedEvent;
                ProductCategoryListMarketingCompletedEventHandler newHandler;
                ProductCategoryListMarketingCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((ProductCategoryListMarketingCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.ProductCategoryListMarketingCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event InvoiceUpdateMarketingStatusCompletedEventHandler InvoiceUpdateMarketingStatusCompleted {
            // Add loop for InvoiceUpdateMarketingStatusCompleted, updating only that event's
            // field.
            add {
                InvoiceUpdateMarketingStatusCompletedEventHandler inHandler;
                inHandler = this.InvoiceUpdateMarketingStatusCompletedEvent;
                InvoiceUpdateMarketingStatusCompletedEventHandler newHandler;
                InvoiceUpdateMarketingStatusCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((InvoiceUpdateMarketingStatusCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceUpdateMarketingStatusCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop; if value was added several times, only its last position is cleared per
            // call.
            remove {
                InvoiceUpdateMarketingStatusCompletedEventHandler inHandler;
                inHandler = this.InvoiceUpdateMarketingStatusCompletedEvent;
                InvoiceUpdateMarketingStatusCompletedEventHandler newHandler;
                InvoiceUpdateMarketingStatusCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((InvoiceUpdateMarketingStatusCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.InvoiceUpdateMarketingStatusCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
        
        /// <remarks/>
        public event EBusinessProcessListCompletedEventHandler EBusinessProcessListCompleted {
            // Add loop for EBusinessProcessListCompleted, the last of the identical accessor
            // pairs.
            add {
                EBusinessProcessListCompletedEventHandler inHandler;
                inHandler = this.EBusinessProcessListCompletedEvent;
                EBusinessProcessListCompletedEventHandler newHandler;
                EBusinessProcessListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessProcessListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessProcessListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
            // Remove loop; like every remove here, it leaves the field null when the only handler
            // is taken out.
            remove {
                EBusinessProcessListCompletedEventHandler inHandler;
                inHandler = this.EBusinessProcessListCompletedEvent;
                EBusinessProcessListCompletedEventHandler newHandler;
                EBusinessProcessListCompletedEventHandler handler2;
                do {
                    handler2 = inHandler;
                    newHandler = ((EBusinessProcessListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    inHandler = System.Threading.Interlocked.CompareExchange(ref this.EBusinessProcessListCompletedEvent, newHandler, handler2);
                }
                while ((object.ReferenceEquals(inHandler, handler2) == false));
            }
        }
    }
}
#pragma warning restore 1591
