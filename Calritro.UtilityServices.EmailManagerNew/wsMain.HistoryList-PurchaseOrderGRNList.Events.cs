/*
 * Lets callers of the wsMain SOAP client subscribe to and unsubscribe from twenty-seven completion
 * events, one per named service call. Each event is backed by a private delegate field of the same
 * handler type. Every add and remove accessor works without a lock: it takes a snapshot of its
 * field, builds a new delegate with Delegate.Combine or Delegate.Remove, and publishes it with
 * Interlocked.CompareExchange. It retries when the field changed after the snapshot. Each field
 * belongs to one event and is not shared with the others, no call order is required, and nothing
 * in this code invokes the handlers.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Subscriber list for HistoryListCompleted; it starts as null, and every add or remove
        /// swaps in a whole new delegate instance, because delegates are immutable and cannot be
        /// edited in place.
        /// </summary>
        private HistoryListCompletedEventHandler HistoryListCompletedEvent;
        
        /// <summary>
        /// Like each field here, this one pairs with exactly one event of the same handler type;
        /// its name is the event's name with Event appended.
        /// </summary>
        private HistoryListForDisplayCompletedEventHandler HistoryListForDisplayCompletedEvent;
        
        private BusinessTypeListCompletedEventHandler BusinessTypeListCompletedEvent;
        
        private ConnectionTypeListCompletedEventHandler ConnectionTypeListCompletedEvent;
        
        private ClockInMethodListCompletedEventHandler ClockInMethodListCompletedEvent;
        
        private EmploymentStatusListCompletedEventHandler EmploymentStatusListCompletedEvent;
        
        private EmploymentTypeListCompletedEventHandler EmploymentTypeListCompletedEvent;
        
        private TradingTypeListCompletedEventHandler TradingTypeListCompletedEvent;
        
        private ResidentialStatusListCompletedEventHandler ResidentialStatusListCompletedEvent;
        
        private AcceleratorTypeListCompletedEventHandler AcceleratorTypeListCompletedEvent;
        
        private ConcurrencyCheckGetLastUpdateCompletedEventHandler ConcurrencyCheckGetLastUpdateCompletedEvent;
        
        private ConcurrencyCheckUpdateLastUpdateCompletedEventHandler ConcurrencyCheckUpdateLastUpdateCompletedEvent;
        
        private SendMethodListCompletedEventHandler SendMethodListCompletedEvent;
        
        private SelfBillTypeListCompletedEventHandler SelfBillTypeListCompletedEvent;
        
        /// <summary>
        /// Being an instance field, this list, like the others, belongs to one wsMain object, so
        /// two client objects keep separate subscribers for LoadLookupListCompleted.
        /// </summary>
        private LoadLookupListCompletedEventHandler LoadLookupListCompletedEvent;
        
        private CustomerDeliveryStatusTypeListCompletedEventHandler CustomerDeliveryStatusTypeListCompletedEvent;
        
        private PriceTypeListCompletedEventHandler PriceTypeListCompletedEvent;
        
        /// <summary>
        /// CompareExchange takes its field by ref with an exact type, so PriceTypeSaveCompleted
        /// needs this field of its own handler type and could not reuse another event's.
        /// </summary>
        private PriceTypeSaveCompletedEventHandler PriceTypeSaveCompletedEvent;
        
        private InventoryAuditWithAuditDetailListCompletedEventHandler InventoryAuditWithAuditDetailListCompletedEvent;
        
        private InventoryAuditListCompletedEventHandler InventoryAuditListCompletedEvent;
        
        private InventoryAuditDetailListCompletedEventHandler InventoryAuditDetailListCompletedEvent;
        
        private SaveInventoryAuditCompletedEventHandler SaveInventoryAuditCompletedEvent;
        
        private SaveInventoryAuditDetailCompletedEventHandler SaveInventoryAuditDetailCompletedEvent;
        
        private SaveInventoryAuditWithAuditDetailsCompletedEventHandler SaveInventoryAuditWithAuditDetailsCompletedEvent;
        
        private GRNBatchNumbersCompletedEventHandler GRNBatchNumbersCompletedEvent;
        
        private GRNStatusListCompletedEventHandler GRNStatusListCompletedEvent;
        
        /// <summary>
        /// Last of the backing fields; PurchaseOrderGRNListCompleted at the end of the file is
        /// wired to it in the same way as every event above.
        /// </summary>
        private PurchaseOrderGRNListCompletedEventHandler PurchaseOrderGRNListCompletedEvent;

        /// <summary>
        /// Both accessors replace a lock with a retry loop, so threads adding and removing
        /// HistoryListCompleted handlers at the same moment never block one another.
        /// </summary>
        public event HistoryListCompletedEventHandler HistoryListCompleted
        {
            // Runs for each += on HistoryListCompleted; value is the handler being subscribed.
            add
            {
                // Snapshot of the current list; a plain read is enough, because a stale value only
                // makes the exchange below fail, and the exchange then hands back the current
                // value.
                HistoryListCompletedEventHandler handler = this.HistoryListCompletedEvent;
                // Will hold the list that the new delegate was built from, which is what the
                // exchange expects to still find in the field.
                HistoryListCompletedEventHandler handler2;
                do
                {
                    // Each pass rebuilds from the latest list observed, so a handler that another
                    // thread added in the meantime is kept in the result.
                    handler2 = handler;
                    // Combine returns System.Delegate, hence the cast back; with handler2 null (no
                    // subscribers yet) it returns value itself, and with value null it returns
                    // handler2 unchanged.
                    HistoryListCompletedEventHandler handler3 = (HistoryListCompletedEventHandler)System.Delegate.Combine(handler2, value);
                    // Stores handler3 only if the field still holds handler2 and returns what the
                    // field held. Example: the field holds A and two threads add B and C at once;
                    // both build from A, the first stores A+B, the second gets A+B back, loops and
                    // stores A+B+C.
                    handler = System.Threading.Interlocked.CompareExchange<HistoryListCompletedEventHandler>(ref this.HistoryListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            // Runs for each -= on HistoryListCompleted, with the same snapshot-and-retry steps as
            // add.
            remove
            {
                HistoryListCompletedEventHandler handler = this.HistoryListCompletedEvent;
                HistoryListCompletedEventHandler handler2;
                do
                {
                    handler2 = handler;
                    // Remove drops the last occurrence of value, so if A was added twice, A+B+A
                    // becomes A+B. A value that is not subscribed leaves the list as it is, and
                    // removing the only handler yields null.
                    HistoryListCompletedEventHandler handler3 = (HistoryListCompletedEventHandler)System.Delegate.Remove(handler2, value);
                    // When Remove found nothing, handler3 is handler2 itself, so the exchange
                    // stores the same reference back and, with no other writer, the loop ends
                    // after one pass.
                    handler = System.Threading.Interlocked.CompareExchange<HistoryListCompletedEventHandler>(ref this.HistoryListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Same pattern for HistoryListForDisplayCompleted; only the delegate type and the backing
        /// field differ.
        /// </summary>
        public event HistoryListForDisplayCompletedEventHandler HistoryListForDisplayCompleted {
            add {
                HistoryListForDisplayCompletedEventHandler handler = this.HistoryListForDisplayCompletedEvent;
                HistoryListForDisplayCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The cast holds for any value of this delegate type, since Combine of two
                    // delegates of one type returns a delegate of that type.
                    HistoryListForDisplayCompletedEventHandler handler3 = ((HistoryListForDisplayCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // Here the type argument of CompareExchange is inferred from the ref field
                    // instead of being written out as in HistoryListCompleted; both forms call the
                    // same generic overload, which needs a reference type such as a delegate.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.HistoryListForDisplayCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                HistoryListForDisplayCompletedEventHandler handler = this.HistoryListForDisplayCompletedEvent;
                HistoryListForDisplayCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    HistoryListForDisplayCompletedEventHandler handler3 = ((HistoryListForDisplayCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.HistoryListForDisplayCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Adding the same handler to BusinessTypeListCompleted twice puts it in the list twice, so
        /// it runs twice per invocation until it has been removed twice.
        /// </summary>
        public event BusinessTypeListCompletedEventHandler BusinessTypeListCompleted {
            add {
                BusinessTypeListCompletedEventHandler handler = this.BusinessTypeListCompletedEvent;
                BusinessTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The new delegate lists handler2's targets first and value's after them, so
                    // when invoked the handlers run in the order they subscribed.
                    BusinessTypeListCompletedEventHandler handler3 = ((BusinessTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.BusinessTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                BusinessTypeListCompletedEventHandler handler = this.BusinessTypeListCompletedEvent;
                BusinessTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // A multicast value is removed only when its whole invocation list appears as
                    // a contiguous run: from A+B+C, removing B+C leaves A, but removing A+C leaves
                    // the list unchanged.
                    BusinessTypeListCompletedEventHandler handler3 = ((BusinessTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.BusinessTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// ConnectionTypeListCompleted follows the same scheme; its field is untouched by every
        /// other event's accessors.
        /// </summary>
        public event ConnectionTypeListCompletedEventHandler ConnectionTypeListCompleted {
            add {
                ConnectionTypeListCompletedEventHandler handler = this.ConnectionTypeListCompletedEvent;
                ConnectionTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combine never modifies handler2; it allocates a new delegate, so any code
                    // already holding the old list keeps a consistent copy while this one is
                    // published.
                    ConnectionTypeListCompletedEventHandler handler3 = ((ConnectionTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConnectionTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ConnectionTypeListCompletedEventHandler handler = this.ConnectionTypeListCompletedEvent;
                ConnectionTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ConnectionTypeListCompletedEventHandler handler3 = ((ConnectionTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // If another thread subscribed between the snapshot and this exchange, the
                    // returned list differs from handler2 and the removal is redone against it, so
                    // that new subscriber stays in the list.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConnectionTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// ClockInMethodListCompleted starts with no subscribers, its field being null until the
        /// first add.
        /// </summary>
        public event ClockInMethodListCompletedEventHandler ClockInMethodListCompleted {
            add {
                ClockInMethodListCompletedEventHandler handler = this.ClockInMethodListCompletedEvent;
                ClockInMethodListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // For the first subscriber handler2 is null, so handler3 is value itself and
                    // the field ends up referring to the caller's own delegate instance.
                    ClockInMethodListCompletedEventHandler handler3 = ((ClockInMethodListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ClockInMethodListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ClockInMethodListCompletedEventHandler handler = this.ClockInMethodListCompletedEvent;
                ClockInMethodListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Unsubscribing the only handler produces null here, which returns the field
                    // to its state before any subscription.
                    ClockInMethodListCompletedEventHandler handler3 = ((ClockInMethodListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ClockInMethodListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// EmploymentStatusListCompleted uses the same accessor pair, with its own field.
        /// </summary>
        public event EmploymentStatusListCompletedEventHandler EmploymentStatusListCompleted {
            add {
                EmploymentStatusListCompletedEventHandler handler = this.EmploymentStatusListCompletedEvent;
                // Declared outside the do block because the while condition compares it with the
                // exchange result after the body has ended.
                EmploymentStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    EmploymentStatusListCompletedEventHandler handler3 = ((EmploymentStatusListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.EmploymentStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                EmploymentStatusListCompletedEventHandler handler = this.EmploymentStatusListCompletedEvent;
                EmploymentStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The list removed from is the snapshot in handler2, not a fresh read of the
                    // field; the exchange decides whether that snapshot was still current.
                    EmploymentStatusListCompletedEventHandler handler3 = ((EmploymentStatusListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.EmploymentStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Contention on EmploymentTypeListCompleted only costs extra passes, each of which
        /// allocates and discards one combined delegate.
        /// </summary>
        public event EmploymentTypeListCompletedEventHandler EmploymentTypeListCompleted {
            add {
                EmploymentTypeListCompletedEventHandler handler = this.EmploymentTypeListCompletedEvent;
                EmploymentTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    EmploymentTypeListCompletedEventHandler handler3 = ((EmploymentTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // If three threads add here at once and nothing else writes, the slowest fails
                    // at most twice, since every failed exchange means another thread's write
                    // landed first.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.EmploymentTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                EmploymentTypeListCompletedEventHandler handler = this.EmploymentTypeListCompletedEvent;
                EmploymentTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // A null value passed to -= makes Remove return handler2 unchanged, so nothing
                    // is unsubscribed and the loop ends once the exchange matches.
                    EmploymentTypeListCompletedEventHandler handler3 = ((EmploymentTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.EmploymentTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Because TradingTypeListCompleted has its own field, contention here never delays
        /// subscriptions to any other event on this client.
        /// </summary>
        public event TradingTypeListCompletedEventHandler TradingTypeListCompleted {
            add {
                TradingTypeListCompletedEventHandler handler = this.TradingTypeListCompletedEvent;
                TradingTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    TradingTypeListCompletedEventHandler handler3 = ((TradingTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.TradingTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                TradingTypeListCompletedEventHandler handler = this.TradingTypeListCompletedEvent;
                TradingTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove matches delegates by target and method, so a -= with a new delegate
                    // built from the same method on the same object still removes the earlier
                    // subscription.
                    TradingTypeListCompletedEventHandler handler3 = ((TradingTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.TradingTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// ResidentialStatusListCompleted is handled by the same retry loops as the events above.
        /// </summary>
        public event ResidentialStatusListCompletedEventHandler ResidentialStatusListCompleted {
            add {
                ResidentialStatusListCompletedEventHandler handler = this.ResidentialStatusListCompletedEvent;
                ResidentialStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // handler3 is built before it is known whether it will be stored; if the
                    // exchange fails it is simply discarded and rebuilt on the next pass.
                    ResidentialStatusListCompletedEventHandler handler3 = ((ResidentialStatusListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ResidentialStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ResidentialStatusListCompletedEventHandler handler = this.ResidentialStatusListCompletedEvent;
                ResidentialStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Removing a handler from the middle, as B from A+B+C, yields A+C, with the
                    // remaining handlers still in subscription order.
                    ResidentialStatusListCompletedEventHandler handler3 = ((ResidentialStatusListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ResidentialStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// AcceleratorTypeListCompleted: the do-while form below makes at least one exchange
        /// attempt even when the snapshot has just been read.
        /// </summary>
        public event AcceleratorTypeListCompletedEventHandler AcceleratorTypeListCompleted {
            add {
                AcceleratorTypeListCompletedEventHandler handler = this.AcceleratorTypeListCompletedEvent;
                AcceleratorTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AcceleratorTypeListCompletedEventHandler handler3 = ((AcceleratorTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // The exchange result becomes the next snapshot, so the loop needs no separate
                    // reread of the field before its next attempt.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AcceleratorTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                AcceleratorTypeListCompletedEventHandler handler = this.AcceleratorTypeListCompletedEvent;
                AcceleratorTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    AcceleratorTypeListCompletedEventHandler handler3 = ((AcceleratorTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.AcceleratorTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// Subscribers to ConcurrencyCheckGetLastUpdateCompleted are kept in its own field by the
        /// same scheme.
        /// </summary>
        public event ConcurrencyCheckGetLastUpdateCompletedEventHandler ConcurrencyCheckGetLastUpdateCompleted {
            add {
                ConcurrencyCheckGetLastUpdateCompletedEventHandler handler = this.ConcurrencyCheckGetLastUpdateCompletedEvent;
                ConcurrencyCheckGetLastUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ConcurrencyCheckGetLastUpdateCompletedEventHandler handler3 = ((ConcurrencyCheckGetLastUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // The exchange returns the field's prior value every time; only when that
                    // value matches handler2 was handler3 actually written.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConcurrencyCheckGetLastUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ConcurrencyCheckGetLastUpdateCompletedEventHandler handler = this.ConcurrencyCheckGetLastUpdateCompletedEvent;
                ConcurrencyCheckGetLastUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ConcurrencyCheckGetLastUpdateCompletedEventHandler handler3 = ((ConcurrencyCheckGetLastUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // As on the add side, a failed exchange here discards handler3, and Remove
                    // runs again on the list the field now holds.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConcurrencyCheckGetLastUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// ConcurrencyCheckUpdateLastUpdateCompleted: each accessor writes its field only through
        /// CompareExchange.
        /// </summary>
        public event ConcurrencyCheckUpdateLastUpdateCompletedEventHandler ConcurrencyCheckUpdateLastUpdateCompleted {
            add {
                ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler = this.ConcurrencyCheckUpdateLastUpdateCompletedEvent;
                ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler3 = ((ConcurrencyCheckUpdateLastUpdateCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // A reference write is atomic, so a reader of this field sees either the old
                    // list or the new one, never a partly built delegate.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConcurrencyCheckUpdateLastUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler = this.ConcurrencyCheckUpdateLastUpdateCompletedEvent;
                ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    ConcurrencyCheckUpdateLastUpdateCompletedEventHandler handler3 = ((ConcurrencyCheckUpdateLastUpdateCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.ConcurrencyCheckUpdateLastUpdateCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// SendMethodListCompleted shares the scheme; adding and removing here touch nothing but
        /// its field.
        /// </summary>
        public event SendMethodListCompletedEventHandler SendMethodListCompleted {
            add {
                SendMethodListCompletedEventHandler handler = this.SendMethodListCompletedEvent;
                SendMethodListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combining a multicast value appends all of its entries: A plus B+C gives
                    // A+B+C, and a later -= of that same B+C takes both entries out together.
                    SendMethodListCompletedEventHandler handler3 = ((SendMethodListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SendMethodListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SendMethodListCompletedEventHandler handler = this.SendMethodListCompletedEvent;
                SendMethodListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SendMethodListCompletedEventHandler handler3 = ((SendMethodListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SendMethodListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// SelfBillTypeListCompleted uses the identical accessor pair.
        /// </summary>
        public event SelfBillTypeListCompletedEventHandler SelfBillTypeListCompleted {
            add {
                SelfBillTypeListCompletedEventHandler handler = this.SelfBillTypeListCompletedEvent;
                SelfBillTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SelfBillTypeListCompletedEventHandler handler3 = ((SelfBillTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SelfBillTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SelfBillTypeListCompletedEventHandler handler = this.SelfBillTypeListCompletedEvent;
                SelfBillTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SelfBillTypeListCompletedEventHandler handler3 = ((SelfBillTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The exchange compares references, not contents: the field must still hold
                    // the very instance read as handler2 for handler3 to be stored.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SelfBillTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// LoadLookupListCompleted: the accessors below read the field once, then rely only on
        /// exchange results.
        /// </summary>
        public event LoadLookupListCompletedEventHandler LoadLookupListCompleted {
            add {
                LoadLookupListCompletedEventHandler handler = this.LoadLookupListCompletedEvent;
                LoadLookupListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Each pass works from the value the previous exchange returned, which
                    // reflects every write that landed before it.
                    LoadLookupListCompletedEventHandler handler3 = ((LoadLookupListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LoadLookupListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                LoadLookupListCompletedEventHandler handler = this.LoadLookupListCompletedEvent;
                LoadLookupListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // With the list A+B and a -= of B, Remove returns A alone, a single-target
                    // delegate, which the exchange then stores.
                    LoadLookupListCompletedEventHandler handler3 = ((LoadLookupListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.LoadLookupListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// CustomerDeliveryStatusTypeListCompleted follows the same pattern.
        /// </summary>
        public event CustomerDeliveryStatusTypeListCompletedEventHandler CustomerDeliveryStatusTypeListCompleted {
            add {
                CustomerDeliveryStatusTypeListCompletedEventHandler handler = this.CustomerDeliveryStatusTypeListCompletedEvent;
                CustomerDeliveryStatusTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // A list of n handlers becomes one of n+1 here; the old n-handler delegate is
                    // left intact and can be collected once nothing refers to it.
                    CustomerDeliveryStatusTypeListCompletedEventHandler handler3 = ((CustomerDeliveryStatusTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerDeliveryStatusTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                CustomerDeliveryStatusTypeListCompletedEventHandler handler = this.CustomerDeliveryStatusTypeListCompletedEvent;
                CustomerDeliveryStatusTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // If the list equals value exactly, as A removed from A, Remove returns null
                    // and the event has no subscribers again.
                    CustomerDeliveryStatusTypeListCompletedEventHandler handler3 = ((CustomerDeliveryStatusTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.CustomerDeliveryStatusTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// PriceTypeListCompleted is kept in its own field, so the same handler subscribed both
        /// here and to PriceTypeSaveCompleted is two separate entries.
        /// </summary>
        public event PriceTypeListCompletedEventHandler PriceTypeListCompleted {
            add {
                PriceTypeListCompletedEventHandler handler = this.PriceTypeListCompletedEvent;
                PriceTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Whatever instance the field held before stays unchanged, so a delegate
                    // already taken from it keeps its invocation list while this new one is
                    // published.
                    PriceTypeListCompletedEventHandler handler3 = ((PriceTypeListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PriceTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                PriceTypeListCompletedEventHandler handler = this.PriceTypeListCompletedEvent;
                PriceTypeListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Removing a handler here leaves any subscription of that same handler to
                    // another event in place.
                    PriceTypeListCompletedEventHandler handler3 = ((PriceTypeListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PriceTypeListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// PriceTypeSaveCompleted uses the same lock-free accessors.
        /// </summary>
        public event PriceTypeSaveCompletedEventHandler PriceTypeSaveCompleted {
            add {
                PriceTypeSaveCompletedEventHandler handler = this.PriceTypeSaveCompletedEvent;
                PriceTypeSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    PriceTypeSaveCompletedEventHandler handler3 = ((PriceTypeSaveCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // A handler3 built from an outdated snapshot is never stored, because the
                    // exchange writes it only while the field still matches that snapshot.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PriceTypeSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                PriceTypeSaveCompletedEventHandler handler = this.PriceTypeSaveCompletedEvent;
                PriceTypeSaveCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // A handler subscribed twice needs two -= here; each call removes one
                    // occurrence, the later one first.
                    PriceTypeSaveCompletedEventHandler handler3 = ((PriceTypeSaveCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PriceTypeSaveCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// InventoryAuditWithAuditDetailListCompleted has the same pair of accessors.
        /// </summary>
        public event InventoryAuditWithAuditDetailListCompletedEventHandler InventoryAuditWithAuditDetailListCompleted {
            add {
                InventoryAuditWithAuditDetailListCompletedEventHandler handler = this.InventoryAuditWithAuditDetailListCompletedEvent;
                InventoryAuditWithAuditDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Starting from A, adding B here gives the two-entry list A+B; adding A again
                    // gives A+B+A.
                    InventoryAuditWithAuditDetailListCompletedEventHandler handler3 = ((InventoryAuditWithAuditDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditWithAuditDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                InventoryAuditWithAuditDetailListCompletedEventHandler handler = this.InventoryAuditWithAuditDetailListCompletedEvent;
                InventoryAuditWithAuditDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Taking A out of A+B+A with this call leaves A+B, since the last occurrence
                    // is the one removed.
                    InventoryAuditWithAuditDetailListCompletedEventHandler handler3 = ((InventoryAuditWithAuditDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditWithAuditDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// InventoryAuditListCompleted: same scheme as every event in this file.
        /// </summary>
        public event InventoryAuditListCompletedEventHandler InventoryAuditListCompleted {
            add {
                InventoryAuditListCompletedEventHandler handler = this.InventoryAuditListCompletedEvent;
                InventoryAuditListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The new list is published only when the exchange below finds the snapshot
                    // unchanged in the field.
                    InventoryAuditListCompletedEventHandler handler3 = ((InventoryAuditListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                InventoryAuditListCompletedEventHandler handler = this.InventoryAuditListCompletedEvent;
                InventoryAuditListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Removal of an unsubscribed handler leaves handler3 equal to handler2, so the
                    // exchange writes back the value already there.
                    InventoryAuditListCompletedEventHandler handler3 = ((InventoryAuditListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// InventoryAuditDetailListCompleted follows the same add and remove loops.
        /// </summary>
        public event InventoryAuditDetailListCompletedEventHandler InventoryAuditDetailListCompleted {
            add {
                InventoryAuditDetailListCompletedEventHandler handler = this.InventoryAuditDetailListCompletedEvent;
                InventoryAuditDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    InventoryAuditDetailListCompletedEventHandler handler3 = ((InventoryAuditDetailListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    // When two threads race here, each exchange sees either its own snapshot or a
                    // newer list produced by the other thread.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                InventoryAuditDetailListCompletedEventHandler handler = this.InventoryAuditDetailListCompletedEvent;
                InventoryAuditDetailListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Remove yields a new delegate when it drops an entry, so the previous list,
                    // if still held elsewhere, keeps every handler it had.
                    InventoryAuditDetailListCompletedEventHandler handler3 = ((InventoryAuditDetailListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.InventoryAuditDetailListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// SaveInventoryAuditCompleted: subscribing and unsubscribing never wait on a lock.
        /// </summary>
        public event SaveInventoryAuditCompletedEventHandler SaveInventoryAuditCompleted {
            add {
                SaveInventoryAuditCompletedEventHandler handler = this.SaveInventoryAuditCompletedEvent;
                SaveInventoryAuditCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // value is added as given, without a null check; a null value leaves the list
                    // as it was.
                    SaveInventoryAuditCompletedEventHandler handler3 = ((SaveInventoryAuditCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SaveInventoryAuditCompletedEventHandler handler = this.SaveInventoryAuditCompletedEvent;
                SaveInventoryAuditCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // As elsewhere, handler3 here may be null, meaning the last subscriber was
                    // just removed.
                    SaveInventoryAuditCompletedEventHandler handler3 = ((SaveInventoryAuditCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// SaveInventoryAuditDetailCompleted uses the same pattern with its own field.
        /// </summary>
        public event SaveInventoryAuditDetailCompletedEventHandler SaveInventoryAuditDetailCompleted {
            add {
                SaveInventoryAuditDetailCompletedEventHandler handler = this.SaveInventoryAuditDetailCompletedEvent;
                SaveInventoryAuditDetailCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Order matters for the result: handler2's entries always come before value's
                    // in handler3.
                    SaveInventoryAuditDetailCompletedEventHandler handler3 = ((SaveInventoryAuditDetailCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditDetailCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SaveInventoryAuditDetailCompletedEventHandler handler = this.SaveInventoryAuditDetailCompletedEvent;
                SaveInventoryAuditDetailCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    SaveInventoryAuditDetailCompletedEventHandler handler3 = ((SaveInventoryAuditDetailCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // On a mismatch the loop repeats with the list just returned, so the removal
                    // applies to whatever the field currently holds.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditDetailCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// SaveInventoryAuditWithAuditDetailsCompleted has the same accessor pair.
        /// </summary>
        public event SaveInventoryAuditWithAuditDetailsCompletedEventHandler SaveInventoryAuditWithAuditDetailsCompleted {
            add {
                SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler = this.SaveInventoryAuditWithAuditDetailsCompletedEvent;
                SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Combining a subscriber into an empty list (handler2 null) produces no
                    // wrapper; handler3 is value itself.
                    SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler3 = ((SaveInventoryAuditWithAuditDetailsCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditWithAuditDetailsCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler = this.SaveInventoryAuditWithAuditDetailsCompletedEvent;
                SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The exchange stores handler3 only when it swaps out handler2, the exact
                    // instance the removal was computed from.
                    SaveInventoryAuditWithAuditDetailsCompletedEventHandler handler3 = ((SaveInventoryAuditWithAuditDetailsCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.SaveInventoryAuditWithAuditDetailsCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// GRNBatchNumbersCompleted follows the same lock-free scheme.
        /// </summary>
        public event GRNBatchNumbersCompletedEventHandler GRNBatchNumbersCompleted {
            add {
                GRNBatchNumbersCompletedEventHandler handler = this.GRNBatchNumbersCompletedEvent;
                GRNBatchNumbersCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // With A+B already subscribed, adding C yields A+B+C, and C runs last when the
                    // list is invoked.
                    GRNBatchNumbersCompletedEventHandler handler3 = ((GRNBatchNumbersCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GRNBatchNumbersCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                GRNBatchNumbersCompletedEventHandler handler = this.GRNBatchNumbersCompletedEvent;
                GRNBatchNumbersCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // From A+B+C, removing C yields A+B; removing A instead yields B+C.
                    GRNBatchNumbersCompletedEventHandler handler3 = ((GRNBatchNumbersCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GRNBatchNumbersCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// GRNStatusListCompleted uses the same add and remove loops as the events above.
        /// </summary>
        public event GRNStatusListCompletedEventHandler GRNStatusListCompleted {
            add {
                GRNStatusListCompletedEventHandler handler = this.GRNStatusListCompletedEvent;
                GRNStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // The snapshot is combined afresh on every pass, so each retry costs one
                    // allocation and one exchange.
                    GRNStatusListCompletedEventHandler handler3 = ((GRNStatusListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GRNStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                GRNStatusListCompletedEventHandler handler = this.GRNStatusListCompletedEvent;
                GRNStatusListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // Removing a handler that was never added to GRNStatusListCompleted changes
                    // nothing; the loop still runs its exchange once.
                    GRNStatusListCompletedEventHandler handler3 = ((GRNStatusListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.GRNStatusListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
        
        /// <summary>
        /// PurchaseOrderGRNListCompleted, the last event, is wired to the last backing field in the
        /// same way.
        /// </summary>
        public event PurchaseOrderGRNListCompletedEventHandler PurchaseOrderGRNListCompleted {
            add {
                PurchaseOrderGRNListCompletedEventHandler handler = this.PurchaseOrderGRNListCompletedEvent;
                PurchaseOrderGRNListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    // As with every event here, the first += stores value itself, and later ones
                    // store a new combined list.
                    PurchaseOrderGRNListCompletedEventHandler handler3 = ((PurchaseOrderGRNListCompletedEventHandler)(System.Delegate.Combine(handler2, value)));
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PurchaseOrderGRNListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
            remove {
                PurchaseOrderGRNListCompletedEventHandler handler = this.PurchaseOrderGRNListCompletedEvent;
                PurchaseOrderGRNListCompletedEventHandler handler2;
                do {
                    handler2 = handler;
                    PurchaseOrderGRNListCompletedEventHandler handler3 = ((PurchaseOrderGRNListCompletedEventHandler)(System.Delegate.Remove(handler2, value)));
                    // The loop ends once the value the exchange returns matches the snapshot the
                    // removal was computed from.
                    handler = System.Threading.Interlocked.CompareExchange(ref this.PurchaseOrderGRNListCompletedEvent, handler3, handler2);
                }
                while ((handler != handler2));
            }
        }
    }
}
