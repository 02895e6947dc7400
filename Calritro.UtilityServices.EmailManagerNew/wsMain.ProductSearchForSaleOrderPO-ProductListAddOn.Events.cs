/*
 * Stores the subscriber lists for 25 public events on the wsMain class, which derives from
 * SoapHttpClientProtocol, and updates those lists without taking a lock. Each event has one
 * private delegate field holding its whole invocation list, and its own add and remove accessors
 * that edit only that field. Each accessor reads a snapshot of the field and builds a new delegate
 * from it with Delegate.Combine or Delegate.Remove. It then stores the new delegate with
 * Interlocked.CompareExchange only if the field still holds the snapshot, retrying from the newer
 * value otherwise. A field starts null, meaning no subscribers, and goes back to null when its
 * last handler is removed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the whole invocation list for ProductSearchForSaleOrderPOCompleted as one
        /// immutable delegate, or null when nobody is subscribed. The accessors below replace this
        /// reference instead of editing the delegate, so a single atomic swap is enough, and any
        /// other writer must use the same compare-and-swap pattern to keep concurrent changes from
        /// being lost.
        /// </summary>
        private ProductSearchForSaleOrderPOCompletedEventHandler ProductSearchForSaleOrderPOCompletedEvent;
        
        /// <summary>
        /// Same role for ExportFileColumnListCompleted; it starts null because reference fields
        /// default to null, and the add accessor treats null as an empty list.
        /// </summary>
        private ExportFileColumnListCompletedEventHandler ExportFileColumnListCompletedEvent;
        
        /// <summary>
        /// Each event has its own field, so heavy subscribing on one event never makes the swaps on
        /// another event fail and retry.
        /// </summary>
        private ProductSynchronisingSearch1CompletedEventHandler ProductSynchronisingSearch1CompletedEvent;
        
        private ProductSynchronisingSearchForServiceCompletedEventHandler ProductSynchronisingSearchForServiceCompletedEvent;
        
        /// <summary>
        /// A handler added twice to ProductSearchRetailCompleted appears twice in this delegate,
        /// once per addition.
        /// </summary>
        private ProductSearchRetailCompletedEventHandler ProductSearchRetailCompletedEvent;
        
        private ProductSearchRetail2CompletedEventHandler ProductSearchRetail2CompletedEvent;
        
        private ProductSearchRetailByteCompletedEventHandler ProductSearchRetailByteCompletedEvent;
        
        private ProductSearchRetailByte2CompletedEventHandler ProductSearchRetailByte2CompletedEvent;
        
        private ProductSearchChannelForNetDelaersCompletedEventHandler ProductSearchChannelForNetDelaersCompletedEvent;
        
        private ProductSearchWithFCColumnCompletedEventHandler ProductSearchWithFCColumnCompletedEvent;
        
        private ProductSearchChannel1CompletedEventHandler ProductSearchChannel1CompletedEvent;
        
        private ProductSearchChannel2CompletedEventHandler ProductSearchChannel2CompletedEvent;
        
        private ProductSearchChannelByConnectionTypeCompletedEventHandler ProductSearchChannelByConnectionTypeCompletedEvent;
        
        private ProductSearchWithFCColumn1CompletedEventHandler ProductSearchWithFCColumn1CompletedEvent;
        
        private ProductSearchChannelForNetDelaers1CompletedEventHandler ProductSearchChannelForNetDelaers1CompletedEvent;
        
        private ProductSearchChannelByte1CompletedEventHandler ProductSearchChannelByte1CompletedEvent;
        
        private ProductSearchChannelByte2CompletedEventHandler ProductSearchChannelByte2CompletedEvent;
        
        private ProductSearchChannelByConnectionTypeByteCompletedEventHandler ProductSearchChannelByConnectionTypeByteCompletedEvent;
        
        /// <summary>
        /// Written only through the ListProductsInFulfillemtSiteCompleted accessors below, like
        /// every other field here.
        /// </summary>
        private ListProductsInFulfillemtSiteCompletedEventHandler ListProductsInFulfillemtSiteCompletedEvent;
        
        private ProductSupplierSearchAltCompletedEventHandler ProductSupplierSearchAltCompletedEvent;
        
        private ConnectionProductSearchCompletedEventHandler ConnectionProductSearchCompletedEvent;
        
        private ConnectionProductSearchByConnectionTypeCompletedEventHandler ConnectionProductSearchByConnectionTypeCompletedEvent;
        
        private ProductSearchSaleCompletedEventHandler ProductSearchSaleCompletedEvent;
        
        private ProductSearchByBarcodeCompletedEventHandler ProductSearchByBarcodeCompletedEvent;
        
        /// <summary>
        /// Last of the 25 fields; each pairs with one public event below whose name is the field
        /// name without the Event suffix.
        /// </summary>
        private ProductListAddOnCompletedEventHandler ProductListAddOnCompletedEvent;
        
        /// <summary>
        /// Both accessors follow one pattern: take a snapshot, compute a new delegate from it, and
        /// publish it only if the field still holds that snapshot. Example: the field holds A while
        /// two threads add B and C at once. Both snapshot A, and one publishes A+B. The other
        /// thread's swap fails and returns A+B, so it retries and publishes A+B+C, losing neither
        /// handler.
        /// </summary>
        public event ProductSearchForSaleOrderPOCompletedEventHandler ProductSearchForSaleOrderPOCompleted {
            add {
                // The field is read once here; later passes do not reread it, because
                // CompareExchange already returns the value that replaced the snapshot.
                ProductSearchForSaleOrderPOCompletedEventHandler current = this.ProductSearchForSaleOrderPOCompletedEvent;
                ProductSearchForSaleOrderPOCompletedEventHandler previous;
                // Repeats until a swap lands. The exit test uses ReferenceEquals rather than ==,
                // because delegate == compares invocation lists. If another thread had stored an
                // equal but distinct delegate, == would end the loop even though the swap failed
                // and value was never added.
                do {
                    // previous is the exact reference the new delegate is built from, and the swap
                    // below succeeds only if the field still holds that same reference.
                    previous = current;
                    // Combine returns a new delegate listing previous's handlers followed by
                    // value's. With previous null it returns value itself, and with value null it
                    // returns previous unchanged. The cast is needed because Combine is typed as
                    // returning Delegate.
                    ProductSearchForSaleOrderPOCompletedEventHandler combined = ((ProductSearchForSaleOrderPOCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Stores combined only if the field still equals previous by reference. In
                    // every case it returns what the field held just before the call, which
                    // becomes the next snapshot if the loop repeats.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchForSaleOrderPOCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            // Removing from a null field does nothing: Delegate.Remove(null, value) yields null,
            // and swapping null for null succeeds on the first pass.
            remove {
                ProductSearchForSaleOrderPOCompletedEventHandler current = this.ProductSearchForSaleOrderPOCompletedEvent;
                ProductSearchForSaleOrderPOCompletedEventHandler previous;
                do {
                    previous = current;
                    // Remove drops the last occurrence of value's invocation list from previous
                    // and returns a new delegate. If value is not present it returns previous
                    // unchanged. If nothing is left it returns null, which puts the event back to
                    // its no-subscriber state.
                    ProductSearchForSaleOrderPOCompletedEventHandler remaining = ((ProductSearchForSaleOrderPOCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    // Same swap rule as in add: a failed swap means another add or remove landed
                    // first, and the removal is recomputed from that newer list.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchForSaleOrderPOCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Subscribing the same handler to ExportFileColumnListCompleted twice stores it twice, so
        /// it runs twice whenever the list is invoked. Each -= takes away one copy.
        /// </summary>
        public event ExportFileColumnListCompletedEventHandler ExportFileColumnListCompleted {
            add {
                // This snapshot may be null when there are no subscribers; Combine handles that
                // without a special case.
                ExportFileColumnListCompletedEventHandler current = this.ExportFileColumnListCompletedEvent;
                ExportFileColumnListCompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous holds [H1] and value is H1 again; the result is [H1, H1],
                    // because Combine does not check for duplicates.
                    ExportFileColumnListCompletedEventHandler combined = ((ExportFileColumnListCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ExportFileColumnListCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            // Example: the field holds [H1, H2, H1] and value is H1. Remove takes the later H1 and
            // leaves [H1, H2], so the remaining handlers keep their order.
            remove {
                ExportFileColumnListCompletedEventHandler current = this.ExportFileColumnListCompletedEvent;
                ExportFileColumnListCompletedEventHandler previous;
                do {
                    previous = current;
                    ExportFileColumnListCompletedEventHandler remaining = ((ExportFileColumnListCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ExportFileColumnListCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// No lock is taken, so a thread adding a handler never waits on one removing a handler.
        /// Under contention a thread loops until its own swap lands.
        /// </summary>
        public event ProductSynchronisingSearch1CompletedEventHandler ProductSynchronisingSearch1Completed {
            add {
                ProductSynchronisingSearch1CompletedEventHandler current = this.ProductSynchronisingSearch1CompletedEvent;
                ProductSynchronisingSearch1CompletedEventHandler previous;
                do {
                    previous = current;
                    // Combine makes a fresh delegate on every pass, and nothing is stored until
                    // the swap succeeds, so an attempt that loses leaves no trace in the field.
                    ProductSynchronisingSearch1CompletedEventHandler combined = ((ProductSynchronisingSearch1CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSynchronisingSearch1CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            // Unsubscribing a handler that was never added leaves the field as it was: Remove
            // returns previous itself, and the swap stores that same reference back.
            remove {
                ProductSynchronisingSearch1CompletedEventHandler current = this.ProductSynchronisingSearch1CompletedEvent;
                ProductSynchronisingSearch1CompletedEventHandler previous;
                do {
                    previous = current;
                    // remaining is null when previous held only value, so a later add starts again
                    // from an empty list.
                    ProductSynchronisingSearch1CompletedEventHandler remaining = ((ProductSynchronisingSearch1CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSynchronisingSearch1CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Passing null to += or -= changes nothing here. Combine(previous, null) and
        /// Remove(previous, null) both return previous, so the swap writes back the value already
        /// present.
        /// </summary>
        public event ProductSynchronisingSearchForServiceCompletedEventHandler ProductSynchronisingSearchForServiceCompleted {
            add {
                ProductSynchronisingSearchForServiceCompletedEventHandler current = this.ProductSynchronisingSearchForServiceCompletedEvent;
                ProductSynchronisingSearchForServiceCompletedEventHandler previous;
                do {
                    previous = current;
                    // If value is itself a multicast delegate, all of its handlers are appended in
                    // their own order; for example, [A] plus [B, C] gives [A, B, C].
                    ProductSynchronisingSearchForServiceCompletedEventHandler combined = ((ProductSynchronisingSearchForServiceCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSynchronisingSearchForServiceCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSynchronisingSearchForServiceCompletedEventHandler current = this.ProductSynchronisingSearchForServiceCompletedEvent;
                ProductSynchronisingSearchForServiceCompletedEventHandler previous;
                do {
                    previous = current;
                    // A multicast value is removed only if its whole list appears as one
                    // contiguous run in previous. Removing [B, C] from [A, B, C] leaves [A], but
                    // removing it from [B, A, C] changes nothing.
                    ProductSynchronisingSearchForServiceCompletedEventHandler remaining = ((ProductSynchronisingSearchForServiceCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSynchronisingSearchForServiceCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// The order of the invocation list follows the order in which swaps landed, not the order
        /// in which threads called +=. A thread that loses a swap appends its handler after the
        /// winner's.
        /// </summary>
        public event ProductSearchRetailCompletedEventHandler ProductSearchRetailCompleted {
            add {
                ProductSearchRetailCompletedEventHandler current = this.ProductSearchRetailCompletedEvent;
                ProductSearchRetailCompletedEventHandler previous;
                do {
                    previous = current;
                    // Neither previous nor the old delegate object is changed, so code still
                    // holding the old reference keeps seeing the old handlers.
                    ProductSearchRetailCompletedEventHandler combined = ((ProductSearchRetailCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchRetailCompletedEventHandler current = this.ProductSearchRetailCompletedEvent;
                ProductSearchRetailCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchRetailCompletedEventHandler remaining = ((ProductSearchRetailCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    // A swap can fail more than once if other threads keep changing the field.
                    // Each retry recomputes remaining from the newest snapshot, so a handler added
                    // in the meantime is kept.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Each += or -= call returns after exactly one successful swap, so one call adds or
        /// removes its handler once.
        /// </summary>
        public event ProductSearchRetail2CompletedEventHandler ProductSearchRetail2Completed {
            add {
                ProductSearchRetail2CompletedEventHandler current = this.ProductSearchRetail2CompletedEvent;
                ProductSearchRetail2CompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous is null and value is H. combined is H itself, and the swap
                    // stores it only if the field is still null.
                    ProductSearchRetail2CompletedEventHandler combined = ((ProductSearchRetail2CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetail2CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchRetail2CompletedEventHandler current = this.ProductSearchRetail2CompletedEvent;
                ProductSearchRetail2CompletedEventHandler previous;
                do {
                    previous = current;
                    // With previous [H] and value H, remaining is null; with previous [H, K],
                    // remaining is [K].
                    ProductSearchRetail2CompletedEventHandler remaining = ((ProductSearchRetail2CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetail2CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// The loop has no retry limit and ends as soon as one swap succeeds. With a single thread
        /// that happens on the first pass.
        /// </summary>
        public event ProductSearchRetailByteCompletedEventHandler ProductSearchRetailByteCompleted {
            add {
                ProductSearchRetailByteCompletedEventHandler current = this.ProductSearchRetailByteCompletedEvent;
                ProductSearchRetailByteCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchRetailByteCompletedEventHandler combined = ((ProductSearchRetailByteCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // On success this returns previous itself, which is what lets the
                    // ReferenceEquals test end the loop.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailByteCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchRetailByteCompletedEventHandler current = this.ProductSearchRetailByteCompletedEvent;
                ProductSearchRetailByteCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchRetailByteCompletedEventHandler remaining = ((ProductSearchRetailByteCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    // A failed swap here discards remaining; the next pass rebuilds it from
                    // current.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailByteCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Remove matches handlers by delegate equality, which compares target and method. A new
        /// delegate made from the same instance method on the same object therefore removes the one
        /// added earlier.
        /// </summary>
        public event ProductSearchRetailByte2CompletedEventHandler ProductSearchRetailByte2Completed {
            add {
                ProductSearchRetailByte2CompletedEventHandler current = this.ProductSearchRetailByte2CompletedEvent;
                ProductSearchRetailByte2CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchRetailByte2CompletedEventHandler combined = ((ProductSearchRetailByte2CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // If another thread replaced the field after the snapshot, this returns that
                    // thread's delegate, and combined is rebuilt on it.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailByte2CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchRetailByte2CompletedEventHandler current = this.ProductSearchRetailByte2CompletedEvent;
                ProductSearchRetailByte2CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchRetailByte2CompletedEventHandler remaining = ((ProductSearchRetailByte2CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchRetailByte2CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// To unsubscribe from ProductSearchChannelForNetDelaersCompleted, pass a delegate equal to
        /// the one added. A delegate for a different method or target is not found, and the list
        /// stays unchanged.
        /// </summary>
        public event ProductSearchChannelForNetDelaersCompletedEventHandler ProductSearchChannelForNetDelaersCompleted {
            add {
                ProductSearchChannelForNetDelaersCompletedEventHandler current = this.ProductSearchChannelForNetDelaersCompletedEvent;
                ProductSearchChannelForNetDelaersCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelForNetDelaersCompletedEventHandler combined = ((ProductSearchChannelForNetDelaersCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelForNetDelaersCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelForNetDelaersCompletedEventHandler current = this.ProductSearchChannelForNetDelaersCompletedEvent;
                ProductSearchChannelForNetDelaersCompletedEventHandler previous;
                do {
                    previous = current;
                    // Remove(previous, value) never throws for an absent handler; it returns
                    // previous.
                    ProductSearchChannelForNetDelaersCompletedEventHandler remaining = ((ProductSearchChannelForNetDelaersCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelForNetDelaersCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// This event's field is separate from the one for ProductSearchWithFCColumn1Completed, so
        /// subscribing to one never adds a handler to the other.
        /// </summary>
        public event ProductSearchWithFCColumnCompletedEventHandler ProductSearchWithFCColumnCompleted {
            add {
                ProductSearchWithFCColumnCompletedEventHandler current = this.ProductSearchWithFCColumnCompletedEvent;
                ProductSearchWithFCColumnCompletedEventHandler previous;
                do {
                    previous = current;
                    // Order matters: value goes after the existing handlers, never before them.
                    ProductSearchWithFCColumnCompletedEventHandler combined = ((ProductSearchWithFCColumnCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchWithFCColumnCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchWithFCColumnCompletedEventHandler current = this.ProductSearchWithFCColumnCompletedEvent;
                ProductSearchWithFCColumnCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchWithFCColumnCompletedEventHandler remaining = ((ProductSearchWithFCColumnCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchWithFCColumnCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Same accessor pair as above for ProductSearchChannel1Completed; a concurrent += and -=
        /// on this event both take effect, in whichever order their swaps land.
        /// </summary>
        public event ProductSearchChannel1CompletedEventHandler ProductSearchChannel1Completed {
            add {
                ProductSearchChannel1CompletedEventHandler current = this.ProductSearchChannel1CompletedEvent;
                ProductSearchChannel1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannel1CompletedEventHandler combined = ((ProductSearchChannel1CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // previous is unchanged since the snapshot exactly when this returns previous;
                    // any other result starts another pass.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannel1CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannel1CompletedEventHandler current = this.ProductSearchChannel1CompletedEvent;
                ProductSearchChannel1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannel1CompletedEventHandler remaining = ((ProductSearchChannel1CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannel1CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Separate from ProductSearchChannel1Completed; each of the two has its own field and
        /// loop.
        /// </summary>
        public event ProductSearchChannel2CompletedEventHandler ProductSearchChannel2Completed {
            add {
                ProductSearchChannel2CompletedEventHandler current = this.ProductSearchChannel2CompletedEvent;
                ProductSearchChannel2CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannel2CompletedEventHandler combined = ((ProductSearchChannel2CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannel2CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannel2CompletedEventHandler current = this.ProductSearchChannel2CompletedEvent;
                ProductSearchChannel2CompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous [A, B] with value B gives [A]; with value C it gives [A,
                    // B] back as the same reference.
                    ProductSearchChannel2CompletedEventHandler remaining = ((ProductSearchChannel2CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannel2CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Adding and removing go through the same compare-and-swap loop, so the list stored for
        /// ProductSearchChannelByConnectionTypeCompleted is always one that a single sequence of
        /// swaps produced.
        /// </summary>
        public event ProductSearchChannelByConnectionTypeCompletedEventHandler ProductSearchChannelByConnectionTypeCompleted {
            add {
                ProductSearchChannelByConnectionTypeCompletedEventHandler current = this.ProductSearchChannelByConnectionTypeCompletedEvent;
                ProductSearchChannelByConnectionTypeCompletedEventHandler previous;
                do {
                    previous = current;
                    // Combine(previous, value) with both null returns null, so adding a null
                    // handler to an empty event keeps the field null.
                    ProductSearchChannelByConnectionTypeCompletedEventHandler combined = ((ProductSearchChannelByConnectionTypeCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByConnectionTypeCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelByConnectionTypeCompletedEventHandler current = this.ProductSearchChannelByConnectionTypeCompletedEvent;
                ProductSearchChannelByConnectionTypeCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelByConnectionTypeCompletedEventHandler remaining = ((ProductSearchChannelByConnectionTypeCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByConnectionTypeCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Uses its own field, independent of ProductSearchWithFCColumnCompleted, with the same
        /// lock-free add and remove.
        /// </summary>
        public event ProductSearchWithFCColumn1CompletedEventHandler ProductSearchWithFCColumn1Completed {
            add {
                ProductSearchWithFCColumn1CompletedEventHandler current = this.ProductSearchWithFCColumn1CompletedEvent;
                ProductSearchWithFCColumn1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchWithFCColumn1CompletedEventHandler combined = ((ProductSearchWithFCColumn1CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchWithFCColumn1CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchWithFCColumn1CompletedEventHandler current = this.ProductSearchWithFCColumn1CompletedEvent;
                ProductSearchWithFCColumn1CompletedEventHandler previous;
                do {
                    previous = current;
                    // Delegates are immutable, so remaining is built alongside previous; previous
                    // itself keeps its handlers even after this succeeds.
                    ProductSearchWithFCColumn1CompletedEventHandler remaining = ((ProductSearchWithFCColumn1CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchWithFCColumn1CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Keeps the list for ProductSearchChannelForNetDelaers1Completed apart from the list for
        /// ProductSearchChannelForNetDelaersCompleted, with the same retry loop in both accessors.
        /// </summary>
        public event ProductSearchChannelForNetDelaers1CompletedEventHandler ProductSearchChannelForNetDelaers1Completed {
            add {
                ProductSearchChannelForNetDelaers1CompletedEventHandler current = this.ProductSearchChannelForNetDelaers1CompletedEvent;
                ProductSearchChannelForNetDelaers1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelForNetDelaers1CompletedEventHandler combined = ((ProductSearchChannelForNetDelaers1CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Concurrent adds on this event contend only on this field; a failure here
                    // means another += or -= on the same event landed first.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelForNetDelaers1CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelForNetDelaers1CompletedEventHandler current = this.ProductSearchChannelForNetDelaers1CompletedEvent;
                ProductSearchChannelForNetDelaers1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelForNetDelaers1CompletedEventHandler remaining = ((ProductSearchChannelForNetDelaers1CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelForNetDelaers1CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Handlers are invoked, when the list is invoked, in the order they stand in the delegate,
        /// so the handler added first runs first.
        /// </summary>
        public event ProductSearchChannelByte1CompletedEventHandler ProductSearchChannelByte1Completed {
            add {
                ProductSearchChannelByte1CompletedEventHandler current = this.ProductSearchChannelByte1CompletedEvent;
                ProductSearchChannelByte1CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelByte1CompletedEventHandler combined = ((ProductSearchChannelByte1CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByte1CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelByte1CompletedEventHandler current = this.ProductSearchChannelByte1CompletedEvent;
                ProductSearchChannelByte1CompletedEventHandler previous;
                do {
                    previous = current;
                    // If previous holds value more than once, only the last copy goes, and a
                    // second -= is needed to drop the next one.
                    ProductSearchChannelByte1CompletedEventHandler remaining = ((ProductSearchChannelByte1CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByte1CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Same pattern for ProductSearchChannelByte2Completed: a snapshot, a new delegate, then a
        /// conditional swap, repeated until the swap holds.
        /// </summary>
        public event ProductSearchChannelByte2CompletedEventHandler ProductSearchChannelByte2Completed {
            add {
                ProductSearchChannelByte2CompletedEventHandler current = this.ProductSearchChannelByte2CompletedEvent;
                ProductSearchChannelByte2CompletedEventHandler previous;
                do {
                    previous = current;
                    // The cast cannot fail here, because previous and value share this delegate
                    // type.
                    ProductSearchChannelByte2CompletedEventHandler combined = ((ProductSearchChannelByte2CompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByte2CompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelByte2CompletedEventHandler current = this.ProductSearchChannelByte2CompletedEvent;
                ProductSearchChannelByte2CompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelByte2CompletedEventHandler remaining = ((ProductSearchChannelByte2CompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByte2CompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// The field stays null until the first successful add, and returns to null when Remove
        /// empties it.
        /// </summary>
        public event ProductSearchChannelByConnectionTypeByteCompletedEventHandler ProductSearchChannelByConnectionTypeByteCompleted {
            add {
                ProductSearchChannelByConnectionTypeByteCompletedEventHandler current = this.ProductSearchChannelByConnectionTypeByteCompletedEvent;
                ProductSearchChannelByConnectionTypeByteCompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous [A], value B gives combined [A, B]; if the swap then
                    // returns [A, C], the next pass builds [A, C, B].
                    ProductSearchChannelByConnectionTypeByteCompletedEventHandler combined = ((ProductSearchChannelByConnectionTypeByteCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByConnectionTypeByteCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchChannelByConnectionTypeByteCompletedEventHandler current = this.ProductSearchChannelByConnectionTypeByteCompletedEvent;
                ProductSearchChannelByConnectionTypeByteCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchChannelByConnectionTypeByteCompletedEventHandler remaining = ((ProductSearchChannelByConnectionTypeByteCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelByConnectionTypeByteCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Each accessor touches only ListProductsInFulfillemtSiteCompletedEvent; nothing here
        /// reads or writes the other events' fields.
        /// </summary>
        public event ListProductsInFulfillemtSiteCompletedEventHandler ListProductsInFulfillemtSiteCompleted {
            add {
                ListProductsInFulfillemtSiteCompletedEventHandler current = this.ListProductsInFulfillemtSiteCompletedEvent;
                ListProductsInFulfillemtSiteCompletedEventHandler previous;
                do {
                    previous = current;
                    ListProductsInFulfillemtSiteCompletedEventHandler combined = ((ListProductsInFulfillemtSiteCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ListProductsInFulfillemtSiteCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ListProductsInFulfillemtSiteCompletedEventHandler current = this.ListProductsInFulfillemtSiteCompletedEvent;
                ListProductsInFulfillemtSiteCompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous [A, B, A], value [B, A] gives [A]; the contiguous run at
                    // the end is the one removed.
                    ListProductsInFulfillemtSiteCompletedEventHandler remaining = ((ListProductsInFulfillemtSiteCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ListProductsInFulfillemtSiteCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Subscribing and unsubscribing from several threads at once keeps every change. A lost
        /// swap is retried from the newer list instead of overwriting it.
        /// </summary>
        public event ProductSupplierSearchAltCompletedEventHandler ProductSupplierSearchAltCompleted {
            add {
                ProductSupplierSearchAltCompletedEventHandler current = this.ProductSupplierSearchAltCompletedEvent;
                ProductSupplierSearchAltCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSupplierSearchAltCompletedEventHandler combined = ((ProductSupplierSearchAltCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Comparison is by reference, so a delegate equal in content to previous but a
                    // different object counts as a change and forces another pass.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSupplierSearchAltCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSupplierSearchAltCompletedEventHandler current = this.ProductSupplierSearchAltCompletedEvent;
                ProductSupplierSearchAltCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSupplierSearchAltCompletedEventHandler remaining = ((ProductSupplierSearchAltCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSupplierSearchAltCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Same lock-free add and remove for ConnectionProductSearchCompleted; because no lock is
        /// held, a handler's own code never runs inside these accessors.
        /// </summary>
        public event ConnectionProductSearchCompletedEventHandler ConnectionProductSearchCompleted {
            add {
                ConnectionProductSearchCompletedEventHandler current = this.ConnectionProductSearchCompletedEvent;
                ConnectionProductSearchCompletedEventHandler previous;
                do {
                    previous = current;
                    ConnectionProductSearchCompletedEventHandler combined = ((ConnectionProductSearchCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ConnectionProductSearchCompletedEventHandler current = this.ConnectionProductSearchCompletedEvent;
                ConnectionProductSearchCompletedEventHandler previous;
                do {
                    previous = current;
                    // A null remaining is stored as-is, meaning the event has no subscribers left.
                    ConnectionProductSearchCompletedEventHandler remaining = ((ConnectionProductSearchCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Independent of ConnectionProductSearchCompleted: each has its own field, so their lists
        /// never mix.
        /// </summary>
        public event ConnectionProductSearchByConnectionTypeCompletedEventHandler ConnectionProductSearchByConnectionTypeCompleted {
            add {
                ConnectionProductSearchByConnectionTypeCompletedEventHandler current = this.ConnectionProductSearchByConnectionTypeCompletedEvent;
                ConnectionProductSearchByConnectionTypeCompletedEventHandler previous;
                do {
                    previous = current;
                    ConnectionProductSearchByConnectionTypeCompletedEventHandler combined = ((ConnectionProductSearchByConnectionTypeCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // Success leaves combined in the field and returns previous, which ends the
                    // loop.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchByConnectionTypeCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ConnectionProductSearchByConnectionTypeCompletedEventHandler current = this.ConnectionProductSearchByConnectionTypeCompletedEvent;
                ConnectionProductSearchByConnectionTypeCompletedEventHandler previous;
                do {
                    previous = current;
                    ConnectionProductSearchByConnectionTypeCompletedEventHandler remaining = ((ConnectionProductSearchByConnectionTypeCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchByConnectionTypeCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// The add accessor appends, and the remove accessor drops the last matching run. Repeated
        /// += and -= of one handler therefore behave like pushing and popping copies of it.
        /// </summary>
        public event ProductSearchSaleCompletedEventHandler ProductSearchSaleCompleted {
            add {
                ProductSearchSaleCompletedEventHandler current = this.ProductSearchSaleCompletedEvent;
                ProductSearchSaleCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchSaleCompletedEventHandler combined = ((ProductSearchSaleCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchSaleCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchSaleCompletedEventHandler current = this.ProductSearchSaleCompletedEvent;
                ProductSearchSaleCompletedEventHandler previous;
                do {
                    previous = current;
                    // Removing from [A] a value of [A, B] finds no match, since the whole list of
                    // value must appear in previous, and returns previous.
                    ProductSearchSaleCompletedEventHandler remaining = ((ProductSearchSaleCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchSaleCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Concurrent subscribers may see the loop run several times, but each pass allocates just
        /// one delegate and stores nothing until its swap wins.
        /// </summary>
        public event ProductSearchByBarcodeCompletedEventHandler ProductSearchByBarcodeCompleted {
            add {
                ProductSearchByBarcodeCompletedEventHandler current = this.ProductSearchByBarcodeCompletedEvent;
                ProductSearchByBarcodeCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchByBarcodeCompletedEventHandler combined = ((ProductSearchByBarcodeCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // The third argument is the expected old value; passing previous rather than
                    // rereading the field ties the check to the exact list combined was built
                    // from.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchByBarcodeCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductSearchByBarcodeCompletedEventHandler current = this.ProductSearchByBarcodeCompletedEvent;
                ProductSearchByBarcodeCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductSearchByBarcodeCompletedEventHandler remaining = ((ProductSearchByBarcodeCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchByBarcodeCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
        
        /// <summary>
        /// Last event in the class, with the same lock-free pair of accessors. Concurrent += and -=
        /// on ProductListAddOnCompleted are both kept without a lock.
        /// </summary>
        public event ProductListAddOnCompletedEventHandler ProductListAddOnCompleted {
            add {
                ProductListAddOnCompletedEventHandler current = this.ProductListAddOnCompletedEvent;
                ProductListAddOnCompletedEventHandler previous;
                do {
                    previous = current;
                    ProductListAddOnCompletedEventHandler combined = ((ProductListAddOnCompletedEventHandler)(System.Delegate.Combine(previous, value)));
                    // If another thread cleared the field to null after the snapshot, this returns
                    // null, and the next pass builds the list from value alone.
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductListAddOnCompletedEvent, combined, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
            remove {
                ProductListAddOnCompletedEventHandler current = this.ProductListAddOnCompletedEvent;
                ProductListAddOnCompletedEventHandler previous;
                do {
                    previous = current;
                    // Example: previous [A, B] and value A give [B]. If a concurrent add made the
                    // field [A, B, C] first, the retry yields [B, C].
                    ProductListAddOnCompletedEventHandler remaining = ((ProductListAddOnCompletedEventHandler)(System.Delegate.Remove(previous, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.ProductListAddOnCompletedEvent, remaining, previous);
                } while (!object.ReferenceEquals(current, previous));
            }
        }
    }
}
