/*
 * Keeps a private delegate field for each completion event of the wsMain SOAP client and swaps the
 * default event accessors for hand-written ones. Every add and remove accessor uses the same
 * lock-free loop. It reads the field, builds a new combined or reduced chain with System.Delegate,
 * and publishes it with Interlocked.CompareExchange only if the field still holds what was read,
 * retrying otherwise. Delegates are immutable, so each subscription change yields a new object and
 * a chain captured earlier never changes under its holder. Within this file the fields are written
 * only by these accessors, and nothing here raises the events.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for EPaymentIntegrationGetCompleted. It starts as null, which means no
        /// subscribers. The accessors replace it with a new chain each time instead of changing it
        /// in place.
        /// </summary>
        private EPaymentIntegrationGetCompletedEventHandler EPaymentIntegrationGetCompletedEvent;
        
        private DespatchDetailBySaleOrderIDCompletedEventHandler DespatchDetailBySaleOrderIDCompletedEvent;
        
        private ChangePasswordCompletedEventHandler ChangePasswordCompletedEvent;
        
        private GetNetworkIntegratePasswordCompletedEventHandler GetNetworkIntegratePasswordCompletedEvent;
        
        private NetworkChangePasswordRequestSaveCompletedEventHandler NetworkChangePasswordRequestSaveCompletedEvent;
        
        private NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompletedEvent;
        
        private ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompletedEvent;
        
        private ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompletedEvent;
        
        private GetWorkflowCompletedEventHandler GetWorkflowCompletedEvent;
        
        private WorkFlowSaveCompletedEventHandler WorkFlowSaveCompletedEvent;

        /// <summary>
        /// Like the fields around it, this one is read and written only through its own event's
        /// accessors below. Its null default needs no initialisation, because Combine and Remove
        /// both accept a null chain.
        /// </summary>
        private RetailSaleConnectionWizardLookupByteListCompletedEventHandler RetailSaleConnectionWizardLookupByteListCompletedEvent;

        private ReturnRejectConfirmCompletedEventHandler ReturnRejectConfirmCompletedEvent;

        private ScheduleListCompletedEventHandler ScheduleListCompletedEvent;

        private ScheduleSaveCompletedEventHandler ScheduleSaveCompletedEvent;

        private SaleOrderTypeListCompletedEventHandler SaleOrderTypeListCompletedEvent;

        private AccountIntegrationInvoiceDetailListCompletedEventHandler AccountIntegrationInvoiceDetailListCompletedEvent;

        private AccountIntegrationInvoiceSaveCompletedEventHandler AccountIntegrationInvoiceSaveCompletedEvent;

        private AccountIntegrationCustomerSaveCompletedEventHandler AccountIntegrationCustomerSaveCompletedEvent;

        private AccountIntegrationProductInvoiceDetailCompletedEventHandler AccountIntegrationProductInvoiceDetailCompletedEvent;

        private AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler AccountIntegrationProductCashBackPaymentDetailListCompletedEvent;

        private AccountIntegrationCashBackPaymentDetailListCompletedEventHandler AccountIntegrationCashBackPaymentDetailListCompletedEvent;

        private AccountIntegrationCashBackPaymentSaveCompletedEventHandler AccountIntegrationCashBackPaymentSaveCompletedEvent;

        private AccountIntegrationRejectedCashBackDetailListCompletedEventHandler AccountIntegrationRejectedCashBackDetailListCompletedEvent;

        /// <summary>
        /// Each field pairs with exactly one event below, which names it in both of its
        /// CompareExchange calls. Adding an event means adding a field here and pointing both new
        /// accessors at it.
        /// </summary>
        private AccountIntegrationRejectedCashBackSaveCompletedEventHandler AccountIntegrationRejectedCashBackSaveCompletedEvent;

        /// <remarks/>
        public event EPaymentIntegrationGetCompletedEventHandler EPaymentIntegrationGetCompleted {
            // DebuggerStepThrough makes the debugger step over this accessor rather than into it.
            // It has no effect on runtime behaviour.
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Snapshot of the chain as it stands now. The first pass of the loop expects to
                // still find this exact object in the field when it writes.
                EPaymentIntegrationGetCompletedEventHandler h =this.EPaymentIntegrationGetCompletedEvent;
                // p is the snapshot the current attempt is built on. h receives whatever the field
                // actually held when the swap was tried.
                EPaymentIntegrationGetCompletedEventHandler p;

                // The loop ends only once a swap succeeds, that is, once CompareExchange reports
                // the same object as the snapshot. Without the retry, two threads subscribing at
                // once could each overwrite the other's result, and one handler would be silently
                // dropped.
                do
                {
                    // Each retry rebases on h, the value the failed swap found. The exit test
                    // casts to object so it compares references, as CompareExchange does. The
                    // delegate == operator would instead treat two distinct chains with equal
                    // invocation lists as equal.
                    p = h;
                    // Combine never alters p; it returns a new delegate whose invocation list is
                    // p's followed by value's. With p null, before any subscriber, the result is
                    // value itself. With value null, the result is p, so subscribing null leaves
                    // the chain unchanged.
                    EPaymentIntegrationGetCompletedEventHandler newEvent = (EPaymentIntegrationGetCompletedEventHandler) System.Delegate.Combine(p, value);
                    // CompareExchange writes newEvent only if the field still references p, and it
                    // always returns the field's prior content. Example: the field holds A and
                    // this thread builds A+B, but another thread stores A+C first. The call then
                    // sees A+C, writes nothing and returns A+C, so the loop retries with p = A+C
                    // and publishes A+C+B.
                    h = System.Threading.Interlocked.CompareExchange(ref this.EPaymentIntegrationGetCompletedEvent, newEvent, p);

                } while ((object) h != p);

            }
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            remove {
                // Remove uses the same snapshot-and-retry loop as add, so a concurrent subscribe
                // and unsubscribe on this event cannot undo each other's change.
                EPaymentIntegrationGetCompletedEventHandler h = this.EPaymentIntegrationGetCompletedEvent;
                EPaymentIntegrationGetCompletedEventHandler p;

                do
                {
                    p = h;
                    // Delegate.Remove takes the last occurrence of value's invocation list out of
                    // p and returns a new delegate. If value is not in the chain, p comes back as
                    // it is. Removing the only handler yields null, which returns the event to its
                    // no-subscriber state.
                    EPaymentIntegrationGetCompletedEventHandler newEvent = (EPaymentIntegrationGetCompletedEventHandler)System.Delegate.Remove(p, value);
                    // When Remove returned p itself, the exchange finds p, stores the same
                    // reference and the loop exits after a single pass.
                    h = System.Threading.Interlocked.CompareExchange(ref this.EPaymentIntegrationGetCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event DespatchDetailBySaleOrderIDCompletedEventHandler DespatchDetailBySaleOrderIDCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Same pattern for DespatchDetailBySaleOrderIDCompleted; only the delegate type
                // and the field named in CompareExchange differ.
                DespatchDetailBySaleOrderIDCompletedEventHandler h = this.DespatchDetailBySaleOrderIDCompletedEvent;
                DespatchDetailBySaleOrderIDCompletedEventHandler p;

                do
                {
                    p = h;
                    // Subscribing the same handler twice appends it twice, so it runs twice per
                    // completion. Each later remove call takes away one copy.
                    DespatchDetailBySaleOrderIDCompletedEventHandler newEvent = (DespatchDetailBySaleOrderIDCompletedEventHandler)System.Delegate.Combine(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.DespatchDetailBySaleOrderIDCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            // This remove accessor has no DebuggerStepThrough attribute, so stepping into an
            // unsubscribe here enters the loop in the debugger.
            remove {
                DespatchDetailBySaleOrderIDCompletedEventHandler h = this.DespatchDetailBySaleOrderIDCompletedEvent;
                DespatchDetailBySaleOrderIDCompletedEventHandler p;

                do
                {
                    p = h;
                    DespatchDetailBySaleOrderIDCompletedEventHandler newEvent = (DespatchDetailBySaleOrderIDCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Writes to DespatchDetailBySaleOrderIDCompletedEvent only if no other thread
                    // replaced the chain since p was taken; otherwise the loop repeats with the
                    // newer chain.
                    h = System.Threading.Interlocked.CompareExchange(ref this.DespatchDetailBySaleOrderIDCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event ChangePasswordCompletedEventHandler ChangePasswordCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // The plain read needs no lock. If it is stale, the CompareExchange below fails
                // and the loop continues from the fresh value it returns.
                ChangePasswordCompletedEventHandler h = this.ChangePasswordCompletedEvent;
                ChangePasswordCompletedEventHandler p;

                do
                {
                    p = h;
                    // value may itself be a multicast delegate. Combine appends its whole
                    // invocation list in order, placing those handlers after the ones already
                    // subscribed.
                    ChangePasswordCompletedEventHandler newEvent = (ChangePasswordCompletedEventHandler)System.Delegate.Combine(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.ChangePasswordCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                ChangePasswordCompletedEventHandler h = this.ChangePasswordCompletedEvent;
                ChangePasswordCompletedEventHandler p;

                do
                {
                    p = h;
                    // Delegate.Remove matches delegates by target and method. A new delegate
                    // instance built from the same method and object still unsubscribes the
                    // earlier one.
                    ChangePasswordCompletedEventHandler newEvent = (ChangePasswordCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.ChangePasswordCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event GetNetworkIntegratePasswordCompletedEventHandler GetNetworkIntegratePasswordCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // h serves as the loop's input: first the initial read, later whatever
                // CompareExchange reported. So no separate reread of the field is needed.
                GetNetworkIntegratePasswordCompletedEventHandler h = this.GetNetworkIntegratePasswordCompletedEvent;
                GetNetworkIntegratePasswordCompletedEventHandler p;

                do
                {
                    p = h;
                    GetNetworkIntegratePasswordCompletedEventHandler newEvent = (GetNetworkIntegratePasswordCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Under contention a thread may loop several times and rebuild newEvent each
                    // time. Each discarded newEvent was never stored in the field, so nothing else
                    // ever sees it.
                    h = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkIntegratePasswordCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                GetNetworkIntegratePasswordCompletedEventHandler h = this.GetNetworkIntegratePasswordCompletedEvent;
                GetNetworkIntegratePasswordCompletedEventHandler p;

                do
                {
                    p = h;
                    // If value appears more than once in the chain, only its last occurrence goes.
                    // For example, A+B+A minus A gives A+B.
                    GetNetworkIntegratePasswordCompletedEventHandler newEvent = (GetNetworkIntegratePasswordCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkIntegratePasswordCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event NetworkChangePasswordRequestSaveCompletedEventHandler NetworkChangePasswordRequestSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Backed by NetworkChangePasswordRequestSaveCompletedEvent, which both accessors
                // of this event read first and then try to replace.
                NetworkChangePasswordRequestSaveCompletedEventHandler h = this.NetworkChangePasswordRequestSaveCompletedEvent;
                NetworkChangePasswordRequestSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    NetworkChangePasswordRequestSaveCompletedEventHandler newEvent = (NetworkChangePasswordRequestSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // The generic CompareExchange overload used here accepts only reference types
                    // and compares by reference, which every delegate type satisfies.
                    h = System.Threading.Interlocked.CompareExchange(ref this.NetworkChangePasswordRequestSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                NetworkChangePasswordRequestSaveCompletedEventHandler h = this.NetworkChangePasswordRequestSaveCompletedEvent;
                NetworkChangePasswordRequestSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    // Removing from a null chain returns null, so unsubscribing while nobody is
                    // subscribed leaves the field null instead of raising an error.
                    NetworkChangePasswordRequestSaveCompletedEventHandler newEvent = (NetworkChangePasswordRequestSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.NetworkChangePasswordRequestSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // The field read here must be the same one named in both CompareExchange calls of
                // this event. Pointing an accessor at another event's field would move handlers
                // between events.
                NetworkChangePasswordRequestListCompletedEventHandler h = this.NetworkChangePasswordRequestListCompletedEvent;
                NetworkChangePasswordRequestListCompletedEventHandler p;

                do
                {
                    p = h;
                    NetworkChangePasswordRequestListCompletedEventHandler newEvent = (NetworkChangePasswordRequestListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // The cast back to the handler type is needed because Combine returns
                    // Delegate. Both operands share this type, so the combined result has it too.
                    h = System.Threading.Interlocked.CompareExchange(ref this.NetworkChangePasswordRequestListCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                NetworkChangePasswordRequestListCompletedEventHandler h = this.NetworkChangePasswordRequestListCompletedEvent;
                NetworkChangePasswordRequestListCompletedEventHandler p;

                do
                {
                    p = h;
                    // With a null value, Remove returns p unchanged, so unsubscribing null makes
                    // no difference to the chain.
                    NetworkChangePasswordRequestListCompletedEventHandler newEvent = (NetworkChangePasswordRequestListCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.NetworkChangePasswordRequestListCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Reads ConnectionForEligibilityCheckCompletedEvent, the chain this event's add
                // and remove both work on.
                ConnectionForEligibilityCheckCompletedEventHandler h = this.ConnectionForEligibilityCheckCompletedEvent;
                ConnectionForEligibilityCheckCompletedEventHandler p;

                do
                {
                    p = h;
                    // Worked case: the field is null and handler H is subscribed. Combine(null, H)
                    // gives H. CompareExchange(ref field, H, null) stores H and returns null,
                    // which equals p, so the loop exits after one pass.
                    ConnectionForEligibilityCheckCompletedEventHandler newEvent = (ConnectionForEligibilityCheckCompletedEventHandler)System.Delegate.Combine(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.ConnectionForEligibilityCheckCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                ConnectionForEligibilityCheckCompletedEventHandler h = this.ConnectionForEligibilityCheckCompletedEvent;
                ConnectionForEligibilityCheckCompletedEventHandler p;

                do
                {
                    p = h;
                    // Worked case: the field holds H alone and H is removed. Remove(H, H) gives
                    // null, the exchange stores null and returns H, equal to p, so the event again
                    // has no subscribers.
                    ConnectionForEligibilityCheckCompletedEventHandler newEvent = (ConnectionForEligibilityCheckCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.ConnectionForEligibilityCheckCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                ConnectionForEligibilityCheckSaveCompletedEventHandler h = this.ConnectionForEligibilityCheckSaveCompletedEvent;
                ConnectionForEligibilityCheckSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    ConnectionForEligibilityCheckSaveCompletedEventHandler newEvent = (ConnectionForEligibilityCheckSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // The ref argument targets the shared field, not a local copy. The write
                    // therefore lands where every accessor of this event reads from.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ConnectionForEligibilityCheckSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                ConnectionForEligibilityCheckSaveCompletedEventHandler h = this.ConnectionForEligibilityCheckSaveCompletedEvent;
                ConnectionForEligibilityCheckSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    // If another thread added a handler between the snapshot and this swap, the
                    // swap fails, and the removal is redone on the chain that includes that
                    // handler.
                    ConnectionForEligibilityCheckSaveCompletedEventHandler newEvent = (ConnectionForEligibilityCheckSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.ConnectionForEligibilityCheckSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event GetWorkflowCompletedEventHandler GetWorkflowCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Because each swap installs a new delegate, code that captured the old chain
                // before the swap keeps the old list, without any handler added here.
                GetWorkflowCompletedEventHandler h = this.GetWorkflowCompletedEvent;
                GetWorkflowCompletedEventHandler p;

                do
                {
                    p = h;
                    GetWorkflowCompletedEventHandler newEvent = (GetWorkflowCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Publishes the enlarged GetWorkflowCompleted chain only if it is still based
                    // on the latest field value.
                    h = System.Threading.Interlocked.CompareExchange(ref this.GetWorkflowCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                GetWorkflowCompletedEventHandler h = this.GetWorkflowCompletedEvent;
                GetWorkflowCompletedEventHandler p;

                do
                {
                    p = h;
                    // A handler removed here can still appear in a chain some code captured before
                    // the swap, since that older delegate object is never modified.
                    GetWorkflowCompletedEventHandler newEvent = (GetWorkflowCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.GetWorkflowCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }
        
        /// <remarks/>
        public event WorkFlowSaveCompletedEventHandler WorkFlowSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Starts the add loop for WorkFlowSaveCompleted from the field's current chain,
                // which is null before anyone subscribes.
                WorkFlowSaveCompletedEventHandler h = this.WorkFlowSaveCompletedEvent;
                WorkFlowSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    // Combining builds a fresh invocation list, so the cost of each subscription
                    // grows with the number of handlers already on the chain.
                    WorkFlowSaveCompletedEventHandler newEvent = (WorkFlowSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.WorkFlowSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
            remove {
                WorkFlowSaveCompletedEventHandler h = this.WorkFlowSaveCompletedEvent;
                WorkFlowSaveCompletedEventHandler p;

                do
                {
                    p = h;
                    // Unsubscribing a handler that was never added produces p itself, and the
                    // exchange below then completes without changing the field.
                    WorkFlowSaveCompletedEventHandler newEvent = (WorkFlowSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    h = System.Threading.Interlocked.CompareExchange(ref this.WorkFlowSaveCompletedEvent, newEvent, p);

                } while ((object)h != p);

            }
        }

        /// <remarks/>
        public event RetailSaleConnectionWizardLookupByteListCompletedEventHandler RetailSaleConnectionWizardLookupByteListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Backed by RetailSaleConnectionWizardLookupByteListCompletedEvent. The loop below
                // is the same as above, written with do and while on separate lines.
                RetailSaleConnectionWizardLookupByteListCompletedEventHandler h = this.RetailSaleConnectionWizardLookupByteListCompletedEvent;
                RetailSaleConnectionWizardLookupByteListCompletedEventHandler p;

                do {
                    p = h;
                    RetailSaleConnectionWizardLookupByteListCompletedEventHandler newEvent = (RetailSaleConnectionWizardLookupByteListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Retries whenever another subscription change to this event slipped in
                    // between the read and the swap.
                    h = System.Threading.Interlocked.CompareExchange(ref this.RetailSaleConnectionWizardLookupByteListCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
            remove {
                RetailSaleConnectionWizardLookupByteListCompletedEventHandler h = this.RetailSaleConnectionWizardLookupByteListCompletedEvent;
                RetailSaleConnectionWizardLookupByteListCompletedEventHandler p;

                do {
                    p = h;
                    RetailSaleConnectionWizardLookupByteListCompletedEventHandler newEvent = (RetailSaleConnectionWizardLookupByteListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Succeeds only when the field still holds the chain the removal was computed
                    // from.
                    h = System.Threading.Interlocked.CompareExchange(ref this.RetailSaleConnectionWizardLookupByteListCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
        }

        /// <remarks/>
        public event ReturnRejectConfirmCompletedEventHandler ReturnRejectConfirmCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // ReturnRejectConfirmCompleted follows the same read, combine and compare-exchange
                // sequence as the events above.
                ReturnRejectConfirmCompletedEventHandler h = this.ReturnRejectConfirmCompletedEvent;
                ReturnRejectConfirmCompletedEventHandler p;

                do {
                    p = h;
                    ReturnRejectConfirmCompletedEventHandler newEvent = (ReturnRejectConfirmCompletedEventHandler)System.Delegate.Combine(p, value);
                    // On failure h becomes the newer chain, and the next pass appends value to it,
                    // so no concurrent subscriber is dropped.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ReturnRejectConfirmCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
            remove {
                ReturnRejectConfirmCompletedEventHandler h = this.ReturnRejectConfirmCompletedEvent;
                ReturnRejectConfirmCompletedEventHandler p;

                do {
                    p = h;
                    ReturnRejectConfirmCompletedEventHandler newEvent = (ReturnRejectConfirmCompletedEventHandler)System.Delegate.Remove(p, value);
                    // The loop condition compares h with p by reference, so the removal is retried
                    // until it applies to the chain that is actually stored.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ReturnRejectConfirmCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
        }

        /// <summary>
        /// This event has no remarks tag but is built like the others: its add and remove retry a
        /// CompareExchange on ScheduleListCompletedEvent.
        /// </summary>
        public event ScheduleListCompletedEventHandler ScheduleListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                ScheduleListCompletedEventHandler h = this.ScheduleListCompletedEvent;
                ScheduleListCompletedEventHandler p;

                do {
                    p = h;
                    ScheduleListCompletedEventHandler newEvent = (ScheduleListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // The order of handlers follows the order in which subscriptions won their
                    // swaps, not the order in which the add calls started.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ScheduleListCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
            remove {
                ScheduleListCompletedEventHandler h = this.ScheduleListCompletedEvent;
                ScheduleListCompletedEventHandler p;

                do {
                    p = h;
                    ScheduleListCompletedEventHandler newEvent = (ScheduleListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Stores the reduced chain, or null once the last ScheduleListCompleted
                    // handler is gone.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ScheduleListCompletedEvent, newEvent, p);
                }
                while ((object)h != p);
            }
        }

        /// <remarks/>
        public event ScheduleSaveCompletedEventHandler ScheduleSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Reads ScheduleSaveCompletedEvent as the starting point for the subscription
                // attempt.
                ScheduleSaveCompletedEventHandler h = this.ScheduleSaveCompletedEvent;
                ScheduleSaveCompletedEventHandler p;

                do {
                    p = h;
                    ScheduleSaveCompletedEventHandler newEvent = (ScheduleSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // If the exchange returns something other than p, the field was changed
                    // meanwhile, and the combine is repeated on that newer value.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ScheduleSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                ScheduleSaveCompletedEventHandler h = this.ScheduleSaveCompletedEvent;
                ScheduleSaveCompletedEventHandler p;

                do {
                    p = h;
                    ScheduleSaveCompletedEventHandler newEvent = (ScheduleSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Either removes value from the current chain or leaves the field as found
                    // when value was not subscribed.
                    h = System.Threading.Interlocked.CompareExchange(ref this.ScheduleSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event SaleOrderTypeListCompletedEventHandler SaleOrderTypeListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // SaleOrderTypeListCompleted uses the same lock-free add; concurrent adds all end
                // up in the chain once every loop has exited.
                SaleOrderTypeListCompletedEventHandler h = this.SaleOrderTypeListCompletedEvent;
                SaleOrderTypeListCompletedEventHandler p;

                do {
                    p = h;
                    SaleOrderTypeListCompletedEventHandler newEvent = (SaleOrderTypeListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // A successful exchange returns p, which ends the loop. Any other return value
                    // starts another pass.
                    h = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderTypeListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                SaleOrderTypeListCompletedEventHandler h = this.SaleOrderTypeListCompletedEvent;
                SaleOrderTypeListCompletedEventHandler p;

                do {
                    p = h;
                    SaleOrderTypeListCompletedEventHandler newEvent = (SaleOrderTypeListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Removal mirrors the add; only Combine is replaced by Remove.
                    h = System.Threading.Interlocked.CompareExchange(ref this.SaleOrderTypeListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationInvoiceDetailListCompletedEventHandler AccountIntegrationInvoiceDetailListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Snapshot of AccountIntegrationInvoiceDetailListCompletedEvent taken before
                // building the enlarged chain.
                AccountIntegrationInvoiceDetailListCompletedEventHandler h = this.AccountIntegrationInvoiceDetailListCompletedEvent;
                AccountIntegrationInvoiceDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationInvoiceDetailListCompletedEventHandler newEvent = (AccountIntegrationInvoiceDetailListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Publishes the new chain atomically. Readers of the field see either the
                    // whole old chain or the whole new one, never a partial list.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvoiceDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationInvoiceDetailListCompletedEventHandler h = this.AccountIntegrationInvoiceDetailListCompletedEvent;
                AccountIntegrationInvoiceDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationInvoiceDetailListCompletedEventHandler newEvent = (AccountIntegrationInvoiceDetailListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // The removal is published atomically as well, so a reader never sees a chain
                    // with only part of a multicast value removed.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvoiceDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationInvoiceSaveCompletedEventHandler AccountIntegrationInvoiceSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Starts from AccountIntegrationInvoiceSaveCompletedEvent; if it is null, the
                // first subscriber simply becomes the whole chain.
                AccountIntegrationInvoiceSaveCompletedEventHandler h = this.AccountIntegrationInvoiceSaveCompletedEvent;
                AccountIntegrationInvoiceSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationInvoiceSaveCompletedEventHandler newEvent = (AccountIntegrationInvoiceSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Retries until the combined chain replaces the exact snapshot it was built
                    // from.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvoiceSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationInvoiceSaveCompletedEventHandler h = this.AccountIntegrationInvoiceSaveCompletedEvent;
                AccountIntegrationInvoiceSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationInvoiceSaveCompletedEventHandler newEvent = (AccountIntegrationInvoiceSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    // A value that was never subscribed makes Remove return p, so this exchange
                    // leaves the field unchanged.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationInvoiceSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <summary>
        /// No remarks tag, but the accessors work like the others, on
        /// AccountIntegrationCustomerSaveCompletedEvent.
        /// </summary>
        public event AccountIntegrationCustomerSaveCompletedEventHandler AccountIntegrationCustomerSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                AccountIntegrationCustomerSaveCompletedEventHandler h = this.AccountIntegrationCustomerSaveCompletedEvent;
                AccountIntegrationCustomerSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCustomerSaveCompletedEventHandler newEvent = (AccountIntegrationCustomerSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // If two threads subscribe different handlers at the same time, one swap
                    // succeeds first, and the other retries and appends after it.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCustomerSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationCustomerSaveCompletedEventHandler h = this.AccountIntegrationCustomerSaveCompletedEvent;
                AccountIntegrationCustomerSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCustomerSaveCompletedEventHandler newEvent = (AccountIntegrationCustomerSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Removing the final handler stores null, restoring the field's initial
                    // no-subscriber state.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCustomerSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationProductInvoiceDetailCompletedEventHandler AccountIntegrationProductInvoiceDetailCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Reads AccountIntegrationProductInvoiceDetailCompletedEvent, which only this
                // event's two accessors write in this file.
                AccountIntegrationProductInvoiceDetailCompletedEventHandler h = this.AccountIntegrationProductInvoiceDetailCompletedEvent;
                AccountIntegrationProductInvoiceDetailCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationProductInvoiceDetailCompletedEventHandler newEvent = (AccountIntegrationProductInvoiceDetailCompletedEventHandler)System.Delegate.Combine(p, value);
                    // The swap is all or nothing for this field; other events' fields are
                    // untouched.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationProductInvoiceDetailCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationProductInvoiceDetailCompletedEventHandler h = this.AccountIntegrationProductInvoiceDetailCompletedEvent;
                AccountIntegrationProductInvoiceDetailCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationProductInvoiceDetailCompletedEventHandler newEvent = (AccountIntegrationProductInvoiceDetailCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Each pass recomputes the removal from the freshest chain the previous
                    // exchange reported.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationProductInvoiceDetailCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler AccountIntegrationProductCashBackPaymentDetailListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Snapshot of AccountIntegrationProductCashBackPaymentDetailListCompletedEvent for
                // this subscription attempt.
                AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler h = this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent;
                AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler newEvent = (AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // A failed exchange leaves the field as the other thread set it and hands that
                    // value back for the next pass.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler h = this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent;
                AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler newEvent = (AccountIntegrationProductCashBackPaymentDetailListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Completes once the reduced chain has replaced the snapshot it was computed
                    // from.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationCashBackPaymentDetailListCompletedEventHandler AccountIntegrationCashBackPaymentDetailListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // AccountIntegrationCashBackPaymentDetailListCompleted subscribes through the same
                // compare-exchange loop.
                AccountIntegrationCashBackPaymentDetailListCompletedEventHandler h = this.AccountIntegrationCashBackPaymentDetailListCompletedEvent;
                AccountIntegrationCashBackPaymentDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCashBackPaymentDetailListCompletedEventHandler newEvent = (AccountIntegrationCashBackPaymentDetailListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Adding a delegate whose invocation list has several entries appends all of
                    // them in one atomic step.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCashBackPaymentDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationCashBackPaymentDetailListCompletedEventHandler h = this.AccountIntegrationCashBackPaymentDetailListCompletedEvent;
                AccountIntegrationCashBackPaymentDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCashBackPaymentDetailListCompletedEventHandler newEvent = (AccountIntegrationCashBackPaymentDetailListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // A multicast value is removed only if its whole invocation list appears as a
                    // contiguous run in p; otherwise p is returned unchanged.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCashBackPaymentDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <summary>
        /// No remarks tag; the add and remove accessors retry a CompareExchange on
        /// AccountIntegrationCashBackPaymentSaveCompletedEvent.
        /// </summary>
        public event AccountIntegrationCashBackPaymentSaveCompletedEventHandler AccountIntegrationCashBackPaymentSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                AccountIntegrationCashBackPaymentSaveCompletedEventHandler h = this.AccountIntegrationCashBackPaymentSaveCompletedEvent;
                AccountIntegrationCashBackPaymentSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCashBackPaymentSaveCompletedEventHandler newEvent = (AccountIntegrationCashBackPaymentSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Returns the previous chain. Equality with p means this thread's newEvent was
                    // stored.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCashBackPaymentSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationCashBackPaymentSaveCompletedEventHandler h = this.AccountIntegrationCashBackPaymentSaveCompletedEvent;
                AccountIntegrationCashBackPaymentSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationCashBackPaymentSaveCompletedEventHandler newEvent = (AccountIntegrationCashBackPaymentSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Stores the chain without value, or p again when value was absent.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationCashBackPaymentSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <remarks/>
        public event AccountIntegrationRejectedCashBackDetailListCompletedEventHandler AccountIntegrationRejectedCashBackDetailListCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Reads the current AccountIntegrationRejectedCashBackDetailListCompletedEvent
                // chain as the expected value for the first swap.
                AccountIntegrationRejectedCashBackDetailListCompletedEventHandler h = this.AccountIntegrationRejectedCashBackDetailListCompletedEvent;
                AccountIntegrationRejectedCashBackDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationRejectedCashBackDetailListCompletedEventHandler newEvent = (AccountIntegrationRejectedCashBackDetailListCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Loops until no other subscription change to this event intervened between
                    // read and write.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationRejectedCashBackDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                AccountIntegrationRejectedCashBackDetailListCompletedEventHandler h = this.AccountIntegrationRejectedCashBackDetailListCompletedEvent;
                AccountIntegrationRejectedCashBackDetailListCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationRejectedCashBackDetailListCompletedEventHandler newEvent = (AccountIntegrationRejectedCashBackDetailListCompletedEventHandler)System.Delegate.Remove(p, value);
                    // A handler subscribed twice needs two remove calls before it stops running.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationRejectedCashBackDetailListCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }

        /// <summary>
        /// No remarks tag; this event's add and remove follow the same pattern on
        /// AccountIntegrationRejectedCashBackSaveCompletedEvent.
        /// </summary>
        public event AccountIntegrationRejectedCashBackSaveCompletedEventHandler AccountIntegrationRejectedCashBackSaveCompleted {
            [System.Diagnostics.DebuggerStepThroughAttribute()]
            add {
                // Snapshot of AccountIntegrationRejectedCashBackSaveCompletedEvent, null until the
                // first handler is added.
                AccountIntegrationRejectedCashBackSaveCompletedEventHandler h = this.AccountIntegrationRejectedCashBackSaveCompletedEvent;
                AccountIntegrationRejectedCashBackSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationRejectedCashBackSaveCompletedEventHandler newEvent = (AccountIntegrationRejectedCashBackSaveCompletedEventHandler)System.Delegate.Combine(p, value);
                    // Stores the enlarged chain only if the field still references p, so
                    // concurrent subscriptions to this event are all kept.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationRejectedCashBackSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
            remove {
                // Unsubscribing starts from the same field the add accessor above publishes into.
                AccountIntegrationRejectedCashBackSaveCompletedEventHandler h = this.AccountIntegrationRejectedCashBackSaveCompletedEvent;
                AccountIntegrationRejectedCashBackSaveCompletedEventHandler p;

                do {
                    p = h;
                    AccountIntegrationRejectedCashBackSaveCompletedEventHandler newEvent = (AccountIntegrationRejectedCashBackSaveCompletedEventHandler)System.Delegate.Remove(p, value);
                    // Ends the retry loop once the reduced chain, possibly null, has replaced the
                    // snapshot it was built from.
                    h = System.Threading.Interlocked.CompareExchange(ref this.AccountIntegrationRejectedCashBackSaveCompletedEvent, newEvent, p);
                } while ((object)h != p);
            }
        }
    }
}
