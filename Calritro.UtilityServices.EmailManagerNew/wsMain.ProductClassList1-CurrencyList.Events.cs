/*
 * Keeps, for each of twenty-seven completion events of the wsMain SOAP client, a private delegate
 * field holding the current subscriber list, and exposes each field through a public event whose
 * add and remove accessors update it without taking a lock. Every accessor follows the same cycle:
 * read the field, build a new delegate with Delegate.Combine or Delegate.Remove, and publish it
 * with Interlocked.CompareExchange only if the field still holds the value that was read, retrying
 * otherwise. Because delegates are immutable, any copy of a field stays a complete, unchanging
 * list while other threads subscribe. The events share no state; each accessor pair touches only
 * its own field, and nothing here invokes a handler.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the current invocation list for ProductClassList1Completed, or null while nobody
        /// is subscribed; like every field below it is replaced as a whole by the CompareExchange
        /// loops and never changed in place, so a direct assignment would bypass the loop and could
        /// overwrite a concurrent subscription.
        /// </summary>
        private ProductClassList1CompletedEventHandler ProductClassList1CompletedEvent;
        
        /// <summary>
        /// Starts as null, the default for a reference field, which Delegate.Combine treats as an
        /// empty list, so the first subscription needs no special case.
        /// </summary>
        private ProductClassList2CompletedEventHandler ProductClassList2CompletedEvent;
        
        private ProductClassListWithLookupDataCompletedEventHandler ProductClassListWithLookupDataCompletedEvent;
        
        private ProductClassSaveCompletedEventHandler ProductClassSaveCompletedEvent;
        
        private ProductClassCountryTaxGroupCompletedEventHandler ProductClassCountryTaxGroupCompletedEvent;
        
        private ProductClassDeleteCompletedEventHandler ProductClassDeleteCompletedEvent;
        
        private ProductClassDeletewithTransactionCompletedEventHandler ProductClassDeletewithTransactionCompletedEvent;
        
        /// <summary>
        /// Being private, this field and its neighbours are still reachable from the other partial
        /// parts of wsMain, which share one set of members.
        /// </summary>
        private CheckServiceCompletedEventHandler CheckServiceCompletedEvent;
        
        private DealerCodeCompletedEventHandler DealerCodeCompletedEvent;
        
        private ListChannelSaleProcessCompletedEventHandler ListChannelSaleProcessCompletedEvent;
        
        private ListCompanyWorkflowLookupCompletedEventHandler ListCompanyWorkflowLookupCompletedEvent;
        
        private ChannelSaleProcessUpdateCompletedEventHandler ChannelSaleProcessUpdateCompletedEvent;
        
        private CampaignSaveCompletedEventHandler CampaignSaveCompletedEvent;
        
        private CampaignCodeListCompletedEventHandler CampaignCodeListCompletedEvent;
        
        private BinBulkListCompletedEventHandler BinBulkListCompletedEvent;
        
        private BinBulkListWithInstockQtyCompletedEventHandler BinBulkListWithInstockQtyCompletedEvent;
        
        private BinBulkListForDespatchCompletedEventHandler BinBulkListForDespatchCompletedEvent;
        
        private BinBulkUpdateCompletedEventHandler BinBulkUpdateCompletedEvent;
        
        private SuspendedReasonListCompletedEventHandler SuspendedReasonListCompletedEvent;
        
        private SuspendedReasonUpdateCompletedEventHandler SuspendedReasonUpdateCompletedEvent;
        
        private LeadMandatoryFieldListCompletedEventHandler LeadMandatoryFieldListCompletedEvent;
        
        private LeadMandatoryFieldListAllCompletedEventHandler LeadMandatoryFieldListAllCompletedEvent;
        
        private GetCustomerMandatoryFieldsFromLeadCompletedEventHandler GetCustomerMandatoryFieldsFromLeadCompletedEvent;
        
        private LeadMandatoryFieldUpdateCompletedEventHandler LeadMandatoryFieldUpdateCompletedEvent;
        
        private RegionListCompletedEventHandler RegionListCompletedEvent;
        
        private RegionSaveCompletedEventHandler RegionSaveCompletedEvent;
        
        /// <summary>
        /// CurrencyListCompletedEvent follows the same rule as the rest and is written by the
        /// CurrencyListCompleted accessors at the end of the class.
        /// </summary>
        private CurrencyListCompletedEventHandler CurrencyListCompletedEvent;
        
        /// <summary>
        /// Explicit add and remove accessors keep the subscribers in
        /// ProductClassList1CompletedEvent and update that field with a lock-free retry loop, so
        /// handlers added or removed from several threads at once are never lost.
        /// </summary>
        public event ProductClassList1CompletedEventHandler ProductClassList1Completed {
            add {
                // One read of the field before the loop; later passes reuse the value
                // CompareExchange returns instead of reading the field again.
                ProductClassList1CompletedEventHandler inValue = this.ProductClassList1CompletedEvent;
                ProductClassList1CompletedEventHandler combined;
                // The do-while always runs at least once, so even without contention the new list
                // is published through CompareExchange; it ends when the returned value is the
                // very instance passed as comparand, meaning no other thread wrote in between.
                do {
                    // combined is both the base the new list is built from and the comparand, so
                    // the write can succeed only if the field still holds this exact instance.
                    combined = inValue;
                    // Delegate.Combine returns a new delegate and leaves combined untouched: with
                    // the field null and value h1 the result is h1 itself, and with the field
                    // holding h1, adding h2 gives the two-entry list [h1, h2].
                    ProductClassList1CompletedEventHandler newValue =
                        ((ProductClassList1CompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // CompareExchange stores newValue only if the field still equals combined, and
                    // either way returns what the field held just before, which becomes the
                    // snapshot for the next pass.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassList1CompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            // Removal mirrors the add loop, with Delegate.Remove computing the shorter list from
            // the same kind of snapshot.
            remove {
                ProductClassList1CompletedEventHandler inValue = this.ProductClassList1CompletedEvent;
                ProductClassList1CompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Delegate.Remove takes out the last occurrence of value: from [h1, h2, h1],
                    // removing h1 leaves [h1, h2]; removing the only handler yields null.
                    ProductClassList1CompletedEventHandler newValue =
                        ((ProductClassList1CompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // If value was never subscribed, Remove returns combined itself, this writes
                    // the same reference back and the loop ends on its first pass, so
                    // unsubscribing twice does no harm.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassList1CompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// ProductClassList2Completed uses the same scheme with its own field, so a handler added
        /// here does not appear in ProductClassList1Completed's list or any other.
        /// </summary>
        public event ProductClassList2CompletedEventHandler ProductClassList2Completed {
            add {
                ProductClassList2CompletedEventHandler inValue = this.ProductClassList2CompletedEvent;
                ProductClassList2CompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Retry example: thread A reads null and builds [h2]; thread B meanwhile
                    // stores [h1]; A's exchange finds [h1], writes nothing and returns [h1], so
                    // A's next pass combines [h1] with h2 into [h1, h2].
                    ProductClassList2CompletedEventHandler newValue =
                        ((ProductClassList2CompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassList2CompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ProductClassList2CompletedEventHandler inValue = this.ProductClassList2CompletedEvent;
                ProductClassList2CompletedEventHandler combined;
                do {
                    combined = inValue;
                    // The loop body has no effect besides building a new delegate, so repeating it
                    // after a failed exchange is harmless.
                    ProductClassList2CompletedEventHandler newValue =
                        ((ProductClassList2CompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // After a failed exchange the field keeps the other thread's list, and the
                    // next pass removes value from that newer list rather than from the stale
                    // snapshot.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassList2CompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// ProductClassListWithLookupDataCompleted is backed by
        /// ProductClassListWithLookupDataCompletedEvent; no lock is taken, so code that locks this
        /// wsMain instance cannot block subscription here.
        /// </summary>
        public event ProductClassListWithLookupDataCompletedEventHandler ProductClassListWithLookupDataCompleted {
            add {
                ProductClassListWithLookupDataCompletedEventHandler inValue = this.ProductClassListWithLookupDataCompletedEvent;
                ProductClassListWithLookupDataCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // A null value leaves the list as it was, because Delegate.Combine returns its
                    // other argument when one is null; the exchange then writes back the same
                    // reference.
                    ProductClassListWithLookupDataCompletedEventHandler newValue =
                        ((ProductClassListWithLookupDataCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassListWithLookupDataCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ProductClassListWithLookupDataCompletedEventHandler inValue = this.ProductClassListWithLookupDataCompletedEvent;
                ProductClassListWithLookupDataCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // value may itself hold several handlers; Remove then takes out the last
                    // contiguous run matching that whole sequence, so removing [h1, h2] from [h1,
                    // h2, h3] leaves [h3], while from [h2, h1, h3] it removes nothing.
                    ProductClassListWithLookupDataCompletedEventHandler newValue =
                        ((ProductClassListWithLookupDataCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassListWithLookupDataCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// Subscribing the same handler to ProductClassSaveCompleted twice stores two entries, and
        /// each removal takes out only one, so a caller must remove once for every add.
        /// </summary>
        public event ProductClassSaveCompletedEventHandler ProductClassSaveCompleted {
            add {
                ProductClassSaveCompletedEventHandler inValue = this.ProductClassSaveCompletedEvent;
                ProductClassSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Each pass allocates a new delegate; under contention the ones built on
                    // failed passes are never published and are simply dropped.
                    ProductClassSaveCompletedEventHandler newValue =
                        ((ProductClassSaveCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ProductClassSaveCompletedEventHandler inValue = this.ProductClassSaveCompletedEvent;
                ProductClassSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Removing from the middle keeps the order of the rest: [h1, h2, h3] without
                    // h2 becomes [h1, h3].
                    ProductClassSaveCompletedEventHandler newValue =
                        ((ProductClassSaveCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For ProductClassCountryTaxGroupCompleted, as for every event here, the retry loops have
        /// no pass limit and stop as soon as one pass finds its field unchanged since its snapshot.
        /// </summary>
        public event ProductClassCountryTaxGroupCompletedEventHandler ProductClassCountryTaxGroupCompleted {
            add {
                ProductClassCountryTaxGroupCompletedEventHandler inValue = this.ProductClassCountryTaxGroupCompletedEvent;
                ProductClassCountryTaxGroupCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // The cast is needed because Delegate.Combine is declared to return
                    // System.Delegate; the instance it returns has the handler type, since both
                    // operands are of that type or null.
                    ProductClassCountryTaxGroupCompletedEventHandler newValue =
                        ((ProductClassCountryTaxGroupCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassCountryTaxGroupCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ProductClassCountryTaxGroupCompletedEventHandler inValue = this.ProductClassCountryTaxGroupCompletedEvent;
                ProductClassCountryTaxGroupCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ProductClassCountryTaxGroupCompletedEventHandler newValue =
                        ((ProductClassCountryTaxGroupCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // Comparing references keeps the loop correct even if another thread stored a
                    // list equal in content but built separately; the value equality that delegate
                    // == uses would then report success although newValue was never written, which
                    // is why the loop test casts to object.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassCountryTaxGroupCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// ProductClassDeleteCompleted keeps its subscribers in ProductClassDeleteCompletedEvent;
        /// when the list is invoked, handlers run in the order they were added, because Combine
        /// appends value after the existing entries.
        /// </summary>
        public event ProductClassDeleteCompletedEventHandler ProductClassDeleteCompleted {
            add {
                // inValue always holds the latest value seen in the field, first from this read
                // and afterwards from each CompareExchange result.
                ProductClassDeleteCompletedEventHandler inValue = this.ProductClassDeleteCompletedEvent;
                ProductClassDeleteCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ProductClassDeleteCompletedEventHandler newValue =
                        ((ProductClassDeleteCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassDeleteCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            // Unsubscribing while the list is being invoked does not disturb that invocation,
            // since the running list is an immutable instance and Remove builds a separate one.
            remove {
                ProductClassDeleteCompletedEventHandler inValue = this.ProductClassDeleteCompletedEvent;
                ProductClassDeleteCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ProductClassDeleteCompletedEventHandler newValue =
                        ((ProductClassDeleteCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassDeleteCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// ProductClassDeletewithTransactionCompleted repeats the pattern; its add and remove loops
        /// must keep the same comparand rule, as each relies on the other publishing only through
        /// CompareExchange.
        /// </summary>
        public event ProductClassDeletewithTransactionCompletedEventHandler ProductClassDeletewithTransactionCompleted {
            add {
                ProductClassDeletewithTransactionCompletedEventHandler inValue = this.ProductClassDeletewithTransactionCompletedEvent;
                ProductClassDeletewithTransactionCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Building newValue from combined rather than from a fresh read of the field
                    // ties the new list to exactly the state the comparand describes.
                    ProductClassDeletewithTransactionCompletedEventHandler newValue =
                        ((ProductClassDeletewithTransactionCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassDeletewithTransactionCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ProductClassDeletewithTransactionCompletedEventHandler inValue = this.ProductClassDeletewithTransactionCompletedEvent;
                ProductClassDeletewithTransactionCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // With the field null, Remove returns null and the exchange rewrites null, so
                    // unsubscribing from an event that has no subscribers ends in one pass.
                    ProductClassDeletewithTransactionCompletedEventHandler newValue =
                        ((ProductClassDeletewithTransactionCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ProductClassDeletewithTransactionCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// CheckServiceCompleted needs no particular call order: its accessors may run on any
        /// thread, before or after any other member of this part.
        /// </summary>
        public event CheckServiceCompletedEventHandler CheckServiceCompleted {
            add {
                CheckServiceCompletedEventHandler inValue = this.CheckServiceCompletedEvent;
                CheckServiceCompletedEventHandler combined;
                do {
                    combined = inValue;
                    CheckServiceCompletedEventHandler newValue =
                        ((CheckServiceCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // Because the exchange is atomic, two threads adding h1 and h2 at the same
                    // moment both end up in the list, in the order in which their exchanges
                    // succeeded.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CheckServiceCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                CheckServiceCompletedEventHandler inValue = this.CheckServiceCompletedEvent;
                CheckServiceCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // A handler counts as present when its target and method match, so removing
                    // with a newly created delegate for the same instance method works, while a
                    // second lambda written with the same body is not equal to the first and is
                    // not found.
                    CheckServiceCompletedEventHandler newValue =
                        ((CheckServiceCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CheckServiceCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// Each DealerCodeCompleted accessor returns only after its own exchange succeeds, so the
        /// change is in DealerCodeCompletedEvent by the time the += or -= statement completes.
        /// </summary>
        public event DealerCodeCompletedEventHandler DealerCodeCompleted {
            add {
                DealerCodeCompletedEventHandler inValue = this.DealerCodeCompletedEvent;
                DealerCodeCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Combine neither checks for nor removes duplicates; adding h again to [h]
                    // gives [h, h].
                    DealerCodeCompletedEventHandler newValue =
                        ((DealerCodeCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.DealerCodeCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                DealerCodeCompletedEventHandler inValue = this.DealerCodeCompletedEvent;
                DealerCodeCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Removing h from [h] yields null rather than an empty delegate, returning the
                    // field to the state it had before any subscription.
                    DealerCodeCompletedEventHandler newValue =
                        ((DealerCodeCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.DealerCodeCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// ListChannelSaleProcessCompleted differs from the events above only in delegate type and
        /// backing field; the loop logic is the same.
        /// </summary>
        public event ListChannelSaleProcessCompletedEventHandler ListChannelSaleProcessCompleted {
            add {
                ListChannelSaleProcessCompletedEventHandler inValue = this.ListChannelSaleProcessCompletedEvent;
                ListChannelSaleProcessCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ListChannelSaleProcessCompletedEventHandler newValue =
                        ((ListChannelSaleProcessCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // With a reference-type argument the generic Interlocked.CompareExchange
                    // overload is used, so the returned value already has the handler type and
                    // needs no cast.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ListChannelSaleProcessCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ListChannelSaleProcessCompletedEventHandler inValue = this.ListChannelSaleProcessCompletedEvent;
                ListChannelSaleProcessCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // A null value makes Delegate.Remove return combined unchanged, so
                    // unsubscribing null is a single-pass no-op.
                    ListChannelSaleProcessCompletedEventHandler newValue =
                        ((ListChannelSaleProcessCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ListChannelSaleProcessCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// The list for ListCompanyWorkflowLookupCompleted holds a reference to each handler's
        /// target object, so a subscriber that never unsubscribes stays reachable for as long as
        /// this wsMain instance does.
        /// </summary>
        public event ListCompanyWorkflowLookupCompletedEventHandler ListCompanyWorkflowLookupCompleted {
            add {
                ListCompanyWorkflowLookupCompletedEventHandler inValue = this.ListCompanyWorkflowLookupCompletedEvent;
                ListCompanyWorkflowLookupCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ListCompanyWorkflowLookupCompletedEventHandler newValue =
                        ((ListCompanyWorkflowLookupCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // If the field goes from A to B and back to A between the snapshot and the
                    // exchange, the exchange still succeeds; that is harmless because the new list
                    // was built from A and the field again holds A.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ListCompanyWorkflowLookupCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ListCompanyWorkflowLookupCompletedEventHandler inValue = this.ListCompanyWorkflowLookupCompletedEvent;
                ListCompanyWorkflowLookupCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ListCompanyWorkflowLookupCompletedEventHandler newValue =
                        ((ListCompanyWorkflowLookupCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ListCompanyWorkflowLookupCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For ChannelSaleProcessUpdateCompleted, an add and a remove racing on the same field each
        /// see the other's result through the value CompareExchange returns, so neither change
        /// overwrites the other.
        /// </summary>
        public event ChannelSaleProcessUpdateCompletedEventHandler ChannelSaleProcessUpdateCompleted {
            add {
                ChannelSaleProcessUpdateCompletedEventHandler inValue = this.ChannelSaleProcessUpdateCompletedEvent;
                ChannelSaleProcessUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    ChannelSaleProcessUpdateCompletedEventHandler newValue =
                        ((ChannelSaleProcessUpdateCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ChannelSaleProcessUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                ChannelSaleProcessUpdateCompletedEventHandler inValue = this.ChannelSaleProcessUpdateCompletedEvent;
                ChannelSaleProcessUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // The remove loop reads and compares exactly as the add loop does, so the two
                    // can interleave in any order on ChannelSaleProcessUpdateCompletedEvent.
                    ChannelSaleProcessUpdateCompletedEventHandler newValue =
                        ((ChannelSaleProcessUpdateCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.ChannelSaleProcessUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// The event keyword limits code to += and -= on CampaignSaveCompleted, so from outside the
        /// class these accessors are the only way to change CampaignSaveCompletedEvent.
        /// </summary>
        public event CampaignSaveCompletedEventHandler CampaignSaveCompleted {
            add {
                CampaignSaveCompletedEventHandler inValue = this.CampaignSaveCompletedEvent;
                CampaignSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Combine would throw for operands of different delegate types; that cannot
                    // arise here because both are statically CampaignSaveCompletedEventHandler.
                    CampaignSaveCompletedEventHandler newValue =
                        ((CampaignSaveCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CampaignSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                CampaignSaveCompletedEventHandler inValue = this.CampaignSaveCompletedEvent;
                CampaignSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    CampaignSaveCompletedEventHandler newValue =
                        ((CampaignSaveCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CampaignSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For CampaignCodeListCompleted, in the usual single-threaded case every loop runs exactly
        /// one pass; the retry matters only when another thread writes
        /// CampaignCodeListCompletedEvent between the read and the exchange.
        /// </summary>
        public event CampaignCodeListCompletedEventHandler CampaignCodeListCompleted {
            add {
                CampaignCodeListCompletedEventHandler inValue = this.CampaignCodeListCompletedEvent;
                CampaignCodeListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    CampaignCodeListCompletedEventHandler newValue =
                        ((CampaignCodeListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // A stale first read costs only an extra pass: the exchange fails, returns the
                    // current value, and the next pass works from that.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CampaignCodeListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                CampaignCodeListCompletedEventHandler inValue = this.CampaignCodeListCompletedEvent;
                CampaignCodeListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    CampaignCodeListCompletedEventHandler newValue =
                        ((CampaignCodeListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CampaignCodeListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// BinBulkListCompletedEvent is an instance field, so each wsMain object has its own
        /// subscribers and subscribing on one client leaves every other client's list unchanged.
        /// </summary>
        public event BinBulkListCompletedEventHandler BinBulkListCompleted {
            add {
                BinBulkListCompletedEventHandler inValue = this.BinBulkListCompletedEvent;
                BinBulkListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkListCompletedEventHandler newValue =
                        ((BinBulkListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    // Interlocked.CompareExchange acts as a full memory barrier, so the delegate
                    // it publishes is fully built before another thread can read it from the
                    // field.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                BinBulkListCompletedEventHandler inValue = this.BinBulkListCompletedEvent;
                BinBulkListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkListCompletedEventHandler newValue =
                        ((BinBulkListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For BinBulkListWithInstockQtyCompleted, re-adding a handler after removing it places it
        /// at the end, so [h1, h2] minus h1 plus h1 becomes [h2, h1].
        /// </summary>
        public event BinBulkListWithInstockQtyCompletedEventHandler BinBulkListWithInstockQtyCompleted {
            add {
                BinBulkListWithInstockQtyCompletedEventHandler inValue = this.BinBulkListWithInstockQtyCompletedEvent;
                BinBulkListWithInstockQtyCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // A value that is itself a list is flattened into the result: adding [h1, h2]
                    // to [h3] gives [h3, h1, h2].
                    BinBulkListWithInstockQtyCompletedEventHandler newValue =
                        ((BinBulkListWithInstockQtyCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListWithInstockQtyCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                BinBulkListWithInstockQtyCompletedEventHandler inValue = this.BinBulkListWithInstockQtyCompletedEvent;
                BinBulkListWithInstockQtyCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkListWithInstockQtyCompletedEventHandler newValue =
                        ((BinBulkListWithInstockQtyCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // In each round of contending threads at least one exchange succeeds, so
                    // contention can delay a caller but never stalls all of them.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListWithInstockQtyCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// When the BinBulkListForDespatchCompleted list is invoked and one handler throws, the
        /// handlers after it do not run, so subscription order also decides which handlers are
        /// skipped.
        /// </summary>
        public event BinBulkListForDespatchCompletedEventHandler BinBulkListForDespatchCompleted {
            add {
                BinBulkListForDespatchCompletedEventHandler inValue = this.BinBulkListForDespatchCompletedEvent;
                BinBulkListForDespatchCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkListForDespatchCompletedEventHandler newValue =
                        ((BinBulkListForDespatchCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListForDespatchCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                BinBulkListForDespatchCompletedEventHandler inValue = this.BinBulkListForDespatchCompletedEvent;
                BinBulkListForDespatchCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkListForDespatchCompletedEventHandler newValue =
                        ((BinBulkListForDespatchCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // Removing h from [g] leaves [g]: only entries equal to value are taken out,
                    // never a neighbour.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkListForDespatchCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// BinBulkUpdateCompleted accepts only BinBulkUpdateCompletedEventHandler delegates; the
        /// field's type is what keeps handlers of other events out of this list.
        /// </summary>
        public event BinBulkUpdateCompletedEventHandler BinBulkUpdateCompleted {
            add {
                BinBulkUpdateCompletedEventHandler inValue = this.BinBulkUpdateCompletedEvent;
                BinBulkUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    BinBulkUpdateCompletedEventHandler newValue =
                        ((BinBulkUpdateCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                BinBulkUpdateCompletedEventHandler inValue = this.BinBulkUpdateCompletedEvent;
                BinBulkUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // For a handler bound to a static method there is no target object, so Remove
                    // matches on the method alone.
                    BinBulkUpdateCompletedEventHandler newValue =
                        ((BinBulkUpdateCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.BinBulkUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For SuspendedReasonListCompleted, a handler added from inside a running handler affects
        /// only later invocations, since the list being run is a fixed instance and Combine
        /// publishes a new one.
        /// </summary>
        public event SuspendedReasonListCompletedEventHandler SuspendedReasonListCompleted {
            add {
                SuspendedReasonListCompletedEventHandler inValue = this.SuspendedReasonListCompletedEvent;
                SuspendedReasonListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    SuspendedReasonListCompletedEventHandler newValue =
                        ((SuspendedReasonListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.SuspendedReasonListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                SuspendedReasonListCompletedEventHandler inValue = this.SuspendedReasonListCompletedEvent;
                SuspendedReasonListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    SuspendedReasonListCompletedEventHandler newValue =
                        ((SuspendedReasonListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.SuspendedReasonListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// SuspendedReasonUpdateCompleted follows the same two loops; in remove, combined holds the
        /// list before removal, and the shorter list is computed from it into newValue.
        /// </summary>
        public event SuspendedReasonUpdateCompletedEventHandler SuspendedReasonUpdateCompleted {
            add {
                SuspendedReasonUpdateCompletedEventHandler inValue = this.SuspendedReasonUpdateCompletedEvent;
                SuspendedReasonUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    SuspendedReasonUpdateCompletedEventHandler newValue =
                        ((SuspendedReasonUpdateCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.SuspendedReasonUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                SuspendedReasonUpdateCompletedEventHandler inValue = this.SuspendedReasonUpdateCompletedEvent;
                SuspendedReasonUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    SuspendedReasonUpdateCompletedEventHandler newValue =
                        ((SuspendedReasonUpdateCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.SuspendedReasonUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For LeadMandatoryFieldListCompleted, adding h1 then h2 and removing h1 leaves [h2] in
        /// the field, and removing h2 as well returns it to null.
        /// </summary>
        public event LeadMandatoryFieldListCompletedEventHandler LeadMandatoryFieldListCompleted {
            add {
                LeadMandatoryFieldListCompletedEventHandler inValue = this.LeadMandatoryFieldListCompletedEvent;
                LeadMandatoryFieldListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldListCompletedEventHandler newValue =
                        ((LeadMandatoryFieldListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                LeadMandatoryFieldListCompletedEventHandler inValue = this.LeadMandatoryFieldListCompletedEvent;
                LeadMandatoryFieldListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldListCompletedEventHandler newValue =
                        ((LeadMandatoryFieldListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// LeadMandatoryFieldListAllCompleted has a list separate from
        /// LeadMandatoryFieldListCompleted; a handler wanted for both must be added to each.
        /// </summary>
        public event LeadMandatoryFieldListAllCompletedEventHandler LeadMandatoryFieldListAllCompleted {
            add {
                LeadMandatoryFieldListAllCompletedEventHandler inValue = this.LeadMandatoryFieldListAllCompletedEvent;
                LeadMandatoryFieldListAllCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldListAllCompletedEventHandler newValue =
                        ((LeadMandatoryFieldListAllCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldListAllCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                LeadMandatoryFieldListAllCompletedEventHandler inValue = this.LeadMandatoryFieldListAllCompletedEvent;
                LeadMandatoryFieldListAllCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldListAllCompletedEventHandler newValue =
                        ((LeadMandatoryFieldListAllCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldListAllCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For GetCustomerMandatoryFieldsFromLeadCompleted, with three threads adding at once, each
        /// pass either publishes or learns the newer list, so all three handlers end up stored, in
        /// the order their exchanges won.
        /// </summary>
        public event GetCustomerMandatoryFieldsFromLeadCompletedEventHandler GetCustomerMandatoryFieldsFromLeadCompleted {
            add {
                GetCustomerMandatoryFieldsFromLeadCompletedEventHandler inValue = this.GetCustomerMandatoryFieldsFromLeadCompletedEvent;
                GetCustomerMandatoryFieldsFromLeadCompletedEventHandler combined;
                do {
                    combined = inValue;
                    GetCustomerMandatoryFieldsFromLeadCompletedEventHandler newValue =
                        ((GetCustomerMandatoryFieldsFromLeadCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerMandatoryFieldsFromLeadCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                GetCustomerMandatoryFieldsFromLeadCompletedEventHandler inValue = this.GetCustomerMandatoryFieldsFromLeadCompletedEvent;
                GetCustomerMandatoryFieldsFromLeadCompletedEventHandler combined;
                do {
                    combined = inValue;
                    GetCustomerMandatoryFieldsFromLeadCompletedEventHandler newValue =
                        ((GetCustomerMandatoryFieldsFromLeadCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.GetCustomerMandatoryFieldsFromLeadCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// Because LeadMandatoryFieldUpdateCompletedEvent is private, code outside wsMain can only
        /// go through these accessors, while code in any partial part of the class can still read
        /// the field directly.
        /// </summary>
        public event LeadMandatoryFieldUpdateCompletedEventHandler LeadMandatoryFieldUpdateCompleted {
            add {
                LeadMandatoryFieldUpdateCompletedEventHandler inValue = this.LeadMandatoryFieldUpdateCompletedEvent;
                LeadMandatoryFieldUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldUpdateCompletedEventHandler newValue =
                        ((LeadMandatoryFieldUpdateCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                LeadMandatoryFieldUpdateCompletedEventHandler inValue = this.LeadMandatoryFieldUpdateCompletedEvent;
                LeadMandatoryFieldUpdateCompletedEventHandler combined;
                do {
                    combined = inValue;
                    LeadMandatoryFieldUpdateCompletedEventHandler newValue =
                        ((LeadMandatoryFieldUpdateCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.LeadMandatoryFieldUpdateCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// The argument order of CompareExchange matters for RegionListCompleted as for the rest:
        /// newValue goes second and the snapshot third; swapped, the exchange would compare against
        /// newValue and store the old list.
        /// </summary>
        public event RegionListCompletedEventHandler RegionListCompleted {
            add {
                RegionListCompletedEventHandler inValue = this.RegionListCompletedEvent;
                RegionListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    RegionListCompletedEventHandler newValue =
                        ((RegionListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.RegionListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                RegionListCompletedEventHandler inValue = this.RegionListCompletedEvent;
                RegionListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    RegionListCompletedEventHandler newValue =
                        ((RegionListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.RegionListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// For RegionSaveCompleted the loop test compares the returned value with combined, the
        /// comparand, not with newValue; success is recognised only by getting back exactly the
        /// instance the exchange expected.
        /// </summary>
        public event RegionSaveCompletedEventHandler RegionSaveCompleted {
            add {
                RegionSaveCompletedEventHandler inValue = this.RegionSaveCompletedEvent;
                RegionSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    RegionSaveCompletedEventHandler newValue =
                        ((RegionSaveCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.RegionSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                RegionSaveCompletedEventHandler inValue = this.RegionSaveCompletedEvent;
                RegionSaveCompletedEventHandler combined;
                do {
                    combined = inValue;
                    RegionSaveCompletedEventHandler newValue =
                        ((RegionSaveCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.RegionSaveCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
        
        /// <summary>
        /// CurrencyListCompleted, the last event, is backed by CurrencyListCompletedEvent and
        /// completes the set of one public event per private field declared at the top of this
        /// part.
        /// </summary>
        public event CurrencyListCompletedEventHandler CurrencyListCompleted {
            add {
                CurrencyListCompletedEventHandler inValue = this.CurrencyListCompletedEvent;
                CurrencyListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    // Example: with [h1] stored and h1 added again, newValue is [h1, h1]; a later
                    // removal of h1 brings the field back to [h1].
                    CurrencyListCompletedEventHandler newValue =
                        ((CurrencyListCompletedEventHandler)(System.Delegate.Combine(combined, value)));
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CurrencyListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
            remove {
                CurrencyListCompletedEventHandler inValue = this.CurrencyListCompletedEvent;
                CurrencyListCompletedEventHandler combined;
                do {
                    combined = inValue;
                    CurrencyListCompletedEventHandler newValue =
                        ((CurrencyListCompletedEventHandler)(System.Delegate.Remove(combined, value)));
                    // Once this exchange succeeds, later reads of CurrencyListCompletedEvent see
                    // the list without value; a copy already taken keeps the older list, which
                    // still contains it.
                    inValue = System.Threading.Interlocked.CompareExchange(ref this.CurrencyListCompletedEvent, newValue, combined);
                } while ((object)inValue != combined);
            }
        }
    }
}
