#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for ConnectionImportErrorListCompleted. It is null while nobody is
        /// subscribed. Otherwise it is a multicast delegate whose invocation list holds every
        /// handler added and not yet removed.
        /// </summary>
        private ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent;
        
        /// <summary>
        /// Subscriber chain for ConnectionImportSettingListCompleted. It is written only through a
        /// compare-and-swap of a whole reference, so a plain read elsewhere sees either the old
        /// complete chain or the new one, never a partly built list.
        /// </summary>
        private ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent;
        
        /// <summary>
        /// Handlers of ConnectionImportSettingsSaveCompleted. Delegates are immutable, so each
        /// subscribe or unsubscribe replaces this reference rather than changing the object it
        /// points to.
        /// </summary>
        private ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent;
        
        /// <summary>
        /// Handler chain for GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompleted. It starts
        /// as null, becomes the single handler after the first add, and becomes a combined
        /// multicast delegate after the second.
        /// </summary>
        private GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent;
        
        /// <summary>
        /// Handlers of ConnectionImportListCompleted. A handler added twice appears twice in this
        /// chain and is invoked twice, and one remove takes out only one copy.
        /// </summary>
        private ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent;
        
        /// <summary>
        /// Backing field of ConnectionImportHistoryListCompleted. It goes back to null when its
        /// last handler is removed, so null here means no subscribers.
        /// </summary>
        private ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent;
        
        /// <summary>
        /// Subscriber chain for the event declared further down with this handler type. It changes
        /// only when a whole new delegate is swapped in by that event's accessors.
        /// </summary>
        private ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent;
        
        /// <summary>
        /// Chain for the event that uses this handler type. It is independent of every other field
        /// here, so swapping it never disturbs another event's subscribers.
        /// </summary>
        private TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent;
        
        /// <summary>
        /// Handlers of DealerConnectionFileInsertCompleted. Null until the first successful add in
        /// its accessor.
        /// </summary>
        private DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent;
        
        /// <summary>
        /// Backing chain for the event declared below with this handler type. It follows the same
        /// null-or-multicast rule as the fields around it.
        /// </summary>
        private OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent;
        
        /// <summary>
        /// Handlers of PrepayConnectionFileInsertCompleted. It is kept apart from the Insert1 field
        /// that follows.
        /// </summary>
        private PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent;
        
        /// <summary>
        /// Separate chain for PrepayConnectionFileInsert1Completed. It shares nothing with the
        /// PrepayConnectionFileInsertCompleted field above, so a handler attached to one event is
        /// never in the other's list.
        /// </summary>
        private PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent;
        
        /// <summary>
        /// Subscriber chain for PrepayConnectionFileUpdateCompleted. It is replaced as a whole on
        /// every change.
        /// </summary>
        private PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent;
        
        /// <summary>
        /// Handlers of PrepayConnectionFileListCompleted. Null means no subscriber is attached.
        /// </summary>
        private PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent;
        
        /// <summary>
        /// Backing field of TrackableItemSearchForDealerCompleted. Its accessors treat it as the
        /// single source of truth for that event's handlers.
        /// </summary>
        private TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent;
        
        /// <summary>
        /// Chain for ProductSupplierCodeUpdateCompleted. A handler subscribed twice is held twice.
        /// </summary>
        private ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent;
        
        /// <summary>
        /// Handlers of SelectNetworkDealerForImportCompleted. It is swapped atomically by the
        /// accessors below.
        /// </summary>
        private SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent;
        
        /// <summary>
        /// Subscriber chain for ConnectionImportMandatoryFieldListCompleted.
        /// </summary>
        private ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent;
        
        /// <summary>
        /// Handlers of SaveConnectionConfigurationCompleted. This is distinct from the Detail
        /// variant declared a few fields later.
        /// </summary>
        private SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent;
        
        /// <summary>
        /// Handlers of SaveItemReceivingConfigurationCompleted. This is distinct from its Detail
        /// variant.
        /// </summary>
        private SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent;
        
        /// <summary>
        /// Chain for SaveConnectionConfigurationDetailCompleted. Subscribing to
        /// SaveConnectionConfigurationCompleted does not put a handler here.
        /// </summary>
        private SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent;
        
        /// <summary>
        /// Chain for SaveItemReceivingConfigurationDetailCompleted, kept separate from
        /// SaveItemReceivingConfigurationCompleted.
        /// </summary>
        private SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent;
        
        /// <summary>
        /// Handlers of ConnectionConfigurationListCompleted.
        /// </summary>
        private ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent;
        
        /// <summary>
        /// Handlers of SupplierConfigurationListCompleted.
        /// </summary>
        private SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent;
        
        /// <summary>
        /// Handlers of ConnectionImportMapListCompleted, the last event in this part of the class.
        /// </summary>
        private ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent;

        /// <remarks/>
        public event ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompleted {
            // Subscribes a handler without taking a lock. The loop retries until it swaps in a
            // combined delegate built from the exact value it last read, so two threads adding at
            // once cannot overwrite each other's handler.
            add {
                // Snapshot of the current chain. It is only a guess, and the CompareExchange below
                // reports whether it was still current at the moment of writing.
                ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent2 = this.ConnectionImportErrorListCompletedEvent;
                // Holds the value this attempt is based on. The loop condition compares it with
                // what CompareExchange actually found in the field.
                ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent3;
                // Example: the field holds [A], and threads adding B and C both read [A]. B's swap
                // succeeds and stores [A,B]. C's swap finds [A,B] instead of [A], so it stores
                // nothing and gets [A,B] back; the reference test fails and C retries from [A,B],
                // ending with [A,B,C]. Without the retry, C would have written [A,C] and lost B.
                do {
                    // Each pass starts from the latest value seen: either the first read, or the
                    // value CompareExchange returned after losing a race.
                    ConnectionImportErrorListCompletedEvent3 = ConnectionImportErrorListCompletedEvent2;
                    // Builds a new chain without touching the old one. With a null snapshot,
                    // Combine returns value itself; with a null value, it returns the snapshot;
                    // otherwise value's handlers are appended after the existing ones. The cast
                    // turns the Delegate result back into the specific handler type.
                    ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent4 = (ConnectionImportErrorListCompletedEventHandler)System.Delegate.Combine(ConnectionImportErrorListCompletedEvent3, value);
                    // Writes the new chain only if the field still holds the snapshot, and always
                    // returns what the field held just before. The loop then compares references
                    // through object casts: an identical reference means the write happened. The
                    // delegate != operator would instead compare invocation lists, which could
                    // match a different but equal chain.
                    ConnectionImportErrorListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportErrorListCompletedEvent, ConnectionImportErrorListCompletedEvent4, ConnectionImportErrorListCompletedEvent3);
                } while ((object)ConnectionImportErrorListCompletedEvent2 != (object)ConnectionImportErrorListCompletedEvent3);
            }
            // Unsubscribes with the same read, rebuild and compare-and-swap retry as the add
            // accessor, so a remove racing with an add or another remove cannot undo the other
            // thread's change.
            remove {
                // Fresh snapshot for the removal. It may already be stale by the time the swap
                // runs, and the loop handles that.
                ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent2 = this.ConnectionImportErrorListCompletedEvent;
                ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent3;
                do {
                    ConnectionImportErrorListCompletedEvent3 = ConnectionImportErrorListCompletedEvent2;
                    // Delegate.Remove takes value's invocation list out of the snapshot, matching
                    // from the end: with [A,B,A] and value A, the result is [A,B]. If value is not
                    // in the chain, the snapshot comes back unchanged; removing the only handler
                    // yields null.
                    ConnectionImportErrorListCompletedEventHandler ConnectionImportErrorListCompletedEvent4 = (ConnectionImportErrorListCompletedEventHandler)System.Delegate.Remove(ConnectionImportErrorListCompletedEvent3, value);
                    // When Remove returned the snapshot unchanged, this swap writes the same
                    // reference back. The loop then ends after one pass and the field is left as
                    // it was.
                    ConnectionImportErrorListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportErrorListCompletedEvent, ConnectionImportErrorListCompletedEvent4, ConnectionImportErrorListCompletedEvent3);
                } while ((object)ConnectionImportErrorListCompletedEvent2 != (object)ConnectionImportErrorListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompleted {
            // Adds a handler to ConnectionImportSettingListCompletedEvent with the lock-free read,
            // combine and swap loop. Contention only costs extra passes, and each pass rebuilds
            // the chain from the newest value.
            add {
                ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent2 = this.ConnectionImportSettingListCompletedEvent;
                ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent3;
                do {
                    ConnectionImportSettingListCompletedEvent3 = ConnectionImportSettingListCompletedEvent2;
                    // Combine never alters the snapshot in place, so a losing pass simply discards
                    // the delegate it built here.
                    ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent4 = (ConnectionImportSettingListCompletedEventHandler)System.Delegate.Combine(ConnectionImportSettingListCompletedEvent3, value);
                    ConnectionImportSettingListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportSettingListCompletedEvent, ConnectionImportSettingListCompletedEvent4, ConnectionImportSettingListCompletedEvent3);
                } while ((object)ConnectionImportSettingListCompletedEvent2 != (object)ConnectionImportSettingListCompletedEvent3);
            }
            // Detaches a handler. Remove matches by delegate equality, meaning the same method on
            // the same target, so the caller needs an equal delegate, not necessarily the very
            // object that was added.
            remove {
                ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent2 = this.ConnectionImportSettingListCompletedEvent;
                ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent3;
                do {
                    ConnectionImportSettingListCompletedEvent3 = ConnectionImportSettingListCompletedEvent2;
                    ConnectionImportSettingListCompletedEventHandler ConnectionImportSettingListCompletedEvent4 = (ConnectionImportSettingListCompletedEventHandler)System.Delegate.Remove(ConnectionImportSettingListCompletedEvent3, value);
                    ConnectionImportSettingListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportSettingListCompletedEvent, ConnectionImportSettingListCompletedEvent4, ConnectionImportSettingListCompletedEvent3);
                } while ((object)ConnectionImportSettingListCompletedEvent2 != (object)ConnectionImportSettingListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompleted {
            // Subscription for ConnectionImportSettingsSaveCompleted. Trace with an empty field:
            // the snapshot is null, Combine(null, H) returns H, and CompareExchange stores H and
            // returns null. That equals the snapshot, so the loop exits after one pass.
            add {
                ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent2 = this.ConnectionImportSettingsSaveCompletedEvent;
                ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent3;
                do {
                    ConnectionImportSettingsSaveCompletedEvent3 = ConnectionImportSettingsSaveCompletedEvent2;
                    ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent4 = (ConnectionImportSettingsSaveCompletedEventHandler)System.Delegate.Combine(ConnectionImportSettingsSaveCompletedEvent3, value);
                    ConnectionImportSettingsSaveCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportSettingsSaveCompletedEvent, ConnectionImportSettingsSaveCompletedEvent4, ConnectionImportSettingsSaveCompletedEvent3);
                } while ((object)ConnectionImportSettingsSaveCompletedEvent2 != (object)ConnectionImportSettingsSaveCompletedEvent3);
            }
            // Unsubscription. Trace with chain [H]: Remove([H], H) gives null, and the swap stores
            // null and returns [H]. That matches the snapshot, leaving the event with no handlers.
            remove {
                ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent2 = this.ConnectionImportSettingsSaveCompletedEvent;
                ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent3;
                do {
                    ConnectionImportSettingsSaveCompletedEvent3 = ConnectionImportSettingsSaveCompletedEvent2;
                    ConnectionImportSettingsSaveCompletedEventHandler ConnectionImportSettingsSaveCompletedEvent4 = (ConnectionImportSettingsSaveCompletedEventHandler)System.Delegate.Remove(ConnectionImportSettingsSaveCompletedEvent3, value);
                    ConnectionImportSettingsSaveCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportSettingsSaveCompletedEvent, ConnectionImportSettingsSaveCompletedEvent4, ConnectionImportSettingsSaveCompletedEvent3);
                } while ((object)ConnectionImportSettingsSaveCompletedEvent2 != (object)ConnectionImportSettingsSaveCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompleted {
            // Same retry pattern for the GetUnknownMainSharerUpgradeMigrateTarifsForNetwork
            // completion event. Adding null makes Combine return the snapshot, so the swap writes
            // the current value back and the chain keeps its handlers.
            add {
                GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 = this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent;
                GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3;
                do {
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3 = GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2;
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent4 = (GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler)System.Delegate.Combine(GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3, value);
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent, GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent4, GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3);
                } while ((object)GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 != (object)GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3);
            }
            // Removes a handler from that event. Passing null makes Remove return the snapshot
            // unchanged, which ends the loop with nothing altered.
            remove {
                GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 = this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent;
                GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3;
                do {
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3 = GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2;
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent4 = (GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventHandler)System.Delegate.Remove(GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3, value);
                    GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent, GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent4, GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3);
                } while ((object)GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent2 != (object)GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportListCompletedEventHandler ConnectionImportListCompleted {
            // Adds to ConnectionImportListCompletedEvent. A handler's place in the chain follows
            // the order in which adds won the swap, not the order in which the calls began.
            add {
                ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent2 = this.ConnectionImportListCompletedEvent;
                ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent3;
                do {
                    ConnectionImportListCompletedEvent3 = ConnectionImportListCompletedEvent2;
                    ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent4 = (ConnectionImportListCompletedEventHandler)System.Delegate.Combine(ConnectionImportListCompletedEvent3, value);
                    ConnectionImportListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportListCompletedEvent, ConnectionImportListCompletedEvent4, ConnectionImportListCompletedEvent3);
                } while ((object)ConnectionImportListCompletedEvent2 != (object)ConnectionImportListCompletedEvent3);
            }
            // Removal counterpart. If another thread removes the same handler first, this pass's
            // swap fails on its stale snapshot. The retry then removes a further copy if one is
            // left, or otherwise changes nothing.
            remove {
                ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent2 = this.ConnectionImportListCompletedEvent;
                ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent3;
                do {
                    ConnectionImportListCompletedEvent3 = ConnectionImportListCompletedEvent2;
                    ConnectionImportListCompletedEventHandler ConnectionImportListCompletedEvent4 = (ConnectionImportListCompletedEventHandler)System.Delegate.Remove(ConnectionImportListCompletedEvent3, value);
                    ConnectionImportListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportListCompletedEvent, ConnectionImportListCompletedEvent4, ConnectionImportListCompletedEvent3);
                } while ((object)ConnectionImportListCompletedEvent2 != (object)ConnectionImportListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompleted {
            // Adds to ConnectionImportHistoryListCompletedEvent. Each failed pass allocates a new
            // combined delegate, so heavy contention costs allocations but never loses a
            // subscriber.
            add {
                ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent2 = this.ConnectionImportHistoryListCompletedEvent;
                ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent3;
                do {
                    ConnectionImportHistoryListCompletedEvent3 = ConnectionImportHistoryListCompletedEvent2;
                    ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent4 = (ConnectionImportHistoryListCompletedEventHandler)System.Delegate.Combine(ConnectionImportHistoryListCompletedEvent3, value);
                    ConnectionImportHistoryListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportHistoryListCompletedEvent, ConnectionImportHistoryListCompletedEvent4, ConnectionImportHistoryListCompletedEvent3);
                } while ((object)ConnectionImportHistoryListCompletedEvent2 != (object)ConnectionImportHistoryListCompletedEvent3);
            }
            // Removes from that field. With chain [A,B] and value B, the result [A] is installed
            // only if the field still holds that same [A,B] reference.
            remove {
                ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent2 = this.ConnectionImportHistoryListCompletedEvent;
                ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent3;
                do {
                    ConnectionImportHistoryListCompletedEvent3 = ConnectionImportHistoryListCompletedEvent2;
                    ConnectionImportHistoryListCompletedEventHandler ConnectionImportHistoryListCompletedEvent4 = (ConnectionImportHistoryListCompletedEventHandler)System.Delegate.Remove(ConnectionImportHistoryListCompletedEvent3, value);
                    ConnectionImportHistoryListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportHistoryListCompletedEvent, ConnectionImportHistoryListCompletedEvent4, ConnectionImportHistoryListCompletedEvent3);
                } while ((object)ConnectionImportHistoryListCompletedEvent2 != (object)ConnectionImportHistoryListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompleted {
            // Add accessor for the next event. It differs from its neighbours only in the field it
            // swaps, so a change made to one accessor does not carry over to the others.
            add {
                ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent2 = this.ThreeConnectionFileInsertCompletedEvent;
                ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent3;
                do {
                    ThreeConnectionFileInsertCompletedEvent3 = ThreeConnectionFileInsertCompletedEvent2;
                    ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent4 = (ThreeConnectionFileInsertCompletedEventHandler)System.Delegate.Combine(ThreeConnectionFileInsertCompletedEvent3, value);
                    ThreeConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ThreeConnectionFileInsertCompletedEvent, ThreeConnectionFileInsertCompletedEvent4, ThreeConnectionFileInsertCompletedEvent3);
                } while ((object)ThreeConnectionFileInsertCompletedEvent2 != (object)ThreeConnectionFileInsertCompletedEvent3);
            }
            // Remove accessor for the same event. A handler subscribed through another event lives
            // in a different field and is not found here, so Remove returns the chain unchanged.
            remove {
                ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent2 = this.ThreeConnectionFileInsertCompletedEvent;
                ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent3;
                do {
                    ThreeConnectionFileInsertCompletedEvent3 = ThreeConnectionFileInsertCompletedEvent2;
                    ThreeConnectionFileInsertCompletedEventHandler ThreeConnectionFileInsertCompletedEvent4 = (ThreeConnectionFileInsertCompletedEventHandler)System.Delegate.Remove(ThreeConnectionFileInsertCompletedEvent3, value);
                    ThreeConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ThreeConnectionFileInsertCompletedEvent, ThreeConnectionFileInsertCompletedEvent4, ThreeConnectionFileInsertCompletedEvent3);
                } while ((object)ThreeConnectionFileInsertCompletedEvent2 != (object)ThreeConnectionFileInsertCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompleted {
            // Subscribes to the following event's chain. Because the swap is conditional, a thread
            // paused between reading and swapping retries instead of publishing an outdated list.
            add {
                TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent2 = this.TMobileConnectionFileInsertCompletedEvent;
                TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent3;
                do {
                    TMobileConnectionFileInsertCompletedEvent3 = TMobileConnectionFileInsertCompletedEvent2;
                    TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent4 = (TMobileConnectionFileInsertCompletedEventHandler)System.Delegate.Combine(TMobileConnectionFileInsertCompletedEvent3, value);
                    TMobileConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.TMobileConnectionFileInsertCompletedEvent, TMobileConnectionFileInsertCompletedEvent4, TMobileConnectionFileInsertCompletedEvent3);
                } while ((object)TMobileConnectionFileInsertCompletedEvent2 != (object)TMobileConnectionFileInsertCompletedEvent3);
            }
            // Unsubscribes from that chain. If an add of B races a remove of A on [A], both
            // interleavings end as [B]: either [A,B] then [B], or null then B.
            remove {
                TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent2 = this.TMobileConnectionFileInsertCompletedEvent;
                TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent3;
                do {
                    TMobileConnectionFileInsertCompletedEvent3 = TMobileConnectionFileInsertCompletedEvent2;
                    TMobileConnectionFileInsertCompletedEventHandler TMobileConnectionFileInsertCompletedEvent4 = (TMobileConnectionFileInsertCompletedEventHandler)System.Delegate.Remove(TMobileConnectionFileInsertCompletedEvent3, value);
                    TMobileConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.TMobileConnectionFileInsertCompletedEvent, TMobileConnectionFileInsertCompletedEvent4, TMobileConnectionFileInsertCompletedEvent3);
                } while ((object)TMobileConnectionFileInsertCompletedEvent2 != (object)TMobileConnectionFileInsertCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompleted {
            // Adds a handler for DealerConnectionFileInsertCompleted. Value is appended as a
            // whole, so with [A] and a multicast value [B,C] the chain becomes [A,B,C].
            add {
                DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent2 = this.DealerConnectionFileInsertCompletedEvent;
                DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent3;
                do {
                    DealerConnectionFileInsertCompletedEvent3 = DealerConnectionFileInsertCompletedEvent2;
                    DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent4 = (DealerConnectionFileInsertCompletedEventHandler)System.Delegate.Combine(DealerConnectionFileInsertCompletedEvent3, value);
                    DealerConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.DealerConnectionFileInsertCompletedEvent, DealerConnectionFileInsertCompletedEvent4, DealerConnectionFileInsertCompletedEvent3);
                } while ((object)DealerConnectionFileInsertCompletedEvent2 != (object)DealerConnectionFileInsertCompletedEvent3);
            }
            // Takes a handler out. A multicast value [B,C] is removed only where B and C sit next
            // to each other in that order, so from [B,A,C] nothing is removed.
            remove {
                DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent2 = this.DealerConnectionFileInsertCompletedEvent;
                DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent3;
                do {
                    DealerConnectionFileInsertCompletedEvent3 = DealerConnectionFileInsertCompletedEvent2;
                    DealerConnectionFileInsertCompletedEventHandler DealerConnectionFileInsertCompletedEvent4 = (DealerConnectionFileInsertCompletedEventHandler)System.Delegate.Remove(DealerConnectionFileInsertCompletedEvent3, value);
                    DealerConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.DealerConnectionFileInsertCompletedEvent, DealerConnectionFileInsertCompletedEvent4, DealerConnectionFileInsertCompletedEvent3);
                } while ((object)DealerConnectionFileInsertCompletedEvent2 != (object)DealerConnectionFileInsertCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompleted {
            // Same lock-free subscription for the next event's field. No other code is blocked
            // between the read and the swap, and readers keep seeing the previous whole chain
            // until the swap lands.
            add {
                OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent2 = this.OrangeConnectionFileInsertCompletedEvent;
                OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent3;
                do {
                    OrangeConnectionFileInsertCompletedEvent3 = OrangeConnectionFileInsertCompletedEvent2;
                    OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent4 = (OrangeConnectionFileInsertCompletedEventHandler)System.Delegate.Combine(OrangeConnectionFileInsertCompletedEvent3, value);
                    OrangeConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.OrangeConnectionFileInsertCompletedEvent, OrangeConnectionFileInsertCompletedEvent4, OrangeConnectionFileInsertCompletedEvent3);
                } while ((object)OrangeConnectionFileInsertCompletedEvent2 != (object)OrangeConnectionFileInsertCompletedEvent3);
            }
            // Unsubscription for that field. Its loop exits once CompareExchange reports that it
            // found the very reference the new chain was built from.
            remove {
                OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent2 = this.OrangeConnectionFileInsertCompletedEvent;
                OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent3;
                do {
                    OrangeConnectionFileInsertCompletedEvent3 = OrangeConnectionFileInsertCompletedEvent2;
                    OrangeConnectionFileInsertCompletedEventHandler OrangeConnectionFileInsertCompletedEvent4 = (OrangeConnectionFileInsertCompletedEventHandler)System.Delegate.Remove(OrangeConnectionFileInsertCompletedEvent3, value);
                    OrangeConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.OrangeConnectionFileInsertCompletedEvent, OrangeConnectionFileInsertCompletedEvent4, OrangeConnectionFileInsertCompletedEvent3);
                } while ((object)OrangeConnectionFileInsertCompletedEvent2 != (object)OrangeConnectionFileInsertCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompleted {
            // Adds to PrepayConnectionFileInsertCompletedEvent. Only this field is touched, so the
            // Insert1 event's handlers are unaffected.
            add {
                PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent2 = this.PrepayConnectionFileInsertCompletedEvent;
                PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent3;
                do {
                    PrepayConnectionFileInsertCompletedEvent3 = PrepayConnectionFileInsertCompletedEvent2;
                    PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent4 = (PrepayConnectionFileInsertCompletedEventHandler)System.Delegate.Combine(PrepayConnectionFileInsertCompletedEvent3, value);
                    PrepayConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileInsertCompletedEvent, PrepayConnectionFileInsertCompletedEvent4, PrepayConnectionFileInsertCompletedEvent3);
                } while ((object)PrepayConnectionFileInsertCompletedEvent2 != (object)PrepayConnectionFileInsertCompletedEvent3);
            }
            // Removes from PrepayConnectionFileInsertCompletedEvent. With [A,B,C] and value B, the
            // chain becomes [A,C] once the swap succeeds against the snapshot it was built from.
            remove {
                PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent2 = this.PrepayConnectionFileInsertCompletedEvent;
                PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent3;
                do {
                    PrepayConnectionFileInsertCompletedEvent3 = PrepayConnectionFileInsertCompletedEvent2;
                    PrepayConnectionFileInsertCompletedEventHandler PrepayConnectionFileInsertCompletedEvent4 = (PrepayConnectionFileInsertCompletedEventHandler)System.Delegate.Remove(PrepayConnectionFileInsertCompletedEvent3, value);
                    PrepayConnectionFileInsertCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileInsertCompletedEvent, PrepayConnectionFileInsertCompletedEvent4, PrepayConnectionFileInsertCompletedEvent3);
                } while ((object)PrepayConnectionFileInsertCompletedEvent2 != (object)PrepayConnectionFileInsertCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1Completed {
            // Subscription for PrepayConnectionFileInsert1Completed, swapping
            // PrepayConnectionFileInsert1CompletedEvent. Attaching the same handler here and to
            // the Insert event gives two independent subscriptions.
            add {
                PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent2 = this.PrepayConnectionFileInsert1CompletedEvent;
                PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent3;
                do {
                    PrepayConnectionFileInsert1CompletedEvent3 = PrepayConnectionFileInsert1CompletedEvent2;
                    // A new chain is produced on every pass. Handlers added by other threads in
                    // the meantime are included on the retry because the snapshot is refreshed
                    // from CompareExchange.
                    PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent4 = (PrepayConnectionFileInsert1CompletedEventHandler)System.Delegate.Combine(PrepayConnectionFileInsert1CompletedEvent3, value);
                    PrepayConnectionFileInsert1CompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileInsert1CompletedEvent, PrepayConnectionFileInsert1CompletedEvent4, PrepayConnectionFileInsert1CompletedEvent3);
                } while ((object)PrepayConnectionFileInsert1CompletedEvent2 != (object)PrepayConnectionFileInsert1CompletedEvent3);
            }
            // Unsubscription for PrepayConnectionFileInsert1Completed. When the field is already
            // null, Remove returns null, the swap writes null back, and the loop exits at once.
            remove {
                PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent2 = this.PrepayConnectionFileInsert1CompletedEvent;
                PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent3;
                do {
                    PrepayConnectionFileInsert1CompletedEvent3 = PrepayConnectionFileInsert1CompletedEvent2;
                    PrepayConnectionFileInsert1CompletedEventHandler PrepayConnectionFileInsert1CompletedEvent4 = (PrepayConnectionFileInsert1CompletedEventHandler)System.Delegate.Remove(PrepayConnectionFileInsert1CompletedEvent3, value);
                    PrepayConnectionFileInsert1CompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileInsert1CompletedEvent, PrepayConnectionFileInsert1CompletedEvent4, PrepayConnectionFileInsert1CompletedEvent3);
                } while ((object)PrepayConnectionFileInsert1CompletedEvent2 != (object)PrepayConnectionFileInsert1CompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompleted {
            // Adds to PrepayConnectionFileUpdateCompletedEvent. Trace with [A] and value A:
            // Combine gives [A,A], so the handler would be invoked twice.
            add {
                PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent2 = this.PrepayConnectionFileUpdateCompletedEvent;
                PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent3;
                do {
                    PrepayConnectionFileUpdateCompletedEvent3 = PrepayConnectionFileUpdateCompletedEvent2;
                    PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent4 = (PrepayConnectionFileUpdateCompletedEventHandler)System.Delegate.Combine(PrepayConnectionFileUpdateCompletedEvent3, value);
                    PrepayConnectionFileUpdateCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileUpdateCompletedEvent, PrepayConnectionFileUpdateCompletedEvent4, PrepayConnectionFileUpdateCompletedEvent3);
                } while ((object)PrepayConnectionFileUpdateCompletedEvent2 != (object)PrepayConnectionFileUpdateCompletedEvent3);
            }
            // Removes from PrepayConnectionFileUpdateCompletedEvent. From [A,A], one remove of A
            // leaves [A], and a second remove leaves null.
            remove {
                PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent2 = this.PrepayConnectionFileUpdateCompletedEvent;
                PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent3;
                do {
                    PrepayConnectionFileUpdateCompletedEvent3 = PrepayConnectionFileUpdateCompletedEvent2;
                    PrepayConnectionFileUpdateCompletedEventHandler PrepayConnectionFileUpdateCompletedEvent4 = (PrepayConnectionFileUpdateCompletedEventHandler)System.Delegate.Remove(PrepayConnectionFileUpdateCompletedEvent3, value);
                    PrepayConnectionFileUpdateCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileUpdateCompletedEvent, PrepayConnectionFileUpdateCompletedEvent4, PrepayConnectionFileUpdateCompletedEvent3);
                } while ((object)PrepayConnectionFileUpdateCompletedEvent2 != (object)PrepayConnectionFileUpdateCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompleted {
            // Subscription to PrepayConnectionFileListCompleted, using the same conditional-swap
            // retry as the other accessors.
            add {
                PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent2 = this.PrepayConnectionFileListCompletedEvent;
                PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent3;
                do {
                    PrepayConnectionFileListCompletedEvent3 = PrepayConnectionFileListCompletedEvent2;
                    // Combine's result replaces the whole chain if the swap succeeds. Until then,
                    // the field still holds the previous list.
                    PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent4 = (PrepayConnectionFileListCompletedEventHandler)System.Delegate.Combine(PrepayConnectionFileListCompletedEvent3, value);
                    PrepayConnectionFileListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileListCompletedEvent, PrepayConnectionFileListCompletedEvent4, PrepayConnectionFileListCompletedEvent3);
                } while ((object)PrepayConnectionFileListCompletedEvent2 != (object)PrepayConnectionFileListCompletedEvent3);
            }
            // Unsubscription from PrepayConnectionFileListCompleted. A handler that was never
            // added leaves the chain unchanged and causes no error.
            remove {
                PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent2 = this.PrepayConnectionFileListCompletedEvent;
                PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent3;
                do {
                    PrepayConnectionFileListCompletedEvent3 = PrepayConnectionFileListCompletedEvent2;
                    PrepayConnectionFileListCompletedEventHandler PrepayConnectionFileListCompletedEvent4 = (PrepayConnectionFileListCompletedEventHandler)System.Delegate.Remove(PrepayConnectionFileListCompletedEvent3, value);
                    PrepayConnectionFileListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.PrepayConnectionFileListCompletedEvent, PrepayConnectionFileListCompletedEvent4, PrepayConnectionFileListCompletedEvent3);
                } while ((object)PrepayConnectionFileListCompletedEvent2 != (object)PrepayConnectionFileListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompleted {
            // Adds to TrackableItemSearchForDealerCompletedEvent. Concurrent adds from several
            // threads all end up in the chain, each thread retrying until its swap succeeds.
            add {
                TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent2 = this.TrackableItemSearchForDealerCompletedEvent;
                TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent3;
                do {
                    TrackableItemSearchForDealerCompletedEvent3 = TrackableItemSearchForDealerCompletedEvent2;
                    TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent4 = (TrackableItemSearchForDealerCompletedEventHandler)System.Delegate.Combine(TrackableItemSearchForDealerCompletedEvent3, value);
                    TrackableItemSearchForDealerCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.TrackableItemSearchForDealerCompletedEvent, TrackableItemSearchForDealerCompletedEvent4, TrackableItemSearchForDealerCompletedEvent3);
                } while ((object)TrackableItemSearchForDealerCompletedEvent2 != (object)TrackableItemSearchForDealerCompletedEvent3);
            }
            // Removes from TrackableItemSearchForDealerCompletedEvent. The loop stops when the
            // reference read back equals the snapshot, which proves this pass's result was stored.
            remove {
                TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent2 = this.TrackableItemSearchForDealerCompletedEvent;
                TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent3;
                do {
                    TrackableItemSearchForDealerCompletedEvent3 = TrackableItemSearchForDealerCompletedEvent2;
                    TrackableItemSearchForDealerCompletedEventHandler TrackableItemSearchForDealerCompletedEvent4 = (TrackableItemSearchForDealerCompletedEventHandler)System.Delegate.Remove(TrackableItemSearchForDealerCompletedEvent3, value);
                    TrackableItemSearchForDealerCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.TrackableItemSearchForDealerCompletedEvent, TrackableItemSearchForDealerCompletedEvent4, TrackableItemSearchForDealerCompletedEvent3);
                } while ((object)TrackableItemSearchForDealerCompletedEvent2 != (object)TrackableItemSearchForDealerCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompleted {
            // Subscription to ProductSupplierCodeUpdateCompleted. The swap either stores the
            // combined chain or returns the newer value to retry from; it never stores a chain
            // built from an old snapshot.
            add {
                ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent2 = this.ProductSupplierCodeUpdateCompletedEvent;
                ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent3;
                do {
                    ProductSupplierCodeUpdateCompletedEvent3 = ProductSupplierCodeUpdateCompletedEvent2;
                    ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent4 = (ProductSupplierCodeUpdateCompletedEventHandler)System.Delegate.Combine(ProductSupplierCodeUpdateCompletedEvent3, value);
                    ProductSupplierCodeUpdateCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ProductSupplierCodeUpdateCompletedEvent, ProductSupplierCodeUpdateCompletedEvent4, ProductSupplierCodeUpdateCompletedEvent3);
                } while ((object)ProductSupplierCodeUpdateCompletedEvent2 != (object)ProductSupplierCodeUpdateCompletedEvent3);
            }
            // Unsubscription from ProductSupplierCodeUpdateCompleted. Removing the last handler
            // sets the field back to null.
            remove {
                ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent2 = this.ProductSupplierCodeUpdateCompletedEvent;
                ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent3;
                do {
                    ProductSupplierCodeUpdateCompletedEvent3 = ProductSupplierCodeUpdateCompletedEvent2;
                    ProductSupplierCodeUpdateCompletedEventHandler ProductSupplierCodeUpdateCompletedEvent4 = (ProductSupplierCodeUpdateCompletedEventHandler)System.Delegate.Remove(ProductSupplierCodeUpdateCompletedEvent3, value);
                    ProductSupplierCodeUpdateCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ProductSupplierCodeUpdateCompletedEvent, ProductSupplierCodeUpdateCompletedEvent4, ProductSupplierCodeUpdateCompletedEvent3);
                } while ((object)ProductSupplierCodeUpdateCompletedEvent2 != (object)ProductSupplierCodeUpdateCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompleted {
            // Adds to SelectNetworkDealerForImportCompletedEvent. With a null field the first
            // handler is stored directly, because Combine with a null first argument returns the
            // handler itself.
            add {
                SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent2 = this.SelectNetworkDealerForImportCompletedEvent;
                SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent3;
                do {
                    SelectNetworkDealerForImportCompletedEvent3 = SelectNetworkDealerForImportCompletedEvent2;
                    SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent4 = (SelectNetworkDealerForImportCompletedEventHandler)System.Delegate.Combine(SelectNetworkDealerForImportCompletedEvent3, value);
                    SelectNetworkDealerForImportCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SelectNetworkDealerForImportCompletedEvent, SelectNetworkDealerForImportCompletedEvent4, SelectNetworkDealerForImportCompletedEvent3);
                } while ((object)SelectNetworkDealerForImportCompletedEvent2 != (object)SelectNetworkDealerForImportCompletedEvent3);
            }
            // Removes from SelectNetworkDealerForImportCompletedEvent. Remove works on the
            // snapshot only, so an in-flight reader of the field keeps the chain it already took.
            remove {
                SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent2 = this.SelectNetworkDealerForImportCompletedEvent;
                SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent3;
                do {
                    SelectNetworkDealerForImportCompletedEvent3 = SelectNetworkDealerForImportCompletedEvent2;
                    SelectNetworkDealerForImportCompletedEventHandler SelectNetworkDealerForImportCompletedEvent4 = (SelectNetworkDealerForImportCompletedEventHandler)System.Delegate.Remove(SelectNetworkDealerForImportCompletedEvent3, value);
                    SelectNetworkDealerForImportCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SelectNetworkDealerForImportCompletedEvent, SelectNetworkDealerForImportCompletedEvent4, SelectNetworkDealerForImportCompletedEvent3);
                } while ((object)SelectNetworkDealerForImportCompletedEvent2 != (object)SelectNetworkDealerForImportCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompleted {
            // Subscription to ConnectionImportMandatoryFieldListCompleted, retried until the field
            // still matches the value this pass combined from.
            add {
                ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent2 = this.ConnectionImportMandatoryFieldListCompletedEvent;
                ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent3;
                do {
                    ConnectionImportMandatoryFieldListCompletedEvent3 = ConnectionImportMandatoryFieldListCompletedEvent2;
                    // The explicit cast is needed because Delegate.Combine is declared to return
                    // Delegate. The combined result keeps the handler's own type.
                    ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent4 = (ConnectionImportMandatoryFieldListCompletedEventHandler)System.Delegate.Combine(ConnectionImportMandatoryFieldListCompletedEvent3, value);
                    ConnectionImportMandatoryFieldListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportMandatoryFieldListCompletedEvent, ConnectionImportMandatoryFieldListCompletedEvent4, ConnectionImportMandatoryFieldListCompletedEvent3);
                } while ((object)ConnectionImportMandatoryFieldListCompletedEvent2 != (object)ConnectionImportMandatoryFieldListCompletedEvent3);
            }
            // Unsubscription from ConnectionImportMandatoryFieldListCompleted. A removal that
            // loses a race recomputes from the winner's chain instead of reinstating the list it
            // first read.
            remove {
                ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent2 = this.ConnectionImportMandatoryFieldListCompletedEvent;
                ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent3;
                do {
                    ConnectionImportMandatoryFieldListCompletedEvent3 = ConnectionImportMandatoryFieldListCompletedEvent2;
                    ConnectionImportMandatoryFieldListCompletedEventHandler ConnectionImportMandatoryFieldListCompletedEvent4 = (ConnectionImportMandatoryFieldListCompletedEventHandler)System.Delegate.Remove(ConnectionImportMandatoryFieldListCompletedEvent3, value);
                    ConnectionImportMandatoryFieldListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportMandatoryFieldListCompletedEvent, ConnectionImportMandatoryFieldListCompletedEvent4, ConnectionImportMandatoryFieldListCompletedEvent3);
                } while ((object)ConnectionImportMandatoryFieldListCompletedEvent2 != (object)ConnectionImportMandatoryFieldListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompleted {
            // Adds to SaveConnectionConfigurationCompletedEvent. This is separate from
            // SaveConnectionConfigurationDetailCompleted, so a handler attached here is not among
            // that event's handlers.
            add {
                SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent2 = this.SaveConnectionConfigurationCompletedEvent;
                SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent3;
                do {
                    SaveConnectionConfigurationCompletedEvent3 = SaveConnectionConfigurationCompletedEvent2;
                    SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent4 = (SaveConnectionConfigurationCompletedEventHandler)System.Delegate.Combine(SaveConnectionConfigurationCompletedEvent3, value);
                    SaveConnectionConfigurationCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveConnectionConfigurationCompletedEvent, SaveConnectionConfigurationCompletedEvent4, SaveConnectionConfigurationCompletedEvent3);
                } while ((object)SaveConnectionConfigurationCompletedEvent2 != (object)SaveConnectionConfigurationCompletedEvent3);
            }
            // Removes from SaveConnectionConfigurationCompletedEvent. With [A,B] and value A, the
            // field becomes [B] after a successful swap.
            remove {
                SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent2 = this.SaveConnectionConfigurationCompletedEvent;
                SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent3;
                do {
                    SaveConnectionConfigurationCompletedEvent3 = SaveConnectionConfigurationCompletedEvent2;
                    SaveConnectionConfigurationCompletedEventHandler SaveConnectionConfigurationCompletedEvent4 = (SaveConnectionConfigurationCompletedEventHandler)System.Delegate.Remove(SaveConnectionConfigurationCompletedEvent3, value);
                    SaveConnectionConfigurationCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveConnectionConfigurationCompletedEvent, SaveConnectionConfigurationCompletedEvent4, SaveConnectionConfigurationCompletedEvent3);
                } while ((object)SaveConnectionConfigurationCompletedEvent2 != (object)SaveConnectionConfigurationCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompleted {
            // Subscription to SaveItemReceivingConfigurationCompleted. Its invocation list grows
            // by value's handlers on each successful pass, and a failed pass leaves the field
            // untouched.
            add {
                SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent2 = this.SaveItemReceivingConfigurationCompletedEvent;
                SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent3;
                do {
                    SaveItemReceivingConfigurationCompletedEvent3 = SaveItemReceivingConfigurationCompletedEvent2;
                    SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent4 = (SaveItemReceivingConfigurationCompletedEventHandler)System.Delegate.Combine(SaveItemReceivingConfigurationCompletedEvent3, value);
                    SaveItemReceivingConfigurationCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveItemReceivingConfigurationCompletedEvent, SaveItemReceivingConfigurationCompletedEvent4, SaveItemReceivingConfigurationCompletedEvent3);
                } while ((object)SaveItemReceivingConfigurationCompletedEvent2 != (object)SaveItemReceivingConfigurationCompletedEvent3);
            }
            // Unsubscription from SaveItemReceivingConfigurationCompleted, using the same
            // end-first matching and null-when-empty result of Delegate.Remove.
            remove {
                SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent2 = this.SaveItemReceivingConfigurationCompletedEvent;
                SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent3;
                do {
                    SaveItemReceivingConfigurationCompletedEvent3 = SaveItemReceivingConfigurationCompletedEvent2;
                    SaveItemReceivingConfigurationCompletedEventHandler SaveItemReceivingConfigurationCompletedEvent4 = (SaveItemReceivingConfigurationCompletedEventHandler)System.Delegate.Remove(SaveItemReceivingConfigurationCompletedEvent3, value);
                    SaveItemReceivingConfigurationCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveItemReceivingConfigurationCompletedEvent, SaveItemReceivingConfigurationCompletedEvent4, SaveItemReceivingConfigurationCompletedEvent3);
                } while ((object)SaveItemReceivingConfigurationCompletedEvent2 != (object)SaveItemReceivingConfigurationCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompleted {
            // Adds to SaveConnectionConfigurationDetailCompletedEvent. The loop may run several
            // times under contention but stores exactly one new chain.
            add {
                SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent2 = this.SaveConnectionConfigurationDetailCompletedEvent;
                SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent3;
                do {
                    SaveConnectionConfigurationDetailCompletedEvent3 = SaveConnectionConfigurationDetailCompletedEvent2;
                    SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent4 = (SaveConnectionConfigurationDetailCompletedEventHandler)System.Delegate.Combine(SaveConnectionConfigurationDetailCompletedEvent3, value);
                    SaveConnectionConfigurationDetailCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveConnectionConfigurationDetailCompletedEvent, SaveConnectionConfigurationDetailCompletedEvent4, SaveConnectionConfigurationDetailCompletedEvent3);
                } while ((object)SaveConnectionConfigurationDetailCompletedEvent2 != (object)SaveConnectionConfigurationDetailCompletedEvent3);
            }
            // Removes from SaveConnectionConfigurationDetailCompletedEvent. An absent handler
            // leaves the field as it was after a single pass.
            remove {
                SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent2 = this.SaveConnectionConfigurationDetailCompletedEvent;
                SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent3;
                do {
                    SaveConnectionConfigurationDetailCompletedEvent3 = SaveConnectionConfigurationDetailCompletedEvent2;
                    SaveConnectionConfigurationDetailCompletedEventHandler SaveConnectionConfigurationDetailCompletedEvent4 = (SaveConnectionConfigurationDetailCompletedEventHandler)System.Delegate.Remove(SaveConnectionConfigurationDetailCompletedEvent3, value);
                    SaveConnectionConfigurationDetailCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveConnectionConfigurationDetailCompletedEvent, SaveConnectionConfigurationDetailCompletedEvent4, SaveConnectionConfigurationDetailCompletedEvent3);
                } while ((object)SaveConnectionConfigurationDetailCompletedEvent2 != (object)SaveConnectionConfigurationDetailCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompleted {
            // Subscription to SaveItemReceivingConfigurationDetailCompleted. It writes only
            // SaveItemReceivingConfigurationDetailCompletedEvent, never the non-Detail field.
            add {
                SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent2 = this.SaveItemReceivingConfigurationDetailCompletedEvent;
                SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent3;
                do {
                    SaveItemReceivingConfigurationDetailCompletedEvent3 = SaveItemReceivingConfigurationDetailCompletedEvent2;
                    SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent4 = (SaveItemReceivingConfigurationDetailCompletedEventHandler)System.Delegate.Combine(SaveItemReceivingConfigurationDetailCompletedEvent3, value);
                    // If another thread swapped in a different chain after the snapshot, nothing
                    // is written, and the returned chain seeds the next pass.
                    SaveItemReceivingConfigurationDetailCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveItemReceivingConfigurationDetailCompletedEvent, SaveItemReceivingConfigurationDetailCompletedEvent4, SaveItemReceivingConfigurationDetailCompletedEvent3);
                } while ((object)SaveItemReceivingConfigurationDetailCompletedEvent2 != (object)SaveItemReceivingConfigurationDetailCompletedEvent3);
            }
            // Unsubscription from SaveItemReceivingConfigurationDetailCompleted. From [A,B,A],
            // removing A leaves [A,B], because the last matching entry goes first.
            remove {
                SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent2 = this.SaveItemReceivingConfigurationDetailCompletedEvent;
                SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent3;
                do {
                    SaveItemReceivingConfigurationDetailCompletedEvent3 = SaveItemReceivingConfigurationDetailCompletedEvent2;
                    SaveItemReceivingConfigurationDetailCompletedEventHandler SaveItemReceivingConfigurationDetailCompletedEvent4 = (SaveItemReceivingConfigurationDetailCompletedEventHandler)System.Delegate.Remove(SaveItemReceivingConfigurationDetailCompletedEvent3, value);
                    SaveItemReceivingConfigurationDetailCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SaveItemReceivingConfigurationDetailCompletedEvent, SaveItemReceivingConfigurationDetailCompletedEvent4, SaveItemReceivingConfigurationDetailCompletedEvent3);
                } while ((object)SaveItemReceivingConfigurationDetailCompletedEvent2 != (object)SaveItemReceivingConfigurationDetailCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompleted {
            // Adds to ConnectionConfigurationListCompletedEvent. Trace under contention: it reads
            // [A], loses to an add of X, receives [A,X], and retries to store [A,X,H].
            add {
                ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent2 = this.ConnectionConfigurationListCompletedEvent;
                ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent3;
                do {
                    ConnectionConfigurationListCompletedEvent3 = ConnectionConfigurationListCompletedEvent2;
                    ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent4 = (ConnectionConfigurationListCompletedEventHandler)System.Delegate.Combine(ConnectionConfigurationListCompletedEvent3, value);
                    ConnectionConfigurationListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionConfigurationListCompletedEvent, ConnectionConfigurationListCompletedEvent4, ConnectionConfigurationListCompletedEvent3);
                } while ((object)ConnectionConfigurationListCompletedEvent2 != (object)ConnectionConfigurationListCompletedEvent3);
            }
            // Removes from ConnectionConfigurationListCompletedEvent. If the field held [A] and
            // another thread emptied it first, the retry works on null and stores null again.
            remove {
                ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent2 = this.ConnectionConfigurationListCompletedEvent;
                ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent3;
                do {
                    ConnectionConfigurationListCompletedEvent3 = ConnectionConfigurationListCompletedEvent2;
                    ConnectionConfigurationListCompletedEventHandler ConnectionConfigurationListCompletedEvent4 = (ConnectionConfigurationListCompletedEventHandler)System.Delegate.Remove(ConnectionConfigurationListCompletedEvent3, value);
                    ConnectionConfigurationListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionConfigurationListCompletedEvent, ConnectionConfigurationListCompletedEvent4, ConnectionConfigurationListCompletedEvent3);
                } while ((object)ConnectionConfigurationListCompletedEvent2 != (object)ConnectionConfigurationListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompleted {
            // Subscription to SupplierConfigurationListCompleted, with the same read, combine and
            // compare-and-swap cycle as every accessor here.
            add {
                SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent2 = this.SupplierConfigurationListCompletedEvent;
                SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent3;
                do {
                    SupplierConfigurationListCompletedEvent3 = SupplierConfigurationListCompletedEvent2;
                    SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent4 = (SupplierConfigurationListCompletedEventHandler)System.Delegate.Combine(SupplierConfigurationListCompletedEvent3, value);
                    SupplierConfigurationListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SupplierConfigurationListCompletedEvent, SupplierConfigurationListCompletedEvent4, SupplierConfigurationListCompletedEvent3);
                } while ((object)SupplierConfigurationListCompletedEvent2 != (object)SupplierConfigurationListCompletedEvent3);
            }
            // Unsubscription from SupplierConfigurationListCompleted. The result is installed only
            // against an unchanged field, so no concurrent add is discarded.
            remove {
                SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent2 = this.SupplierConfigurationListCompletedEvent;
                SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent3;
                do {
                    SupplierConfigurationListCompletedEvent3 = SupplierConfigurationListCompletedEvent2;
                    SupplierConfigurationListCompletedEventHandler SupplierConfigurationListCompletedEvent4 = (SupplierConfigurationListCompletedEventHandler)System.Delegate.Remove(SupplierConfigurationListCompletedEvent3, value);
                    SupplierConfigurationListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.SupplierConfigurationListCompletedEvent, SupplierConfigurationListCompletedEvent4, SupplierConfigurationListCompletedEvent3);
                } while ((object)SupplierConfigurationListCompletedEvent2 != (object)SupplierConfigurationListCompletedEvent3);
            }
        }
        
        /// <remarks/>
        public event ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompleted {
            // Adds to ConnectionImportMapListCompletedEvent. With [A] and value B, the chain
            // becomes [A,B] when the swap finds the field still holding [A].
            add {
                ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent2 = this.ConnectionImportMapListCompletedEvent;
                ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent3;
                do {
                    ConnectionImportMapListCompletedEvent3 = ConnectionImportMapListCompletedEvent2;
                    // Combining allocates a fresh delegate each time, so the snapshot other
                    // threads may be reading stays valid and unchanged.
                    ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent4 = (ConnectionImportMapListCompletedEventHandler)System.Delegate.Combine(ConnectionImportMapListCompletedEvent3, value);
                    ConnectionImportMapListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportMapListCompletedEvent, ConnectionImportMapListCompletedEvent4, ConnectionImportMapListCompletedEvent3);
                } while ((object)ConnectionImportMapListCompletedEvent2 != (object)ConnectionImportMapListCompletedEvent3);
            }
            // Removes from ConnectionImportMapListCompletedEvent. With [A,B] and value A, the
            // field becomes [B]; with [B] and value B, it becomes null.
            remove {
                ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent2 = this.ConnectionImportMapListCompletedEvent;
                ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent3;
                do {
                    ConnectionImportMapListCompletedEvent3 = ConnectionImportMapListCompletedEvent2;
                    ConnectionImportMapListCompletedEventHandler ConnectionImportMapListCompletedEvent4 = (ConnectionImportMapListCompletedEventHandler)System.Delegate.Remove(ConnectionImportMapListCompletedEvent3, value);
                    // Stores the reduced chain only if the field still holds the snapshot.
                    // Otherwise the value returned becomes the next snapshot and the removal is
                    // recomputed.
                    ConnectionImportMapListCompletedEvent2 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionImportMapListCompletedEvent, ConnectionImportMapListCompletedEvent4, ConnectionImportMapListCompletedEvent3);
                } while ((object)ConnectionImportMapListCompletedEvent2 != (object)ConnectionImportMapListCompletedEvent3);
            }
        }
    }
}

#pragma warning restore 1591
