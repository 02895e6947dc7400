/*
 * Declares the completion events that this SOAP client proxy exposes, one per web-service
 * operation, each backed by a private delegate field and explicit add and remove accessors.
 * Subscribing merges the handler into that field's invocation list with Delegate.Combine, and
 * unsubscribing takes it out with Delegate.Remove, writing the result back to the same field. The
 * fields are the only state, and each event's accessors touch only its own field, so subscriptions
 * to one operation never affect another. No handler is invoked here: the fields only record who is
 * subscribed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the full invocation list for GRNDetailProductSearchCompleted. It starts as null
        /// and is null again whenever the last handler is removed, so any code that reads this
        /// field to raise the event must test it for null before invoking it.
        /// </summary>
        private GRNDetailProductSearchCompletedEventHandler GRNDetailProductSearchCompletedEvent;
        
        /// <summary>
        /// Each private field here pairs with exactly one public event below and is written only by
        /// that event's two accessors in this file. Renaming a field means changing both the add
        /// and the remove line that assign it.
        /// </summary>
        private GetNotRemovableQtyForDeallocateCompletedEventHandler GetNotRemovableQtyForDeallocateCompletedEvent;
        
        private CheckIsRemovableForDeallocationCompletedEventHandler CheckIsRemovableForDeallocationCompletedEvent;
        
        private GetGRNReportCompletedEventHandler GetGRNReportCompletedEvent;
        
        private GetStockWriteOffReportDetailsCompletedEventHandler GetStockWriteOffReportDetailsCompletedEvent;
        
        private GetGRNSupplierInvoiceCompletedEventHandler GetGRNSupplierInvoiceCompletedEvent;
        
        /// <summary>
        /// DespatchlistForGRN and DespatchProductListforGRN each have their own field and delegate
        /// type, so a handler registered for one operation's completion is never called for the
        /// other.
        /// </summary>
        private DespatchlistForGRNCompletedEventHandler DespatchlistForGRNCompletedEvent;
        
        private DespatchProductListforGRNCompletedEventHandler DespatchProductListforGRNCompletedEvent;
        
        private InternalGRNSaveCompletedEventHandler InternalGRNSaveCompletedEvent;
        
        private DespatchReceivedproductListCompletedEventHandler DespatchReceivedproductListCompletedEvent;
        
        private OutstandingDeliveriesSearchCompletedEventHandler OutstandingDeliveriesSearchCompletedEvent;
        
        private GRNOutstandingCheckCompletedEventHandler GRNOutstandingCheckCompletedEvent;
        
        /// <summary>
        /// The fields keep their delegate types, not a shared base type, so each stored list can
        /// only contain handlers whose signature matches that operation's completion arguments.
        /// </summary>
        private TrackableItemListForIDListCompletedEventHandler TrackableItemListForIDListCompletedEvent;
        
        private PickTrackableItemCompletedEventHandler PickTrackableItemCompletedEvent;
        
        private TrackableItemListForGRNCompletedEventHandler TrackableItemListForGRNCompletedEvent;
        
        private TrackableNumberListCompletedEventHandler TrackableNumberListCompletedEvent;
        
        /// <summary>
        /// This field is kept apart from TrackableNumberListCompletedEvent above. Subscribing to
        /// TrackableNumberList1Completed fills only this field, so handlers on the two events never
        /// see each other's completions.
        /// </summary>
        private TrackableNumberList1CompletedEventHandler TrackableNumberList1CompletedEvent;
        
        private TrackableNumberListForNoCompletedEventHandler TrackableNumberListForNoCompletedEvent;
        
        private ListTrackableNumberforEditCompletedEventHandler ListTrackableNumberforEditCompletedEvent;
        
        private TrackableNumberEditCompletedEventHandler TrackableNumberEditCompletedEvent;
        
        private TrackableNumberUpdateCompletedEventHandler TrackableNumberUpdateCompletedEvent;
        
        private CheckTrackableNumberCompletedEventHandler CheckTrackableNumberCompletedEvent;
        
        private IsTrackableNumberExistCompletedEventHandler IsTrackableNumberExistCompletedEvent;
        
        /// <summary>
        /// The three validation-for-file-import fields (plain, 1 and WithSave) are separate lists
        /// with separate delegate types. A handler attached to one of these events is not called
        /// when another of them completes.
        /// </summary>
        private TrackableNumberValidationForGRNFileImportCompletedEventHandler TrackableNumberValidationForGRNFileImportCompletedEvent;
        
        private TrackableNumberValidationForGRNFileImport1CompletedEventHandler TrackableNumberValidationForGRNFileImport1CompletedEvent;
        
        private TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent;
        
        /// <summary>
        /// Explicit accessors replace the default field-like event so that the storage is the named
        /// private field above. Outside code can only add or remove handlers; it cannot read or
        /// overwrite the list.
        /// </summary>
        public event GRNDetailProductSearchCompletedEventHandler GRNDetailProductSearchCompleted {
            add {
                // Delegate.Combine returns a new Delegate that must be cast back to the handler
                // type before being stored. Example: with the field null, adding h1 stores h1
                // itself; adding h2 then stores a list [h1, h2], which runs h1 first and then h2.
                this.GRNDetailProductSearchCompletedEvent = ((GRNDetailProductSearchCompletedEventHandler)(System.Delegate.Combine(this.GRNDetailProductSearchCompletedEvent, value)));
            }
            remove {
                // Delegate.Remove takes out the last occurrence of the given handler. Example:
                // with [h1, h2, h1], removing h1 leaves [h1, h2]. Removing the only handler stores
                // null, and removing a handler that was never added leaves the field unchanged.
                this.GRNDetailProductSearchCompletedEvent = ((GRNDetailProductSearchCompletedEventHandler)(System.Delegate.Remove(this.GRNDetailProductSearchCompletedEvent, value)));
            }
        }
        
        public event GetNotRemovableQtyForDeallocateCompletedEventHandler GetNotRemovableQtyForDeallocateCompleted {
            add {
                // The same handler added twice appears twice in the list and is invoked twice per
                // completion. It must be removed twice before it stops running.
                this.GetNotRemovableQtyForDeallocateCompletedEvent = ((GetNotRemovableQtyForDeallocateCompletedEventHandler)(System.Delegate.Combine(this.GetNotRemovableQtyForDeallocateCompletedEvent, value)));
            }
            remove {
                // Passing null here makes Delegate.Remove return the current list unchanged, so
                // unsubscribing null has no effect and does not throw.
                this.GetNotRemovableQtyForDeallocateCompletedEvent = ((GetNotRemovableQtyForDeallocateCompletedEventHandler)(System.Delegate.Remove(this.GetNotRemovableQtyForDeallocateCompletedEvent, value)));
            }
        }
        
        public event CheckIsRemovableForDeallocationCompletedEventHandler CheckIsRemovableForDeallocationCompleted {
            add {
                // Delegate.Combine with a null value returns the existing list unchanged, so
                // subscribing null leaves the field as it was.
                this.CheckIsRemovableForDeallocationCompletedEvent = ((CheckIsRemovableForDeallocationCompletedEventHandler)(System.Delegate.Combine(this.CheckIsRemovableForDeallocationCompletedEvent, value)));
            }
            remove {
                // Delegates are immutable, so each accessor builds a new list and reassigns the
                // field. A copy of the list taken before this line keeps all of its old handlers,
                // including the one being removed.
                this.CheckIsRemovableForDeallocationCompletedEvent = ((CheckIsRemovableForDeallocationCompletedEventHandler)(System.Delegate.Remove(this.CheckIsRemovableForDeallocationCompletedEvent, value)));
            }
        }
        
        public event GetGRNReportCompletedEventHandler GetGRNReportCompleted {
            add {
                // When the field is null, Combine returns the value itself rather than wrapping
                // it. The stored delegate then equals the single subscribed handler.
                this.GetGRNReportCompletedEvent = ((GetGRNReportCompletedEventHandler)(System.Delegate.Combine(this.GetGRNReportCompletedEvent, value)));
            }
            remove {
                this.GetGRNReportCompletedEvent = ((GetGRNReportCompletedEventHandler)(System.Delegate.Remove(this.GetGRNReportCompletedEvent, value)));
            }
        }
        
        public event GetStockWriteOffReportDetailsCompletedEventHandler GetStockWriteOffReportDetailsCompleted {
            add {
                // The cast cannot fail at run time. Both arguments are typed as
                // GetStockWriteOffReportDetailsCompletedEventHandler, and Combine of two delegates
                // of one type yields that type.
                this.GetStockWriteOffReportDetailsCompletedEvent = ((GetStockWriteOffReportDetailsCompletedEventHandler)(System.Delegate.Combine(this.GetStockWriteOffReportDetailsCompletedEvent, value)));
            }
            remove {
                this.GetStockWriteOffReportDetailsCompletedEvent = ((GetStockWriteOffReportDetailsCompletedEventHandler)(System.Delegate.Remove(this.GetStockWriteOffReportDetailsCompletedEvent, value)));
            }
        }
        
        public event GetGRNSupplierInvoiceCompletedEventHandler GetGRNSupplierInvoiceCompleted {
            add {
                this.GetGRNSupplierInvoiceCompletedEvent = ((GetGRNSupplierInvoiceCompletedEventHandler)(System.Delegate.Combine(this.GetGRNSupplierInvoiceCompletedEvent, value)));
            }
            remove {
                this.GetGRNSupplierInvoiceCompletedEvent = ((GetGRNSupplierInvoiceCompletedEventHandler)(System.Delegate.Remove(this.GetGRNSupplierInvoiceCompletedEvent, value)));
            }
        }
        
        public event DespatchlistForGRNCompletedEventHandler DespatchlistForGRNCompleted {
            add {
                // If value is itself a multicast list [a, b], Combine appends both in order. For
                // example, [x] plus [a, b] becomes [x, a, b].
                this.DespatchlistForGRNCompletedEvent = ((DespatchlistForGRNCompletedEventHandler)(System.Delegate.Combine(this.DespatchlistForGRNCompletedEvent, value)));
            }
            remove {
                // Removing a multicast value [a, b] takes out that exact contiguous run. From [x,
                // a, b] it leaves [x], but from [a, x, b] nothing matches and the list is
                // unchanged.
                this.DespatchlistForGRNCompletedEvent = ((DespatchlistForGRNCompletedEventHandler)(System.Delegate.Remove(this.DespatchlistForGRNCompletedEvent, value)));
            }
        }
        
        public event DespatchProductListforGRNCompletedEventHandler DespatchProductListforGRNCompleted {
            add {
                this.DespatchProductListforGRNCompletedEvent = ((DespatchProductListforGRNCompletedEventHandler)(System.Delegate.Combine(this.DespatchProductListforGRNCompletedEvent, value)));
            }
            remove {
                this.DespatchProductListforGRNCompletedEvent = ((DespatchProductListforGRNCompletedEventHandler)(System.Delegate.Remove(this.DespatchProductListforGRNCompletedEvent, value)));
            }
        }
        
        public event InternalGRNSaveCompletedEventHandler InternalGRNSaveCompleted {
            add {
                // The order of subscription is the order of invocation. A handler that must see
                // InternalGRNSave completions before another one has to be added first.
                this.InternalGRNSaveCompletedEvent = ((InternalGRNSaveCompletedEventHandler)(System.Delegate.Combine(this.InternalGRNSaveCompletedEvent, value)));
            }
            remove {
                this.InternalGRNSaveCompletedEvent = ((InternalGRNSaveCompletedEventHandler)(System.Delegate.Remove(this.InternalGRNSaveCompletedEvent, value)));
            }
        }
        
        public event DespatchReceivedproductListCompletedEventHandler DespatchReceivedproductListCompleted {
            add {
                this.DespatchReceivedproductListCompletedEvent = ((DespatchReceivedproductListCompletedEventHandler)(System.Delegate.Combine(this.DespatchReceivedproductListCompletedEvent, value)));
            }
            remove {
                this.DespatchReceivedproductListCompletedEvent = ((DespatchReceivedproductListCompletedEventHandler)(System.Delegate.Remove(this.DespatchReceivedproductListCompletedEvent, value)));
            }
        }
        
        public event OutstandingDeliveriesSearchCompletedEventHandler OutstandingDeliveriesSearchCompleted {
            add {
                // Removal compares handlers by target object and method. A new delegate built from
                // the same instance method on the same object therefore removes an earlier
                // subscription, even though it is not the same delegate object.
                this.OutstandingDeliveriesSearchCompletedEvent = ((OutstandingDeliveriesSearchCompletedEventHandler)(System.Delegate.Combine(this.OutstandingDeliveriesSearchCompletedEvent, value)));
            }
            remove {
                this.OutstandingDeliveriesSearchCompletedEvent = ((OutstandingDeliveriesSearchCompletedEventHandler)(System.Delegate.Remove(this.OutstandingDeliveriesSearchCompletedEvent, value)));
            }
        }
        
        public event GRNOutstandingCheckCompletedEventHandler GRNOutstandingCheckCompleted {
            add {
                // Each call to add replaces the field with a longer list. The list grows by one
                // entry per subscription and is never trimmed except through remove.
                this.GRNOutstandingCheckCompletedEvent = ((GRNOutstandingCheckCompletedEventHandler)(System.Delegate.Combine(this.GRNOutstandingCheckCompletedEvent, value)));
            }
            remove {
                this.GRNOutstandingCheckCompletedEvent = ((GRNOutstandingCheckCompletedEventHandler)(System.Delegate.Remove(this.GRNOutstandingCheckCompletedEvent, value)));
            }
        }
        
        public event TrackableItemListForIDListCompletedEventHandler TrackableItemListForIDListCompleted {
            add {
                this.TrackableItemListForIDListCompletedEvent = ((TrackableItemListForIDListCompletedEventHandler)(System.Delegate.Combine(this.TrackableItemListForIDListCompletedEvent, value)));
            }
            remove {
                this.TrackableItemListForIDListCompletedEvent = ((TrackableItemListForIDListCompletedEventHandler)(System.Delegate.Remove(this.TrackableItemListForIDListCompletedEvent, value)));
            }
        }
        
        public event PickTrackableItemCompletedEventHandler PickTrackableItemCompleted {
            add {
                // A handler whose target is an object keeps that object reachable for as long as
                // it sits in this field. Removing the handler is the only way, here, to release
                // that reference.
                this.PickTrackableItemCompletedEvent = ((PickTrackableItemCompletedEventHandler)(System.Delegate.Combine(this.PickTrackableItemCompletedEvent, value)));
            }
            remove {
                this.PickTrackableItemCompletedEvent = ((PickTrackableItemCompletedEventHandler)(System.Delegate.Remove(this.PickTrackableItemCompletedEvent, value)));
            }
        }
        
        public event TrackableItemListForGRNCompletedEventHandler TrackableItemListForGRNCompleted {
            add {
                this.TrackableItemListForGRNCompletedEvent = ((TrackableItemListForGRNCompletedEventHandler)(System.Delegate.Combine(this.TrackableItemListForGRNCompletedEvent, value)));
            }
            remove {
                this.TrackableItemListForGRNCompletedEvent = ((TrackableItemListForGRNCompletedEventHandler)(System.Delegate.Remove(this.TrackableItemListForGRNCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberListCompletedEventHandler TrackableNumberListCompleted {
            add {
                // Combine and Remove work only on the value passed in and this field. Subscribing
                // to TrackableNumberListCompleted never alters any other event's field.
                this.TrackableNumberListCompletedEvent = ((TrackableNumberListCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberListCompletedEvent, value)));
            }
            remove {
                this.TrackableNumberListCompletedEvent = ((TrackableNumberListCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberListCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberList1CompletedEventHandler TrackableNumberList1Completed {
            add {
                this.TrackableNumberList1CompletedEvent = ((TrackableNumberList1CompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberList1CompletedEvent, value)));
            }
            remove {
                this.TrackableNumberList1CompletedEvent = ((TrackableNumberList1CompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberList1CompletedEvent, value)));
            }
        }
        
        public event TrackableNumberListForNoCompletedEventHandler TrackableNumberListForNoCompleted {
            add {
                this.TrackableNumberListForNoCompletedEvent = ((TrackableNumberListForNoCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberListForNoCompletedEvent, value)));
            }
            remove {
                this.TrackableNumberListForNoCompletedEvent = ((TrackableNumberListForNoCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberListForNoCompletedEvent, value)));
            }
        }
        
        public event ListTrackableNumberforEditCompletedEventHandler ListTrackableNumberforEditCompleted {
            add {
                // Because remove uses Delegate.Remove, unsubscribing from
                // ListTrackableNumberforEditCompleted with a lambda written again inline usually
                // fails to match. Keep the original delegate instance to be able to remove it.
                this.ListTrackableNumberforEditCompletedEvent = ((ListTrackableNumberforEditCompletedEventHandler)(System.Delegate.Combine(this.ListTrackableNumberforEditCompletedEvent, value)));
            }
            remove {
                this.ListTrackableNumberforEditCompletedEvent = ((ListTrackableNumberforEditCompletedEventHandler)(System.Delegate.Remove(this.ListTrackableNumberforEditCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberEditCompletedEventHandler TrackableNumberEditCompleted {
            add {
                this.TrackableNumberEditCompletedEvent = ((TrackableNumberEditCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberEditCompletedEvent, value)));
            }
            remove {
                this.TrackableNumberEditCompletedEvent = ((TrackableNumberEditCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberEditCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberUpdateCompletedEventHandler TrackableNumberUpdateCompleted {
            add {
                // Example for update completions: add h1, add h2, remove h1. The stored list is
                // then h2 alone, and only h2 runs on the next completion.
                this.TrackableNumberUpdateCompletedEvent = ((TrackableNumberUpdateCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberUpdateCompletedEvent, value)));
            }
            remove {
                this.TrackableNumberUpdateCompletedEvent = ((TrackableNumberUpdateCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberUpdateCompletedEvent, value)));
            }
        }
        
        public event CheckTrackableNumberCompletedEventHandler CheckTrackableNumberCompleted {
            add {
                this.CheckTrackableNumberCompletedEvent = ((CheckTrackableNumberCompletedEventHandler)(System.Delegate.Combine(this.CheckTrackableNumberCompletedEvent, value)));
            }
            remove {
                this.CheckTrackableNumberCompletedEvent = ((CheckTrackableNumberCompletedEventHandler)(System.Delegate.Remove(this.CheckTrackableNumberCompletedEvent, value)));
            }
        }
        
        public event IsTrackableNumberExistCompletedEventHandler IsTrackableNumberExistCompleted {
            add {
                // Removing the same handler more than once is harmless. After its last occurrence
                // is gone, further removes return the list unchanged.
                this.IsTrackableNumberExistCompletedEvent = ((IsTrackableNumberExistCompletedEventHandler)(System.Delegate.Combine(this.IsTrackableNumberExistCompletedEvent, value)));
            }
            remove {
                this.IsTrackableNumberExistCompletedEvent = ((IsTrackableNumberExistCompletedEventHandler)(System.Delegate.Remove(this.IsTrackableNumberExistCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberValidationForGRNFileImportCompletedEventHandler TrackableNumberValidationForGRNFileImportCompleted {
            add {
                this.TrackableNumberValidationForGRNFileImportCompletedEvent = ((TrackableNumberValidationForGRNFileImportCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberValidationForGRNFileImportCompletedEvent, value)));
            }
            remove {
                this.TrackableNumberValidationForGRNFileImportCompletedEvent = ((TrackableNumberValidationForGRNFileImportCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberValidationForGRNFileImportCompletedEvent, value)));
            }
        }
        
        public event TrackableNumberValidationForGRNFileImport1CompletedEventHandler TrackableNumberValidationForGRNFileImport1Completed {
            add {
                // This accessor writes only to
                // TrackableNumberValidationForGRNFileImport1CompletedEvent. Its handlers must
                // match that type's signature, not that of the plain file-import event above.
                this.TrackableNumberValidationForGRNFileImport1CompletedEvent = ((TrackableNumberValidationForGRNFileImport1CompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberValidationForGRNFileImport1CompletedEvent, value)));
            }
            remove {
                this.TrackableNumberValidationForGRNFileImport1CompletedEvent = ((TrackableNumberValidationForGRNFileImport1CompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberValidationForGRNFileImport1CompletedEvent, value)));
            }
        }
        
        public event TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler TrackableNumberValidationForGRNFileImportWithSaveCompleted {
            add {
                // Subscribing to the with-save variant does not add the handler to either of the
                // other two file-import validation events. Callers that need all three completions
                // must subscribe to each event.
                this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent = ((TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler)(System.Delegate.Combine(this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent, value)));
            }
            remove {
                // Removing the last with-save handler sets this field back to null, the same state
                // it has before any subscription.
                this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent = ((TrackableNumberValidationForGRNFileImportWithSaveCompletedEventHandler)(System.Delegate.Remove(this.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent, value)));
            }
        }
    }
}
