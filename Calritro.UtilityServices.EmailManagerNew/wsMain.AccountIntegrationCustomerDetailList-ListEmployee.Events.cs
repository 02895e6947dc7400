#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for AccountIntegrationCustomerDetailListCompleted. Null means there are no
        /// subscribers, and it becomes null again when the last one is removed, because
        /// Delegate.Combine and Delegate.Remove both treat null as an empty list.
        /// </summary>
        private AccountIntegrationCustomerDetailListCompletedEventHandler AccountIntegrationCustomerDetailListCompletedEvent;
        
        /// <summary>
        /// The accessors below write this field only through Interlocked.CompareExchange, so at any
        /// moment it holds one complete invocation list: either the list from before a change or
        /// the list from after it.
        /// </summary>
        private AccountIntegrationContraDetailListCompletedEventHandler AccountIntegrationContraDetailListCompletedEvent;
        
        /// <summary>
        /// The delegate stored here is never modified in place. Every change replaces it with a new
        /// delegate, which is what lets a reader use a copied value without locking.
        /// </summary>
        private AccountIntegrationExchangeDiffDetailListCompletedEventHandler AccountIntegrationExchangeDiffDetailListCompletedEvent;
        
        /// <summary>
        /// Keeps a strong reference to each subscriber's target object, so an object that
        /// subscribed stays reachable for as long as its handler remains in this list.
        /// </summary>
        private AccountIntegrationContraSaveCompletedEventHandler AccountIntegrationContraSaveCompletedEvent;
        
        /// <summary>
        /// Passed by ref to Interlocked.CompareExchange&lt;T&gt;, so its declared type has to be
        /// exactly the handler type the call is made with.
        /// </summary>
        private AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler AccountIntegrationExchangeDiffDetailSaveCompletedEvent;
        
        /// <summary>
        /// Has no initializer, so it starts as null on each new wsMain instance; the first add
        /// replaces null with the subscribed delegate itself.
        /// </summary>
        private AccountIntegrationReturnPoolChangesListCompletedEventHandler AccountIntegrationReturnPoolChangesListCompletedEvent;
        
        private AccountIntegrationReturnPoolChangesSaveCompletedEventHandler AccountIntegrationReturnPoolChangesSaveCompletedEvent;
        
        private AccountIntegrationStockAdjustmentDetailListCompletedEventHandler AccountIntegrationStockAdjustmentDetailListCompletedEvent;
        
        /// <summary>
        /// An instance field, so each wsMain object has its own list, and handlers added on one
        /// client object are not seen by another.
        /// </summary>
        private AccountIntegrationNetworkCommissionDetailListCompletedEventHandler AccountIntegrationNetworkCommissionDetailListCompletedEvent;
        
        private AccountIntegrationNetworkCommissionUpdateCompletedEventHandler AccountIntegrationNetworkCommissionUpdateCompletedEvent;
        
        private AccountIntegrationStockAdjustmentUpdateCompletedEventHandler AccountIntegrationStockAdjustmentUpdateCompletedEvent;
        
        private AccountIntegrationSupplierReturnDetailListCompletedEventHandler AccountIntegrationSupplierReturnDetailListCompletedEvent;
        
        private AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent;
        
        private AccountIntegrationSelfBillDetailListCompletedEventHandler AccountIntegrationSelfBillDetailListCompletedEvent;
        
        private AccountIntegrationSelfBillUpdateCompletedEventHandler AccountIntegrationSelfBillUpdateCompletedEvent;
        
        private AccountIntegrationPaymentDetailListCompletedEventHandler AccountIntegrationPaymentDetailListCompletedEvent;
        
        private AccountIntegrationPaymentUpdateCompletedEventHandler AccountIntegrationPaymentUpdateCompletedEvent;
        
        /// <summary>
        /// As with the other fields, a handler subscribed twice appears twice in this list and is
        /// counted separately on removal.
        /// </summary>
        private AccountIntegrationGRNDetailListCompletedEventHandler AccountIntegrationGRNDetailListCompletedEvent;
        
        private AccountIntegrationGRNUpdateCompletedEventHandler AccountIntegrationGRNUpdateCompletedEvent;
        
        private AccountIntegrationInvalidTransactionsCompletedEventHandler AccountIntegrationInvalidTransactionsCompletedEvent;
        
        private SaleOrderPaymentCompletedEventHandler SaleOrderPaymentCompletedEvent;
        
        private ValidateDistributerEmplayeeCompletedEventHandler ValidateDistributerEmplayeeCompletedEvent;
        
        /// <summary>
        /// Last of the twenty-three backing fields; each one pairs with exactly one event below
        /// that has the same name without the Event suffix.
        /// </summary>
        private ListEmployeeCompletedEventHandler ListEmployeeCompletedEvent;
        
        /// <summary>
        /// Because the accessors are written out, the event name supports only += and -=, even
        /// inside the class; the current list has to be read from the backing field instead.
        /// </summary>
        public event AccountIntegrationCustomerDetailListCompletedEventHandler AccountIntegrationCustomerDetailListCompleted {
            add {
                // Reads the field once. The loop works from this snapshot, so that CompareExchange
                // can tell whether anyone replaced the field after this read.
                AccountIntegrationCustomerDetailListCompletedEventHandler handler = this.AccountIntegrationCustomerDetailListCompletedEvent;
                AccountIntegrationCustomerDetailListCompletedEventHandler handler2;
                do {
                    // handler2 is the list this pass expects the field still to hold. On a retry
                    // it takes the value the failed exchange reported, so each new pass starts
                    // from the newest list.
                    handler2 = handler;
                    // Delegate.Combine returns a new delegate listing handler2's entries followed
                    // by value's, leaving handler2 untouched. With handler2 null it returns value,
                    // and with value null it returns handler2. The cast is needed because Combine
                    // is typed as System.Delegate.
                    AccountIntegrationCustomerDetailListCompletedEventHandler handler3 = ((AccountIntegrationCustomerDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Stores handler3 only if the field still holds handler2, and returns whatever
                    // the field held just before the call, whether or not the store happened.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCustomerDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            // Mirrors add with the same snapshot-and-retry loop; only the way the new list is
            // built differs.
            remove {
                AccountIntegrationCustomerDetailListCompletedEventHandler handler = this.AccountIntegrationCustomerDetailListCompletedEvent;
                AccountIntegrationCustomerDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Delegate.Remove takes out the last occurrence of value's entries. If value
                    // is null or not subscribed it returns handler2 itself, so the exchange writes
                    // back the same list and the loop ends after one pass.
                    AccountIntegrationCustomerDetailListCompletedEventHandler handler3 = ((AccountIntegrationCustomerDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // If value was the only entry, handler3 is null, and storing it puts the field
                    // back into its empty state.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCustomerDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Handlers are kept in subscription order because each add appends after the existing
        /// entries; adding A, then B, then A again gives the list A, B, A.
        /// </summary>
        public event AccountIntegrationContraDetailListCompletedEventHandler AccountIntegrationContraDetailListCompleted {
            add {
                AccountIntegrationContraDetailListCompletedEventHandler handler = this.AccountIntegrationContraDetailListCompletedEvent;
                AccountIntegrationContraDetailListCompletedEventHandler handler2;
                // The do-while always runs at least once; with no competing thread the first
                // exchange succeeds and the loop exits.
                do {
                    handler2 = handler;
                    AccountIntegrationContraDetailListCompletedEventHandler handler3 = ((AccountIntegrationContraDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Worked case: this thread reads null, then another thread adds H1. This
                    // exchange, expecting null, finds H1, writes nothing and returns H1, so the
                    // loop retries, combines H1 with value and stores H1 followed by value.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationContraDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            // If A was added twice, one -= removes only one copy, so A still runs once until a
            // second -= is made.
            remove {
                AccountIntegrationContraDetailListCompletedEventHandler handler = this.AccountIntegrationContraDetailListCompletedEvent;
                AccountIntegrationContraDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationContraDetailListCompletedEventHandler handler3 = ((AccountIntegrationContraDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // A remove racing with an add loses nothing. Suppose the field held A, B and
                    // another thread appends C first: this exchange returns A, B, C, and a retry
                    // removing A stores B, C.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationContraDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// No lock is taken, so subscribing never blocks. Under contention an accessor may repeat
        /// its loop, rebuilding the list on each pass.
        /// </summary>
        public event AccountIntegrationExchangeDiffDetailListCompletedEventHandler AccountIntegrationExchangeDiffDetailListCompleted {
            add {
                AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler = this.AccountIntegrationExchangeDiffDetailListCompletedEvent;
                AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // handler3 is rebuilt on every pass and simply dropped when the exchange
                    // fails, so a lost race leaves no partial change in the field.
                    AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler3 = ((AccountIntegrationExchangeDiffDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationExchangeDiffDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler = this.AccountIntegrationExchangeDiffDetailListCompletedEvent;
                AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationExchangeDiffDetailListCompletedEventHandler handler3 = ((AccountIntegrationExchangeDiffDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // If value is itself a multicast delegate, Remove looks for its whole list as
                    // one contiguous run. Removing (B, C) from A, B, C leaves A, while removing
                    // (A, C) from the same list finds no run and changes nothing.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationExchangeDiffDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Each add copies every existing entry into a new invocation list, so one subscription
        /// costs time in proportion to the number of handlers already attached.
        /// </summary>
        public event AccountIntegrationContraSaveCompletedEventHandler AccountIntegrationContraSaveCompleted {
            add {
                AccountIntegrationContraSaveCompletedEventHandler handler = this.AccountIntegrationContraSaveCompletedEvent;
                AccountIntegrationContraSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // A multicast value is appended with all its entries in their own order;
                    // adding (C, D) to A, B gives A, B, C, D.
                    AccountIntegrationContraSaveCompletedEventHandler handler3 = ((AccountIntegrationContraSaveCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationContraSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationContraSaveCompletedEventHandler handler = this.AccountIntegrationContraSaveCompletedEvent;
                AccountIntegrationContraSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove matches entries by target object and method rather than by delegate
                    // instance. A separately created delegate for the same method on the same
                    // object therefore takes off a handler that was added earlier.
                    AccountIntegrationContraSaveCompletedEventHandler handler3 = ((AccountIntegrationContraSaveCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationContraSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Since delegates are immutable, code holding a copy of the field taken before a change
        /// keeps that list. A handler removed on another thread can still run through such an
        /// earlier copy.
        /// </summary>
        public event AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler AccountIntegrationExchangeDiffDetailSaveCompleted {
            add {
                AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler = this.AccountIntegrationExchangeDiffDetailSaveCompletedEvent;
                AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler3 = ((AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // The loop repeats while the returned value differs from handler2, which is
                    // the case whenever another thread stored a different list between the read
                    // and this exchange.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationExchangeDiffDetailSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler = this.AccountIntegrationExchangeDiffDetailSaveCompletedEvent;
                AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Removing from an empty field is harmless: Delegate.Remove with a null source
                    // returns null, and the exchange writes null over null.
                    AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler handler3 = ((AccountIntegrationExchangeDiffDetailSaveCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationExchangeDiffDetailSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// These accessors touch only their own field, so changes to this event never force a retry
        /// in another event's accessors. A handler subscribed to two events sits in two independent
        /// lists.
        /// </summary>
        public event AccountIntegrationReturnPoolChangesListCompletedEventHandler AccountIntegrationReturnPoolChangesListCompleted {
            add {
                AccountIntegrationReturnPoolChangesListCompletedEventHandler handler = this.AccountIntegrationReturnPoolChangesListCompletedEvent;
                AccountIntegrationReturnPoolChangesListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationReturnPoolChangesListCompletedEventHandler handler3 = ((AccountIntegrationReturnPoolChangesListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // With three threads adding at once, each failed exchange makes its thread
                    // retry from the newer list. The field ends with all three entries, ordered by
                    // when each exchange succeeded.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationReturnPoolChangesListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationReturnPoolChangesListCompletedEventHandler handler = this.AccountIntegrationReturnPoolChangesListCompletedEvent;
                AccountIntegrationReturnPoolChangesListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationReturnPoolChangesListCompletedEventHandler handler3 = ((AccountIntegrationReturnPoolChangesListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // When an add and a remove of the same handler race, the outcome depends on
                    // which exchange lands first. A remove that lands before the add finds nothing
                    // to take off, and the handler stays subscribed.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationReturnPoolChangesListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Subscribing null is allowed and leaves the list as it was, because Combine returns
        /// handler2 when value is null and the exchange writes back the same list.
        /// </summary>
        public event AccountIntegrationReturnPoolChangesSaveCompletedEventHandler AccountIntegrationReturnPoolChangesSaveCompleted {
            add {
                AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler = this.AccountIntegrationReturnPoolChangesSaveCompletedEvent;
                AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The cast cannot fail here, because both operands have this handler type and
                    // Combine yields a delegate of that same type.
                    AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler3 = ((AccountIntegrationReturnPoolChangesSaveCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationReturnPoolChangesSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler = this.AccountIntegrationReturnPoolChangesSaveCompletedEvent;
                AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationReturnPoolChangesSaveCompletedEventHandler handler3 = ((AccountIntegrationReturnPoolChangesSaveCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // After a successful exchange, handler holds the list this pass replaced,
                    // which is handler2, so the loop condition ends the accessor.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationReturnPoolChangesSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// A subscriber removed from this list is no longer referenced by the field, so it can be
        /// collected once no other reference to it remains.
        /// </summary>
        public event AccountIntegrationStockAdjustmentDetailListCompletedEventHandler AccountIntegrationStockAdjustmentDetailListCompleted {
            add {
                AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler = this.AccountIntegrationStockAdjustmentDetailListCompletedEvent;
                AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // With a non-null value, handler3 is always a different delegate from
                    // handler2, holding handler2's entries plus value's.
                    AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler3 = ((AccountIntegrationStockAdjustmentDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationStockAdjustmentDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler = this.AccountIntegrationStockAdjustmentDetailListCompletedEvent;
                AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationStockAdjustmentDetailListCompletedEventHandler handler3 = ((AccountIntegrationStockAdjustmentDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // When value matches one of two entries, handler3 is the remaining single
                    // delegate rather than a list of one; with more entries it is a new list one
                    // entry shorter.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationStockAdjustmentDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Worked example: adding A, B and C in turn, with no contention, takes one pass each and
        /// leaves the list A, B, C; removing B then leaves A, C.
        /// </summary>
        public event AccountIntegrationNetworkCommissionDetailListCompletedEventHandler AccountIntegrationNetworkCommissionDetailListCompleted {
            add {
                AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler = this.AccountIntegrationNetworkCommissionDetailListCompletedEvent;
                AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler3 = ((AccountIntegrationNetworkCommissionDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // The exchange is a single atomic step, so no thread can see the field
                    // half-updated between the comparison and the store.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationNetworkCommissionDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler = this.AccountIntegrationNetworkCommissionDetailListCompletedEvent;
                AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationNetworkCommissionDetailListCompletedEventHandler handler3 = ((AccountIntegrationNetworkCommissionDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // A remove that loses a race retries against the newer list, so the handler is
                    // gone from the field even if other handlers were added in the meantime.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationNetworkCommissionDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Unsubscribing a handler that was never added is not an error: the list is left as it was
        /// and these accessors raise no exception.
        /// </summary>
        public event AccountIntegrationNetworkCommissionUpdateCompletedEventHandler AccountIntegrationNetworkCommissionUpdateCompleted {
            add {
                AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler = this.AccountIntegrationNetworkCommissionUpdateCompletedEvent;
                AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combine accepts null on either side, so the add accessor needs no null
                    // checks of its own.
                    AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler3 = ((AccountIntegrationNetworkCommissionUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationNetworkCommissionUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler = this.AccountIntegrationNetworkCommissionUpdateCompletedEvent;
                AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationNetworkCommissionUpdateCompletedEventHandler handler3 = ((AccountIntegrationNetworkCommissionUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // A failed exchange means the field was changed elsewhere between the read and
                    // the exchange; each pass of this accessor makes exactly one write attempt.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationNetworkCommissionUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Subscribers attached from several client threads all land in this one list, because the
        /// list belongs to the wsMain object and not to the calling thread.
        /// </summary>
        public event AccountIntegrationStockAdjustmentUpdateCompletedEventHandler AccountIntegrationStockAdjustmentUpdateCompleted {
            add {
                AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler = this.AccountIntegrationStockAdjustmentUpdateCompletedEvent;
                AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // When the exchange reports a list other than handler2, that reported list
                    // becomes the next pass's starting point, so no second read of the field is
                    // needed.
                    AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler3 = ((AccountIntegrationStockAdjustmentUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationStockAdjustmentUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler = this.AccountIntegrationStockAdjustmentUpdateCompletedEvent;
                AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationStockAdjustmentUpdateCompletedEventHandler handler3 = ((AccountIntegrationStockAdjustmentUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationStockAdjustmentUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Both accessors run on the subscribing thread itself; nothing here defers the
        /// subscription or hands it to another thread.
        /// </summary>
        public event AccountIntegrationSupplierReturnDetailListCompletedEventHandler AccountIntegrationSupplierReturnDetailListCompleted {
            add {
                AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler = this.AccountIntegrationSupplierReturnDetailListCompletedEvent;
                AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler3 = ((AccountIntegrationSupplierReturnDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSupplierReturnDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler = this.AccountIntegrationSupplierReturnDetailListCompletedEvent;
                AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSupplierReturnDetailListCompletedEventHandler handler3 = ((AccountIntegrationSupplierReturnDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // Uncontended, removing a handler subscribed once takes a single pass: read,
                    // Remove, exchange, exit.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSupplierReturnDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Worked remove trace: the field holds A, B and a thread removes B. It reads that list,
        /// Remove yields A, and the exchange stores A, ending the accessor after one pass.
        /// </summary>
        public event AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler AccountIntegrationPostPostSupplierReturnUpdateCompleted {
            add {
                AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler = this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent;
                AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler3 = ((AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler = this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent;
                AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler handler3 = ((AccountIntegrationPostPostSupplierReturnUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Adding the same handler to this event and to AccountIntegrationSelfBillUpdateCompleted
        /// places it in two separate fields; removing it from one leaves the other list untouched.
        /// </summary>
        public event AccountIntegrationSelfBillDetailListCompletedEventHandler AccountIntegrationSelfBillDetailListCompleted {
            add {
                AccountIntegrationSelfBillDetailListCompletedEventHandler handler = this.AccountIntegrationSelfBillDetailListCompletedEvent;
                AccountIntegrationSelfBillDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSelfBillDetailListCompletedEventHandler handler3 = ((AccountIntegrationSelfBillDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSelfBillDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationSelfBillDetailListCompletedEventHandler handler = this.AccountIntegrationSelfBillDetailListCompletedEvent;
                AccountIntegrationSelfBillDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSelfBillDetailListCompletedEventHandler handler3 = ((AccountIntegrationSelfBillDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSelfBillDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// The field never holds an empty multicast delegate, because a list that loses its final
        /// entry is replaced by null.
        /// </summary>
        public event AccountIntegrationSelfBillUpdateCompletedEventHandler AccountIntegrationSelfBillUpdateCompleted {
            add {
                AccountIntegrationSelfBillUpdateCompletedEventHandler handler = this.AccountIntegrationSelfBillUpdateCompletedEvent;
                AccountIntegrationSelfBillUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSelfBillUpdateCompletedEventHandler handler3 = ((AccountIntegrationSelfBillUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSelfBillUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationSelfBillUpdateCompletedEventHandler handler = this.AccountIntegrationSelfBillUpdateCompletedEvent;
                AccountIntegrationSelfBillUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationSelfBillUpdateCompletedEventHandler handler3 = ((AccountIntegrationSelfBillUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationSelfBillUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Retries are triggered only by competing writes to this field, so on a single thread each
        /// add or remove completes in exactly one pass.
        /// </summary>
        public event AccountIntegrationPaymentDetailListCompletedEventHandler AccountIntegrationPaymentDetailListCompleted {
            add {
                AccountIntegrationPaymentDetailListCompletedEventHandler handler = this.AccountIntegrationPaymentDetailListCompletedEvent;
                AccountIntegrationPaymentDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPaymentDetailListCompletedEventHandler handler3 = ((AccountIntegrationPaymentDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPaymentDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationPaymentDetailListCompletedEventHandler handler = this.AccountIntegrationPaymentDetailListCompletedEvent;
                AccountIntegrationPaymentDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPaymentDetailListCompletedEventHandler handler3 = ((AccountIntegrationPaymentDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPaymentDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Worked add trace for two racing threads: both read A, and thread 1 stores A, X. Thread
        /// 2's exchange expects A, finds A, X and returns it, so on its retry thread 2 stores A, X,
        /// Y.
        /// </summary>
        public event AccountIntegrationPaymentUpdateCompletedEventHandler AccountIntegrationPaymentUpdateCompleted {
            add {
                AccountIntegrationPaymentUpdateCompletedEventHandler handler = this.AccountIntegrationPaymentUpdateCompletedEvent;
                AccountIntegrationPaymentUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPaymentUpdateCompletedEventHandler handler3 = ((AccountIntegrationPaymentUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPaymentUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationPaymentUpdateCompletedEventHandler handler = this.AccountIntegrationPaymentUpdateCompletedEvent;
                AccountIntegrationPaymentUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationPaymentUpdateCompletedEventHandler handler3 = ((AccountIntegrationPaymentUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationPaymentUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Removal searches from the end of the list, which matters only with duplicates: from A,
        /// B, A, removing A leaves A, B rather than B, A.
        /// </summary>
        public event AccountIntegrationGRNDetailListCompletedEventHandler AccountIntegrationGRNDetailListCompleted {
            add {
                AccountIntegrationGRNDetailListCompletedEventHandler handler = this.AccountIntegrationGRNDetailListCompletedEvent;
                AccountIntegrationGRNDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationGRNDetailListCompletedEventHandler handler3 = ((AccountIntegrationGRNDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationGRNDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationGRNDetailListCompletedEventHandler handler = this.AccountIntegrationGRNDetailListCompletedEvent;
                AccountIntegrationGRNDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationGRNDetailListCompletedEventHandler handler3 = ((AccountIntegrationGRNDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationGRNDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// The accessors return nothing and report no outcome; the only effect of a call is the new
        /// list stored in the field.
        /// </summary>
        public event AccountIntegrationGRNUpdateCompletedEventHandler AccountIntegrationGRNUpdateCompleted {
            add {
                AccountIntegrationGRNUpdateCompletedEventHandler handler = this.AccountIntegrationGRNUpdateCompletedEvent;
                AccountIntegrationGRNUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationGRNUpdateCompletedEventHandler handler3 = ((AccountIntegrationGRNUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationGRNUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationGRNUpdateCompletedEventHandler handler = this.AccountIntegrationGRNUpdateCompletedEvent;
                AccountIntegrationGRNUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationGRNUpdateCompletedEventHandler handler3 = ((AccountIntegrationGRNUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationGRNUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Combine and Remove never alter the list they are given, which is why a failed exchange
        /// can simply retry without undoing anything.
        /// </summary>
        public event AccountIntegrationInvalidTransactionsCompletedEventHandler AccountIntegrationInvalidTransactionsCompleted {
            add {
                AccountIntegrationInvalidTransactionsCompletedEventHandler handler = this.AccountIntegrationInvalidTransactionsCompletedEvent;
                AccountIntegrationInvalidTransactionsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationInvalidTransactionsCompletedEventHandler handler3 = ((AccountIntegrationInvalidTransactionsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvalidTransactionsCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AccountIntegrationInvalidTransactionsCompletedEventHandler handler = this.AccountIntegrationInvalidTransactionsCompletedEvent;
                AccountIntegrationInvalidTransactionsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AccountIntegrationInvalidTransactionsCompletedEventHandler handler3 = ((AccountIntegrationInvalidTransactionsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvalidTransactionsCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// During a burst of other subscriptions, subscribing may take several passes, but each
        /// pass does only one Combine and one exchange.
        /// </summary>
        public event SaleOrderPaymentCompletedEventHandler SaleOrderPaymentCompleted {
            add {
                SaleOrderPaymentCompletedEventHandler handler = this.SaleOrderPaymentCompletedEvent;
                SaleOrderPaymentCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SaleOrderPaymentCompletedEventHandler handler3 = ((SaleOrderPaymentCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderPaymentCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SaleOrderPaymentCompletedEventHandler handler = this.SaleOrderPaymentCompletedEvent;
                SaleOrderPaymentCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SaleOrderPaymentCompletedEventHandler handler3 = ((SaleOrderPaymentCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderPaymentCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Removing a handler that was added to a different event leaves this list unchanged, since
        /// Remove compares only against this field's entries.
        /// </summary>
        public event ValidateDistributerEmplayeeCompletedEventHandler ValidateDistributerEmplayeeCompleted {
            add {
                ValidateDistributerEmplayeeCompletedEventHandler handler = this.ValidateDistributerEmplayeeCompletedEvent;
                ValidateDistributerEmplayeeCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ValidateDistributerEmplayeeCompletedEventHandler handler3 = ((ValidateDistributerEmplayeeCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ValidateDistributerEmplayeeCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ValidateDistributerEmplayeeCompletedEventHandler handler = this.ValidateDistributerEmplayeeCompletedEvent;
                ValidateDistributerEmplayeeCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ValidateDistributerEmplayeeCompletedEventHandler handler3 = ((ValidateDistributerEmplayeeCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ValidateDistributerEmplayeeCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Last event in the file. Like the others, its backing field is changed here only through
        /// the compare-and-swap loops of its two accessors.
        /// </summary>
        public event ListEmployeeCompletedEventHandler ListEmployeeCompleted {
            add {
                ListEmployeeCompletedEventHandler handler = this.ListEmployeeCompletedEvent;
                ListEmployeeCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ListEmployeeCompletedEventHandler handler3 = ((ListEmployeeCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Example: the field holds A and value is B. handler3 becomes A, B, and the
                    // exchange, expecting A, stores it.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListEmployeeCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ListEmployeeCompletedEventHandler handler = this.ListEmployeeCompletedEvent;
                ListEmployeeCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ListEmployeeCompletedEventHandler handler3 = ((ListEmployeeCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // Example: the field holds A, B and value is A. handler3 becomes B, and the
                    // exchange, expecting A, B, stores B.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ListEmployeeCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
    }
}

#pragma warning restore 1591
