/*
 * Gives the wsMain SOAP client a set of completion events, each backed by a private delegate field
 * that holds the current subscribers, or null when there are none. Every add and remove accessor
 * changes its field without a lock. It snapshots the field, builds a new delegate with
 * Delegate.Combine or Delegate.Remove, and publishes it with Interlocked.CompareExchange only if
 * the field still holds the snapshot, retrying otherwise. Because delegates are immutable, a
 * thread that copies a field always sees a complete invocation list, never a half-edited one. The
 * accessors require no call order, and handlers may be added or removed from any thread at any
 * time.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Current subscribers of ReconciliationTypeListCompleted, or null when there are none. The
        /// accessors in this file replace it with a whole new delegate each time.
        /// </summary>
        private ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEvent;
        
        /// <summary>
        /// Backing delegate for ProductCategoryTangibleListByteCompleted. It starts as null and its
        /// accessors swap it atomically.
        /// </summary>
        private ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEvent;
        
        /// <summary>
        /// Handlers for ProductCategoryListForSupplierCompleted, held as one immutable multicast
        /// delegate that is replaced, never edited in place.
        /// </summary>
        private ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEvent;
        
        /// <summary>
        /// Subscriber list behind ProductCategorySearchCompleted. A null value stands for the empty
        /// list.
        /// </summary>
        private ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEvent;
        
        /// <summary>
        /// Delegate chain for ProductCategorySaveCompleted. Each accessor call replaces the
        /// reference rather than changing the existing chain.
        /// </summary>
        private ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEvent;
        
        /// <summary>
        /// Backing field of ProductCategorySaveAndReturnCompleted. Any thread may copy it and
        /// invoke the copy without taking a lock.
        /// </summary>
        private ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEvent;
        
        /// <summary>
        /// Holds the ProductCategoryCashBackPaymentTermListCompleted subscribers in the order they
        /// were added.
        /// </summary>
        private ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEvent;
        
        /// <summary>
        /// Invocation list for ProductCategoryCashBackPaymentTermSaveCompleted. Duplicates are
        /// kept, one entry for each add.
        /// </summary>
        private ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEvent;
        
        /// <summary>
        /// Subscribers of ProductCategoryCommissionSearchCompleted. This is an instance field, so
        /// each wsMain object has its own list.
        /// </summary>
        private ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEvent;
        
        /// <summary>
        /// Backing delegate for ProductCategoryCommissionListCompleted. It keeps every subscribed
        /// handler's target object reachable.
        /// </summary>
        private ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEvent;
        
        /// <summary>
        /// Subscriber chain for ProductCategoryCommissionInfoCompleted, or null when nothing is
        /// attached.
        /// </summary>
        private ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEvent;
        
        /// <summary>
        /// Holds ProductCategoryCommissionForSynchronizingCompleted handlers as one flat multicast
        /// delegate.
        /// </summary>
        private ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEvent;
        
        /// <summary>
        /// Backing field of ProductCategoryCommissionListForCategoryCompleted. It is changed with
        /// compare-and-swap rather than under a lock.
        /// </summary>
        private ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEvent;
        
        /// <summary>
        /// Handlers of ProductCategoryCommissionElementListCompleted. The field is private, so
        /// outside code reaches it only through the event accessors.
        /// </summary>
        private ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEvent;
        
        /// <summary>
        /// Subscriber list for ProductCategoryCommissionElementListForIDCompleted. A swap replaces
        /// it in one atomic step.
        /// </summary>
        private ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEvent;
        
        /// <summary>
        /// Delegate chain for ProductCategoryCommissionSaveCompleted, kept in subscription order.
        /// </summary>
        private ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEvent;
        
        /// <summary>
        /// Backing delegate for ListProductCategoryCommissionRuleCompleted. Its accessors pass it
        /// by ref to Interlocked.CompareExchange.
        /// </summary>
        private ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEvent;
        
        /// <summary>
        /// Handlers of ProductCategoryCommissionDetailListCompleted, stored separately on each
        /// wsMain instance.
        /// </summary>
        private ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEvent;
        
        /// <summary>
        /// Subscriber list for ProductCategoryCommissionListByProductCompleted. It is null when no
        /// handler is attached.
        /// </summary>
        private ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEvent;
        
        /// <summary>
        /// Backing field of ProductCategoryCashBackPaymentTermDetailsListCompleted. It is replaced
        /// as a whole on every subscribe or unsubscribe.
        /// </summary>
        private ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEvent;
        
        /// <summary>
        /// Handlers of ProductClassProductCategoryListCompleted, as one immutable multicast
        /// delegate.
        /// </summary>
        private ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEvent;
        
        /// <summary>
        /// Subscriber chain for ProductClassProductCategoryListByNetworkIDCompleted. It accepts
        /// only delegates of that handler type.
        /// </summary>
        private ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEvent;
        
        /// <summary>
        /// Backing delegate for ProductClassListByNetworkIDCompleted. A pass that fails to swap
        /// leaves it untouched.
        /// </summary>
        private ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEvent;
        
        /// <summary>
        /// Subscriber list for ProductClassProductCategorySaveCompleted. It returns to null once
        /// the last handler is removed.
        /// </summary>
        private ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEvent;
        
        /// <remarks/>
        public event ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompleted {
            // Adds value to the subscriber list without a lock. Each pass builds a new list from a
            // snapshot and publishes it only if no other thread has written the field since the
            // snapshot was read.
            add {
                // Initial read of the field. Later passes take their starting value from the
                // result of CompareExchange instead of reading the field again.
                ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal = ReconciliationTypeListCompletedEvent;
                // Holds the snapshot that the current pass builds from. The loop test compares it
                // with what the field actually held at the swap.
                ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal2;
                // Repeats until a swap succeeds. With no concurrent writer, that happens on the
                // first pass.
                do {
                	ReconciliationTypeListCompletedEventLocal2 = ReconciliationTypeListCompletedEventLocal;
                	// Combine returns value when the snapshot is null and appends value otherwise.
                	// For example, null plus h gives h, and [h1] plus h gives [h1, h].
                	ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal3 = (ReconciliationTypeListCompletedEventHandler)System.Delegate.Combine(ReconciliationTypeListCompletedEventLocal2, value);
                	// Stores the new list only if the field still holds the snapshot, and returns
                	// whatever the field held. Suppose another thread has meanwhile stored [h2].
                	// The call returns [h2], the test fails, and the next pass combines onto [h2],
                	// ending with [h2, h].
                	ReconciliationTypeListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ReconciliationTypeListCompletedEvent, ReconciliationTypeListCompletedEventLocal3, ReconciliationTypeListCompletedEventLocal2);
                } while ((object)ReconciliationTypeListCompletedEventLocal != ReconciliationTypeListCompletedEventLocal2);
            }
            // Removes value using the same snapshot and compare-and-swap loop as add. Concurrent
            // adds and removes on this event therefore never overwrite one another.
            remove {
                ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal = ReconciliationTypeListCompletedEvent;
                ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal2;
                do {
                	ReconciliationTypeListCompletedEventLocal2 = ReconciliationTypeListCompletedEventLocal;
                	// Remove drops the last occurrence of value and returns the list unchanged if
                	// value is absent. Removing h from [h] gives null.
                	ReconciliationTypeListCompletedEventHandler ReconciliationTypeListCompletedEventLocal3 = (ReconciliationTypeListCompletedEventHandler)System.Delegate.Remove(ReconciliationTypeListCompletedEventLocal2, value);
                	// If the swap fails, the returned value becomes the next snapshot, so the
                	// removal is retried against the list as it now stands.
                	ReconciliationTypeListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ReconciliationTypeListCompletedEvent, ReconciliationTypeListCompletedEventLocal3, ReconciliationTypeListCompletedEventLocal2);
                } while ((object)ReconciliationTypeListCompletedEventLocal != ReconciliationTypeListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompleted {
            // Adding the same handler twice is not rejected. Combine appends it again, so [h]
            // becomes [h, h], and h runs twice on each raise until it is removed twice.
            add {
                ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal = ProductCategoryTangibleListByteCompletedEvent;
                ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal2;
                do {
                	ProductCategoryTangibleListByteCompletedEventLocal2 = ProductCategoryTangibleListByteCompletedEventLocal;
                	ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal3 = (ProductCategoryTangibleListByteCompletedEventHandler)System.Delegate.Combine(ProductCategoryTangibleListByteCompletedEventLocal2, value);
                	// Publishes only if the field still holds this pass's snapshot. The prior
                	// value it returns decides whether the loop runs again.
                	ProductCategoryTangibleListByteCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryTangibleListByteCompletedEvent, ProductCategoryTangibleListByteCompletedEventLocal3, ProductCategoryTangibleListByteCompletedEventLocal2);
                } while ((object)ProductCategoryTangibleListByteCompletedEventLocal != ProductCategoryTangibleListByteCompletedEventLocal2);
            }
            // If value is not in the list, Remove returns the list unchanged. CompareExchange
            // stores the same reference back and the loop exits after one pass, so unsubscribing
            // an unknown handler has no effect.
            remove {
                ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal = ProductCategoryTangibleListByteCompletedEvent;
                ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal2;
                do {
                	ProductCategoryTangibleListByteCompletedEventLocal2 = ProductCategoryTangibleListByteCompletedEventLocal;
                	ProductCategoryTangibleListByteCompletedEventHandler ProductCategoryTangibleListByteCompletedEventLocal3 = (ProductCategoryTangibleListByteCompletedEventHandler)System.Delegate.Remove(ProductCategoryTangibleListByteCompletedEventLocal2, value);
                	// Swaps atomically against the snapshot. A concurrent add that lands first
                	// makes this pass retry rather than be lost.
                	ProductCategoryTangibleListByteCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryTangibleListByteCompletedEvent, ProductCategoryTangibleListByteCompletedEventLocal3, ProductCategoryTangibleListByteCompletedEventLocal2);
                } while ((object)ProductCategoryTangibleListByteCompletedEventLocal != ProductCategoryTangibleListByteCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompleted {
            // A null value leaves the list as it is, because Combine(list, null) returns list. The
            // exchange then writes the same reference back and the loop exits.
            add {
                ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal = ProductCategoryListForSupplierCompletedEvent;
                ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal2;
                do {
                	ProductCategoryListForSupplierCompletedEventLocal2 = ProductCategoryListForSupplierCompletedEventLocal;
                	// Combine places value after the existing handlers, so handlers run in the
                	// order they were subscribed. For example, [a] plus b gives [a, b].
                	ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal3 = (ProductCategoryListForSupplierCompletedEventHandler)System.Delegate.Combine(ProductCategoryListForSupplierCompletedEventLocal2, value);
                	ProductCategoryListForSupplierCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryListForSupplierCompletedEvent, ProductCategoryListForSupplierCompletedEventLocal3, ProductCategoryListForSupplierCompletedEventLocal2);
                } while ((object)ProductCategoryListForSupplierCompletedEventLocal != ProductCategoryListForSupplierCompletedEventLocal2);
            }
            // With a list of [a, b, a], removing a drops the last a and leaves [a, b]. Remove
            // takes away the last matching run of the invocation list.
            remove {
                ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal = ProductCategoryListForSupplierCompletedEvent;
                ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal2;
                do {
                	ProductCategoryListForSupplierCompletedEventLocal2 = ProductCategoryListForSupplierCompletedEventLocal;
                	ProductCategoryListForSupplierCompletedEventHandler ProductCategoryListForSupplierCompletedEventLocal3 = (ProductCategoryListForSupplierCompletedEventHandler)System.Delegate.Remove(ProductCategoryListForSupplierCompletedEventLocal2, value);
                	ProductCategoryListForSupplierCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryListForSupplierCompletedEvent, ProductCategoryListForSupplierCompletedEventLocal3, ProductCategoryListForSupplierCompletedEventLocal2);
                } while ((object)ProductCategoryListForSupplierCompletedEventLocal != ProductCategoryListForSupplierCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategorySearchCompletedEventHandler ProductCategorySearchCompleted {
            // Race example: threads one and two both snapshot null. Thread two stores h2 first, so
            // thread one's CompareExchange returns h2, which differs from its null snapshot.
            // Thread one retries from h2 and publishes [h2, h1], and neither handler is lost.
            add {
                ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal = ProductCategorySearchCompletedEvent;
                ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal2;
                do {
                	ProductCategorySearchCompletedEventLocal2 = ProductCategorySearchCompletedEventLocal;
                	// The cast is needed because Combine returns the base Delegate type. Both
                	// operands are this handler type or null, so the result has this type too.
                	ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal3 = (ProductCategorySearchCompletedEventHandler)System.Delegate.Combine(ProductCategorySearchCompletedEventLocal2, value);
                	ProductCategorySearchCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySearchCompletedEvent, ProductCategorySearchCompletedEventLocal3, ProductCategorySearchCompletedEventLocal2);
                } while ((object)ProductCategorySearchCompletedEventLocal != ProductCategorySearchCompletedEventLocal2);
            }
            // Removing the only subscriber yields null, which returns the event to its
            // unsubscribed state.
            remove {
                ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal = ProductCategorySearchCompletedEvent;
                ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal2;
                do {
                	ProductCategorySearchCompletedEventLocal2 = ProductCategorySearchCompletedEventLocal;
                	ProductCategorySearchCompletedEventHandler ProductCategorySearchCompletedEventLocal3 = (ProductCategorySearchCompletedEventHandler)System.Delegate.Remove(ProductCategorySearchCompletedEventLocal2, value);
                	ProductCategorySearchCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySearchCompletedEvent, ProductCategorySearchCompletedEventLocal3, ProductCategorySearchCompletedEventLocal2);
                } while ((object)ProductCategorySearchCompletedEventLocal != ProductCategorySearchCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategorySaveCompletedEventHandler ProductCategorySaveCompleted {
            // The loop has no bound on passes. It ends as soon as one pass meets no concurrent
            // write to the field.
            add {
                ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal = ProductCategorySaveCompletedEvent;
                ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal2;
                do {
                	ProductCategorySaveCompletedEventLocal2 = ProductCategorySaveCompletedEventLocal;
                	// Builds a new candidate list from the snapshot. The snapshot itself is not
                	// modified, so other threads holding it are unaffected.
                	ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal3 = (ProductCategorySaveCompletedEventHandler)System.Delegate.Combine(ProductCategorySaveCompletedEventLocal2, value);
                	ProductCategorySaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySaveCompletedEvent, ProductCategorySaveCompletedEventLocal3, ProductCategorySaveCompletedEventLocal2);
                } while ((object)ProductCategorySaveCompletedEventLocal != ProductCategorySaveCompletedEventLocal2);
            }
            // Removal follows the same snapshot, rebuild and compare-and-swap steps. An add racing
            // with a remove cannot undo either one, because the losing side recomputes from the
            // newer list.
            remove {
                ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal = ProductCategorySaveCompletedEvent;
                ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal2;
                do {
                	ProductCategorySaveCompletedEventLocal2 = ProductCategorySaveCompletedEventLocal;
                	ProductCategorySaveCompletedEventHandler ProductCategorySaveCompletedEventLocal3 = (ProductCategorySaveCompletedEventHandler)System.Delegate.Remove(ProductCategorySaveCompletedEventLocal2, value);
                	ProductCategorySaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySaveCompletedEvent, ProductCategorySaveCompletedEventLocal3, ProductCategorySaveCompletedEventLocal2);
                } while ((object)ProductCategorySaveCompletedEventLocal != ProductCategorySaveCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompleted {
            // The rebuilt list is a new object and the old one is never mutated. A thread that
            // copied the field before this add keeps invoking the old list and does not see the
            // new handler on that raise.
            add {
                ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal = ProductCategorySaveAndReturnCompletedEvent;
                ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal2;
                do {
                	ProductCategorySaveAndReturnCompletedEventLocal2 = ProductCategorySaveAndReturnCompletedEventLocal;
                	ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal3 = (ProductCategorySaveAndReturnCompletedEventHandler)System.Delegate.Combine(ProductCategorySaveAndReturnCompletedEventLocal2, value);
                	ProductCategorySaveAndReturnCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySaveAndReturnCompletedEvent, ProductCategorySaveAndReturnCompletedEventLocal3, ProductCategorySaveAndReturnCompletedEventLocal2);
                } while ((object)ProductCategorySaveAndReturnCompletedEventLocal != ProductCategorySaveAndReturnCompletedEventLocal2);
            }
            // A handler removed here can still run once, on a copy of the field taken before the
            // exchange, since that copy keeps the old list.
            remove {
                ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal = ProductCategorySaveAndReturnCompletedEvent;
                ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal2;
                do {
                	ProductCategorySaveAndReturnCompletedEventLocal2 = ProductCategorySaveAndReturnCompletedEventLocal;
                	ProductCategorySaveAndReturnCompletedEventHandler ProductCategorySaveAndReturnCompletedEventLocal3 = (ProductCategorySaveAndReturnCompletedEventHandler)System.Delegate.Remove(ProductCategorySaveAndReturnCompletedEventLocal2, value);
                	ProductCategorySaveAndReturnCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategorySaveAndReturnCompletedEvent, ProductCategorySaveAndReturnCompletedEventLocal3, ProductCategorySaveAndReturnCompletedEventLocal2);
                } while ((object)ProductCategorySaveAndReturnCompletedEventLocal != ProductCategorySaveAndReturnCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompleted {
            // Local holds the latest value seen, Local2 the snapshot this pass builds from, and
            // Local3 the candidate to publish. Keeping them apart lets the while test compare what
            // the field held with what the pass assumed.
            add {
                ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal = ProductCategoryCashBackPaymentTermListCompletedEvent;
                ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermListCompletedEventLocal2 = ProductCategoryCashBackPaymentTermListCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermListCompletedEventHandler)System.Delegate.Combine(ProductCategoryCashBackPaymentTermListCompletedEventLocal2, value);
                	// Publishes Local3 only when the field equals Local2. Otherwise Local receives
                	// the newer list for the next pass.
                	ProductCategoryCashBackPaymentTermListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermListCompletedEvent, ProductCategoryCashBackPaymentTermListCompletedEventLocal3, ProductCategoryCashBackPaymentTermListCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermListCompletedEventLocal != ProductCategoryCashBackPaymentTermListCompletedEventLocal2);
            }
            // Delegate.Remove matches by target and method. A new delegate wrapping the same
            // instance method on the same object therefore unsubscribes the one added earlier.
            remove {
                ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal = ProductCategoryCashBackPaymentTermListCompletedEvent;
                ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermListCompletedEventLocal2 = ProductCategoryCashBackPaymentTermListCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermListCompletedEventHandler ProductCategoryCashBackPaymentTermListCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermListCompletedEventHandler)System.Delegate.Remove(ProductCategoryCashBackPaymentTermListCompletedEventLocal2, value);
                	ProductCategoryCashBackPaymentTermListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermListCompletedEvent, ProductCategoryCashBackPaymentTermListCompletedEventLocal3, ProductCategoryCashBackPaymentTermListCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermListCompletedEventLocal != ProductCategoryCashBackPaymentTermListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompleted {
            // Keep the delegate passed here if it is to be removed later. Remove finds only a
            // delegate equal to one already in the list.
            add {
                ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal = ProductCategoryCashBackPaymentTermSaveCompletedEvent;
                ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2 = ProductCategoryCashBackPaymentTermSaveCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermSaveCompletedEventHandler)System.Delegate.Combine(ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2, value);
                	ProductCategoryCashBackPaymentTermSaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermSaveCompletedEvent, ProductCategoryCashBackPaymentTermSaveCompletedEventLocal3, ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermSaveCompletedEventLocal != ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2);
            }
            // The while test compares references, not delegate values, to detect a concurrent
            // writer. Two lists built separately from the same handlers are equal by value yet are
            // different objects.
            remove {
                ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal = ProductCategoryCashBackPaymentTermSaveCompletedEvent;
                ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2 = ProductCategoryCashBackPaymentTermSaveCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermSaveCompletedEventHandler ProductCategoryCashBackPaymentTermSaveCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermSaveCompletedEventHandler)System.Delegate.Remove(ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2, value);
                	ProductCategoryCashBackPaymentTermSaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermSaveCompletedEvent, ProductCategoryCashBackPaymentTermSaveCompletedEventLocal3, ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermSaveCompletedEventLocal != ProductCategoryCashBackPaymentTermSaveCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompleted {
            // No pass reads the field directly after the first. Each next snapshot comes from the
            // return value of CompareExchange, which is the field's content at the moment of the
            // failed swap.
            add {
                ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal = ProductCategoryCommissionSearchCompletedEvent;
                ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal2;
                do {
                	ProductCategoryCommissionSearchCompletedEventLocal2 = ProductCategoryCommissionSearchCompletedEventLocal;
                	// Combine never alters its inputs. It returns either one operand unchanged or
                	// a fresh list.
                	ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal3 = (ProductCategoryCommissionSearchCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionSearchCompletedEventLocal2, value);
                	ProductCategoryCommissionSearchCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionSearchCompletedEvent, ProductCategoryCommissionSearchCompletedEventLocal3, ProductCategoryCommissionSearchCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionSearchCompletedEventLocal != ProductCategoryCommissionSearchCompletedEventLocal2);
            }
            // Removing from an empty event does no harm. Remove(null, value) returns null, the
            // exchange stores null over null, and the loop ends.
            remove {
                ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal = ProductCategoryCommissionSearchCompletedEvent;
                ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal2;
                do {
                	ProductCategoryCommissionSearchCompletedEventLocal2 = ProductCategoryCommissionSearchCompletedEventLocal;
                	ProductCategoryCommissionSearchCompletedEventHandler ProductCategoryCommissionSearchCompletedEventLocal3 = (ProductCategoryCommissionSearchCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionSearchCompletedEventLocal2, value);
                	ProductCategoryCommissionSearchCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionSearchCompletedEvent, ProductCategoryCommissionSearchCompletedEventLocal3, ProductCategoryCommissionSearchCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionSearchCompletedEventLocal != ProductCategoryCommissionSearchCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompleted {
            // A subscription holds a reference to the handler's target, so an object whose method
            // is added here stays reachable from this client until it is removed.
            add {
                ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal = ProductCategoryCommissionListCompletedEvent;
                ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListCompletedEventLocal2 = ProductCategoryCommissionListCompletedEventLocal;
                	ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal3 = (ProductCategoryCommissionListCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionListCompletedEventLocal2, value);
                	ProductCategoryCommissionListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListCompletedEvent, ProductCategoryCommissionListCompletedEventLocal3, ProductCategoryCommissionListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListCompletedEventLocal != ProductCategoryCommissionListCompletedEventLocal2);
            }
            // Unsubscribing drops this client's reference to the handler's target. Without it, the
            // target stays reachable for as long as this wsMain object is.
            remove {
                ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal = ProductCategoryCommissionListCompletedEvent;
                ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListCompletedEventLocal2 = ProductCategoryCommissionListCompletedEventLocal;
                	ProductCategoryCommissionListCompletedEventHandler ProductCategoryCommissionListCompletedEventLocal3 = (ProductCategoryCommissionListCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionListCompletedEventLocal2, value);
                	ProductCategoryCommissionListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListCompletedEvent, ProductCategoryCommissionListCompletedEventLocal3, ProductCategoryCommissionListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListCompletedEventLocal != ProductCategoryCommissionListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompleted {
            // Subscribing only records the handler. Nothing here calls it, and no handler runs
            // during add.
            add {
                ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal = ProductCategoryCommissionInfoCompletedEvent;
                ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal2;
                do {
                	ProductCategoryCommissionInfoCompletedEventLocal2 = ProductCategoryCommissionInfoCompletedEventLocal;
                	// With handlers subscribed in the order a, b, c, a raise calls a, b, c in that
                	// order. If b throws, c does not run on that raise.
                	ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal3 = (ProductCategoryCommissionInfoCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionInfoCompletedEventLocal2, value);
                	ProductCategoryCommissionInfoCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionInfoCompletedEvent, ProductCategoryCommissionInfoCompletedEventLocal3, ProductCategoryCommissionInfoCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionInfoCompletedEventLocal != ProductCategoryCommissionInfoCompletedEventLocal2);
            }
            // Removing b from [a, b, c] gives a new list [a, c]. The old [a, b, c] instance stays
            // intact for any reader still holding it.
            remove {
                ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal = ProductCategoryCommissionInfoCompletedEvent;
                ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal2;
                do {
                	ProductCategoryCommissionInfoCompletedEventLocal2 = ProductCategoryCommissionInfoCompletedEventLocal;
                	ProductCategoryCommissionInfoCompletedEventHandler ProductCategoryCommissionInfoCompletedEventLocal3 = (ProductCategoryCommissionInfoCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionInfoCompletedEventLocal2, value);
                	ProductCategoryCommissionInfoCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionInfoCompletedEvent, ProductCategoryCommissionInfoCompletedEventLocal3, ProductCategoryCommissionInfoCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionInfoCompletedEventLocal != ProductCategoryCommissionInfoCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompleted {
            // Combining with a multicast value flattens it. Adding [x, y] to [a] yields [a, x, y],
            // not a nested list.
            add {
                ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal = ProductCategoryCommissionForSynchronizingCompletedEvent;
                ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal2;
                do {
                	ProductCategoryCommissionForSynchronizingCompletedEventLocal2 = ProductCategoryCommissionForSynchronizingCompletedEventLocal;
                	ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal3 = (ProductCategoryCommissionForSynchronizingCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionForSynchronizingCompletedEventLocal2, value);
                	ProductCategoryCommissionForSynchronizingCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionForSynchronizingCompletedEvent, ProductCategoryCommissionForSynchronizingCompletedEventLocal3, ProductCategoryCommissionForSynchronizingCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionForSynchronizingCompletedEventLocal != ProductCategoryCommissionForSynchronizingCompletedEventLocal2);
            }
            // Remove can take a multicast value too. Removing [x, y] from [a, x, y] leaves [a],
            // but removing [y, x] leaves the list unchanged because the run must match in order.
            remove {
                ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal = ProductCategoryCommissionForSynchronizingCompletedEvent;
                ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal2;
                do {
                	ProductCategoryCommissionForSynchronizingCompletedEventLocal2 = ProductCategoryCommissionForSynchronizingCompletedEventLocal;
                	ProductCategoryCommissionForSynchronizingCompletedEventHandler ProductCategoryCommissionForSynchronizingCompletedEventLocal3 = (ProductCategoryCommissionForSynchronizingCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionForSynchronizingCompletedEventLocal2, value);
                	ProductCategoryCommissionForSynchronizingCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionForSynchronizingCompletedEvent, ProductCategoryCommissionForSynchronizingCompletedEventLocal3, ProductCategoryCommissionForSynchronizingCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionForSynchronizingCompletedEventLocal != ProductCategoryCommissionForSynchronizingCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompleted {
            // No lock object is involved, so these accessors cannot deadlock with locks a caller
            // holds, and a subscriber never blocks another thread.
            add {
                ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal = ProductCategoryCommissionListForCategoryCompletedEvent;
                ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListForCategoryCompletedEventLocal2 = ProductCategoryCommissionListForCategoryCompletedEventLocal;
                	// Produces the candidate for this pass only. If the swap fails, this candidate
                	// is discarded and rebuilt from the newer list.
                	ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal3 = (ProductCategoryCommissionListForCategoryCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionListForCategoryCompletedEventLocal2, value);
                	ProductCategoryCommissionListForCategoryCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListForCategoryCompletedEvent, ProductCategoryCommissionListForCategoryCompletedEventLocal3, ProductCategoryCommissionListForCategoryCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListForCategoryCompletedEventLocal != ProductCategoryCommissionListForCategoryCompletedEventLocal2);
            }
            // Contention costs only extra passes. Each failed pass discards its candidate and
            // rebuilds from the value the swap returned.
            remove {
                ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal = ProductCategoryCommissionListForCategoryCompletedEvent;
                ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListForCategoryCompletedEventLocal2 = ProductCategoryCommissionListForCategoryCompletedEventLocal;
                	ProductCategoryCommissionListForCategoryCompletedEventHandler ProductCategoryCommissionListForCategoryCompletedEventLocal3 = (ProductCategoryCommissionListForCategoryCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionListForCategoryCompletedEventLocal2, value);
                	ProductCategoryCommissionListForCategoryCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListForCategoryCompletedEvent, ProductCategoryCommissionListForCategoryCompletedEventLocal3, ProductCategoryCommissionListForCategoryCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListForCategoryCompletedEventLocal != ProductCategoryCommissionListForCategoryCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompleted {
            // The event is public but its field is private. Outside code can therefore only add or
            // remove handlers through these accessors, and can neither clear the list nor raise
            // the event.
            add {
                ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal = ProductCategoryCommissionElementListCompletedEvent;
                ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionElementListCompletedEventLocal2 = ProductCategoryCommissionElementListCompletedEventLocal;
                	ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal3 = (ProductCategoryCommissionElementListCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionElementListCompletedEventLocal2, value);
                	ProductCategoryCommissionElementListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionElementListCompletedEvent, ProductCategoryCommissionElementListCompletedEventLocal3, ProductCategoryCommissionElementListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionElementListCompletedEventLocal != ProductCategoryCommissionElementListCompletedEventLocal2);
            }
            // A handler added twice loses one copy per remove. The second copy keeps running until
            // a second remove.
            remove {
                ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal = ProductCategoryCommissionElementListCompletedEvent;
                ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionElementListCompletedEventLocal2 = ProductCategoryCommissionElementListCompletedEventLocal;
                	ProductCategoryCommissionElementListCompletedEventHandler ProductCategoryCommissionElementListCompletedEventLocal3 = (ProductCategoryCommissionElementListCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionElementListCompletedEventLocal2, value);
                	ProductCategoryCommissionElementListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionElementListCompletedEvent, ProductCategoryCommissionElementListCompletedEventLocal3, ProductCategoryCommissionElementListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionElementListCompletedEventLocal != ProductCategoryCommissionElementListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompleted {
            // Handlers added here are called on whatever thread raises the event. The accessors
            // themselves neither choose nor record a thread.
            add {
                ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal = ProductCategoryCommissionElementListForIDCompletedEvent;
                ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal2;
                do {
                	ProductCategoryCommissionElementListForIDCompletedEventLocal2 = ProductCategoryCommissionElementListForIDCompletedEventLocal;
                	ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal3 = (ProductCategoryCommissionElementListForIDCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionElementListForIDCompletedEventLocal2, value);
                	ProductCategoryCommissionElementListForIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionElementListForIDCompletedEvent, ProductCategoryCommissionElementListForIDCompletedEventLocal3, ProductCategoryCommissionElementListForIDCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionElementListForIDCompletedEventLocal != ProductCategoryCommissionElementListForIDCompletedEventLocal2);
            }
            // A handler may remove itself while it is running. The list being invoked is a
            // separate immutable object, so the removal does not change the rest of that raise.
            remove {
                ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal = ProductCategoryCommissionElementListForIDCompletedEvent;
                ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal2;
                do {
                	ProductCategoryCommissionElementListForIDCompletedEventLocal2 = ProductCategoryCommissionElementListForIDCompletedEventLocal;
                	ProductCategoryCommissionElementListForIDCompletedEventHandler ProductCategoryCommissionElementListForIDCompletedEventLocal3 = (ProductCategoryCommissionElementListForIDCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionElementListForIDCompletedEventLocal2, value);
                	ProductCategoryCommissionElementListForIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionElementListForIDCompletedEvent, ProductCategoryCommissionElementListForIDCompletedEventLocal3, ProductCategoryCommissionElementListForIDCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionElementListForIDCompletedEventLocal != ProductCategoryCommissionElementListForIDCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompleted {
            // The field may change between the Combine and the CompareExchange. The swap checks
            // for that, so the candidate is published only if it was built from the field's
            // current value.
            add {
                ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal = ProductCategoryCommissionSaveCompletedEvent;
                ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal2;
                do {
                	ProductCategoryCommissionSaveCompletedEventLocal2 = ProductCategoryCommissionSaveCompletedEventLocal;
                	ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal3 = (ProductCategoryCommissionSaveCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionSaveCompletedEventLocal2, value);
                	ProductCategoryCommissionSaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionSaveCompletedEvent, ProductCategoryCommissionSaveCompletedEventLocal3, ProductCategoryCommissionSaveCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionSaveCompletedEventLocal != ProductCategoryCommissionSaveCompletedEventLocal2);
            }
            // Remove keeps the order of the remaining handlers. For example, [a, b, c] minus a
            // becomes [b, c], still in subscription order.
            remove {
                ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal = ProductCategoryCommissionSaveCompletedEvent;
                ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal2;
                do {
                	ProductCategoryCommissionSaveCompletedEventLocal2 = ProductCategoryCommissionSaveCompletedEventLocal;
                	ProductCategoryCommissionSaveCompletedEventHandler ProductCategoryCommissionSaveCompletedEventLocal3 = (ProductCategoryCommissionSaveCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionSaveCompletedEventLocal2, value);
                	ProductCategoryCommissionSaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionSaveCompletedEvent, ProductCategoryCommissionSaveCompletedEventLocal3, ProductCategoryCommissionSaveCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionSaveCompletedEventLocal != ProductCategoryCommissionSaveCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompleted {
            // Passing the field by ref makes the swap act on the shared storage that every thread
            // reads, not on a copy.
            add {
                ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal = ListProductCategoryCommissionRuleCompletedEvent;
                ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal2;
                do {
                	ListProductCategoryCommissionRuleCompletedEventLocal2 = ListProductCategoryCommissionRuleCompletedEventLocal;
                	ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal3 = (ListProductCategoryCommissionRuleCompletedEventHandler)System.Delegate.Combine(ListProductCategoryCommissionRuleCompletedEventLocal2, value);
                	// Interlocked.CompareExchange is atomic. No other write to the field can fall
                	// between its comparison and its store.
                	ListProductCategoryCommissionRuleCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ListProductCategoryCommissionRuleCompletedEvent, ListProductCategoryCommissionRuleCompletedEventLocal3, ListProductCategoryCommissionRuleCompletedEventLocal2);
                } while ((object)ListProductCategoryCommissionRuleCompletedEventLocal != ListProductCategoryCommissionRuleCompletedEventLocal2);
            }
            // Interlocked operations act as a full memory fence. A list published here is visible
            // to threads that read the field afterwards.
            remove {
                ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal = ListProductCategoryCommissionRuleCompletedEvent;
                ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal2;
                do {
                	ListProductCategoryCommissionRuleCompletedEventLocal2 = ListProductCategoryCommissionRuleCompletedEventLocal;
                	ListProductCategoryCommissionRuleCompletedEventHandler ListProductCategoryCommissionRuleCompletedEventLocal3 = (ListProductCategoryCommissionRuleCompletedEventHandler)System.Delegate.Remove(ListProductCategoryCommissionRuleCompletedEventLocal2, value);
                	ListProductCategoryCommissionRuleCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ListProductCategoryCommissionRuleCompletedEvent, ListProductCategoryCommissionRuleCompletedEventLocal3, ListProductCategoryCommissionRuleCompletedEventLocal2);
                } while ((object)ListProductCategoryCommissionRuleCompletedEventLocal != ListProductCategoryCommissionRuleCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompleted {
            // Subscribers attached here are kept on this wsMain instance. Each client object has
            // its own independent set of handlers for this event.
            add {
                ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal = ProductCategoryCommissionDetailListCompletedEvent;
                ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionDetailListCompletedEventLocal2 = ProductCategoryCommissionDetailListCompletedEventLocal;
                	ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal3 = (ProductCategoryCommissionDetailListCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionDetailListCompletedEventLocal2, value);
                	ProductCategoryCommissionDetailListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionDetailListCompletedEvent, ProductCategoryCommissionDetailListCompletedEventLocal3, ProductCategoryCommissionDetailListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionDetailListCompletedEventLocal != ProductCategoryCommissionDetailListCompletedEventLocal2);
            }
            // Unsubscribing on one wsMain instance leaves handlers on any other instance
            // untouched, since each instance owns its own field.
            remove {
                ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal = ProductCategoryCommissionDetailListCompletedEvent;
                ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal2;
                do {
                	ProductCategoryCommissionDetailListCompletedEventLocal2 = ProductCategoryCommissionDetailListCompletedEventLocal;
                	ProductCategoryCommissionDetailListCompletedEventHandler ProductCategoryCommissionDetailListCompletedEventLocal3 = (ProductCategoryCommissionDetailListCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionDetailListCompletedEventLocal2, value);
                	ProductCategoryCommissionDetailListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionDetailListCompletedEvent, ProductCategoryCommissionDetailListCompletedEventLocal3, ProductCategoryCommissionDetailListCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionDetailListCompletedEventLocal != ProductCategoryCommissionDetailListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompleted {
            // Starting from an empty event and adding h: the snapshot is null and Combine(null, h)
            // gives h. CompareExchange finds null, stores h and returns null, and the test null ==
            // null ends the loop.
            add {
                ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal = ProductCategoryCommissionListByProductCompletedEvent;
                ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListByProductCompletedEventLocal2 = ProductCategoryCommissionListByProductCompletedEventLocal;
                	ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal3 = (ProductCategoryCommissionListByProductCompletedEventHandler)System.Delegate.Combine(ProductCategoryCommissionListByProductCompletedEventLocal2, value);
                	ProductCategoryCommissionListByProductCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListByProductCompletedEvent, ProductCategoryCommissionListByProductCompletedEventLocal3, ProductCategoryCommissionListByProductCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListByProductCompletedEventLocal != ProductCategoryCommissionListByProductCompletedEventLocal2);
            }
            // Starting from [h] and removing h: the snapshot is [h] and Remove gives null. The
            // swap stores null and returns [h], which matches the snapshot, so one pass suffices.
            remove {
                ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal = ProductCategoryCommissionListByProductCompletedEvent;
                ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal2;
                do {
                	ProductCategoryCommissionListByProductCompletedEventLocal2 = ProductCategoryCommissionListByProductCompletedEventLocal;
                	ProductCategoryCommissionListByProductCompletedEventHandler ProductCategoryCommissionListByProductCompletedEventLocal3 = (ProductCategoryCommissionListByProductCompletedEventHandler)System.Delegate.Remove(ProductCategoryCommissionListByProductCompletedEventLocal2, value);
                	ProductCategoryCommissionListByProductCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCommissionListByProductCompletedEvent, ProductCategoryCommissionListByProductCompletedEventLocal3, ProductCategoryCommissionListByProductCompletedEventLocal2);
                } while ((object)ProductCategoryCommissionListByProductCompletedEventLocal != ProductCategoryCommissionListByProductCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompleted {
            // The scheme is written out separately for each event. A change to how subscriptions
            // are stored has to be made to every accessor pair alike.
            add {
                ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal = ProductCategoryCashBackPaymentTermDetailsListCompletedEvent;
                ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2 = ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler)System.Delegate.Combine(ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2, value);
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermDetailsListCompletedEvent, ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal3, ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal != ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2);
            }
            // The remove accessor mirrors add line for line and differs only in calling
            // Delegate.Remove. Keep the two in step when editing either.
            remove {
                ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal = ProductCategoryCashBackPaymentTermDetailsListCompletedEvent;
                ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2;
                do {
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2 = ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal;
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal3 = (ProductCategoryCashBackPaymentTermDetailsListCompletedEventHandler)System.Delegate.Remove(ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2, value);
                	ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductCategoryCashBackPaymentTermDetailsListCompletedEvent, ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal3, ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2);
                } while ((object)ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal != ProductCategoryCashBackPaymentTermDetailsListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompleted {
            // Subscribing from within a handler of this same event is allowed. The new handler
            // goes into a fresh list, and the list being invoked does not change.
            add {
                ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal = ProductClassProductCategoryListCompletedEvent;
                ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal2;
                do {
                	ProductClassProductCategoryListCompletedEventLocal2 = ProductClassProductCategoryListCompletedEventLocal;
                	ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal3 = (ProductClassProductCategoryListCompletedEventHandler)System.Delegate.Combine(ProductClassProductCategoryListCompletedEventLocal2, value);
                	ProductClassProductCategoryListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategoryListCompletedEvent, ProductClassProductCategoryListCompletedEventLocal3, ProductClassProductCategoryListCompletedEventLocal2);
                } while ((object)ProductClassProductCategoryListCompletedEventLocal != ProductClassProductCategoryListCompletedEventLocal2);
            }
            // Suppose the field is [a] while one thread removes a and another adds b. Whichever
            // swaps first wins, and the other sees a changed field and recomputes. The result is
            // [b] either way.
            remove {
                ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal = ProductClassProductCategoryListCompletedEvent;
                ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal2;
                do {
                	ProductClassProductCategoryListCompletedEventLocal2 = ProductClassProductCategoryListCompletedEventLocal;
                	ProductClassProductCategoryListCompletedEventHandler ProductClassProductCategoryListCompletedEventLocal3 = (ProductClassProductCategoryListCompletedEventHandler)System.Delegate.Remove(ProductClassProductCategoryListCompletedEventLocal2, value);
                	ProductClassProductCategoryListCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategoryListCompletedEvent, ProductClassProductCategoryListCompletedEventLocal3, ProductClassProductCategoryListCompletedEventLocal2);
                } while ((object)ProductClassProductCategoryListCompletedEventLocal != ProductClassProductCategoryListCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompleted {
            // Only a delegate of this handler type can be added, since value has that type.
            // Combine would throw on delegates of mismatched types.
            add {
                ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal = ProductClassProductCategoryListByNetworkIDCompletedEvent;
                ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal2;
                do {
                	ProductClassProductCategoryListByNetworkIDCompletedEventLocal2 = ProductClassProductCategoryListByNetworkIDCompletedEventLocal;
                	ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal3 = (ProductClassProductCategoryListByNetworkIDCompletedEventHandler)System.Delegate.Combine(ProductClassProductCategoryListByNetworkIDCompletedEventLocal2, value);
                	ProductClassProductCategoryListByNetworkIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategoryListByNetworkIDCompletedEvent, ProductClassProductCategoryListByNetworkIDCompletedEventLocal3, ProductClassProductCategoryListByNetworkIDCompletedEventLocal2);
                } while ((object)ProductClassProductCategoryListByNetworkIDCompletedEventLocal != ProductClassProductCategoryListByNetworkIDCompletedEventLocal2);
            }
            // Removing a delegate of the right type that was never added here, for instance one
            // added to a different event, leaves this list unchanged.
            remove {
                ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal = ProductClassProductCategoryListByNetworkIDCompletedEvent;
                ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal2;
                do {
                	ProductClassProductCategoryListByNetworkIDCompletedEventLocal2 = ProductClassProductCategoryListByNetworkIDCompletedEventLocal;
                	ProductClassProductCategoryListByNetworkIDCompletedEventHandler ProductClassProductCategoryListByNetworkIDCompletedEventLocal3 = (ProductClassProductCategoryListByNetworkIDCompletedEventHandler)System.Delegate.Remove(ProductClassProductCategoryListByNetworkIDCompletedEventLocal2, value);
                	// On success the swap returns Local2 itself, which is what the reference test
                	// checks before leaving the loop.
                	ProductClassProductCategoryListByNetworkIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategoryListByNetworkIDCompletedEvent, ProductClassProductCategoryListByNetworkIDCompletedEventLocal3, ProductClassProductCategoryListByNetworkIDCompletedEventLocal2);
                } while ((object)ProductClassProductCategoryListByNetworkIDCompletedEventLocal != ProductClassProductCategoryListByNetworkIDCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompleted {
            // A failed pass leaves no trace. The candidate built by Combine is dropped and the
            // field keeps the value another thread wrote.
            add {
                ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal = ProductClassListByNetworkIDCompletedEvent;
                ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal2;
                do {
                	ProductClassListByNetworkIDCompletedEventLocal2 = ProductClassListByNetworkIDCompletedEventLocal;
                	ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal3 = (ProductClassListByNetworkIDCompletedEventHandler)System.Delegate.Combine(ProductClassListByNetworkIDCompletedEventLocal2, value);
                	ProductClassListByNetworkIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassListByNetworkIDCompletedEvent, ProductClassListByNetworkIDCompletedEventLocal3, ProductClassListByNetworkIDCompletedEventLocal2);
                } while ((object)ProductClassListByNetworkIDCompletedEventLocal != ProductClassListByNetworkIDCompletedEventLocal2);
            }
            // The exit test uses the value returned by the swap, not a second read of the field. A
            // write that lands just after a successful swap therefore cannot make this remove
            // repeat.
            remove {
                ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal = ProductClassListByNetworkIDCompletedEvent;
                ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal2;
                do {
                	ProductClassListByNetworkIDCompletedEventLocal2 = ProductClassListByNetworkIDCompletedEventLocal;
                	ProductClassListByNetworkIDCompletedEventHandler ProductClassListByNetworkIDCompletedEventLocal3 = (ProductClassListByNetworkIDCompletedEventHandler)System.Delegate.Remove(ProductClassListByNetworkIDCompletedEventLocal2, value);
                	ProductClassListByNetworkIDCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassListByNetworkIDCompletedEvent, ProductClassListByNetworkIDCompletedEventLocal3, ProductClassListByNetworkIDCompletedEventLocal2);
                } while ((object)ProductClassListByNetworkIDCompletedEventLocal != ProductClassListByNetworkIDCompletedEventLocal2);
            }
        }

        /// <remarks/>
        public event ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompleted {
            // The field starts as null, so the first add stores value itself rather than a longer
            // list, and later adds append after it.
            add {
                ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal = ProductClassProductCategorySaveCompletedEvent;
                ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal2;
                do {
                	ProductClassProductCategorySaveCompletedEventLocal2 = ProductClassProductCategorySaveCompletedEventLocal;
                	// Appends value to this pass's snapshot. A null value returns the snapshot
                	// unchanged.
                	ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal3 = (ProductClassProductCategorySaveCompletedEventHandler)System.Delegate.Combine(ProductClassProductCategorySaveCompletedEventLocal2, value);
                	ProductClassProductCategorySaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategorySaveCompletedEvent, ProductClassProductCategorySaveCompletedEventLocal3, ProductClassProductCategorySaveCompletedEventLocal2);
                } while ((object)ProductClassProductCategorySaveCompletedEventLocal != ProductClassProductCategorySaveCompletedEventLocal2);
            }
            // After the last handler is removed, the field returns to null, the same state as a
            // wsMain that never had a subscriber for this event.
            remove {
                ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal = ProductClassProductCategorySaveCompletedEvent;
                ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal2;
                do {
                	ProductClassProductCategorySaveCompletedEventLocal2 = ProductClassProductCategorySaveCompletedEventLocal;
                	ProductClassProductCategorySaveCompletedEventHandler ProductClassProductCategorySaveCompletedEventLocal3 = (ProductClassProductCategorySaveCompletedEventHandler)System.Delegate.Remove(ProductClassProductCategorySaveCompletedEventLocal2, value);
                	// If another thread changed the field since the snapshot, this returns that
                	// newer list and the removal is computed again from it.
                	ProductClassProductCategorySaveCompletedEventLocal = System.Threading.Interlocked.CompareExchange(ref ProductClassProductCategorySaveCompletedEvent, ProductClassProductCategorySaveCompletedEventLocal3, ProductClassProductCategorySaveCompletedEventLocal2);
                } while ((object)ProductClassProductCategorySaveCompletedEventLocal != ProductClassProductCategorySaveCompletedEventLocal2);
            }
        }
    }
}
