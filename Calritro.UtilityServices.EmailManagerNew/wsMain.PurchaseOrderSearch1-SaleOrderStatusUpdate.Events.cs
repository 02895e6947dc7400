/*
 * Declares, for the wsMain SOAP client, 27 private delegate fields and 27 public events, paired
 * one to one for the completion of each web service call. Each event's add and remove accessors
 * fold a subscriber into or out of its matching field with Delegate.Combine or Delegate.Remove, so
 * the field holds the whole invocation list for that event. The fields are the only state here:
 * each starts null and goes back to null once its last handler is removed. No code here invokes
 * the fields, so any code that does must read the field and skip the call when it is null.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for PurchaseOrderSearch1Completed: null until the first handler is added,
        /// then one delegate or a multicast list in the order the handlers were added.
        /// </summary>
        private PurchaseOrderSearch1CompletedEventHandler PurchaseOrderSearch1CompletedEvent;
        
        /// <summary>
        /// Paired only with PurchaseOrderBatchSearchCompleted below, and kept apart from the
        /// PurchaseOrderSearch1 field, so handlers for one search never run for the other.
        /// </summary>
        private PurchaseOrderBatchSearchCompletedEventHandler PurchaseOrderBatchSearchCompletedEvent;
        
        private AddressDeleteCompletedEventHandler AddressDeleteCompletedEvent;
        
        private AddressSaveWithOutCompletedEventHandler AddressSaveWithOutCompletedEvent;
        
        private AddressTypeListCompletedEventHandler AddressTypeListCompletedEvent;
        
        private AddressTypeSaveCompletedEventHandler AddressTypeSaveCompletedEvent;
        
        private CustomerReturnPolicyListCompletedEventHandler CustomerReturnPolicyListCompletedEvent;
        
        private CustomerReturnPolicyUpdateCompletedEventHandler CustomerReturnPolicyUpdateCompletedEvent;
        
        private WorkstationListByIDCompletedEventHandler WorkstationListByIDCompletedEvent;
        
        private WorkstationListCompletedEventHandler WorkstationListCompletedEvent;
        
        private WorkstationListBySiteCompletedEventHandler WorkstationListBySiteCompletedEvent;
        
        private WorkstationSaveCompletedEventHandler WorkstationSaveCompletedEvent;
        
        /// <summary>
        /// Backing store for SaveWorkstationCompleted, which is a different field from
        /// WorkstationSaveCompletedEvent above even though the two names share their words.
        /// </summary>
        private SaveWorkstationCompletedEventHandler SaveWorkstationCompletedEvent;
        
        private WorkStationLabelPrinterSaveCompletedEventHandler WorkStationLabelPrinterSaveCompletedEvent;
        
        private WorkStationLabelPrinterListCompletedEventHandler WorkStationLabelPrinterListCompletedEvent;
        
        private ManufacturerListCompletedEventHandler ManufacturerListCompletedEvent;
        
        private ManufacturerSaveCompletedEventHandler ManufacturerSaveCompletedEvent;
        
        private SiteLisenceListCompletedEventHandler SiteLisenceListCompletedEvent;
        
        private SiteLisenceSaveCompletedEventHandler SiteLisenceSaveCompletedEvent;
        
        /// <summary>
        /// Backing store for LatestLisenceInfoCompleted. Like every field here it is private, so
        /// only the accessors below can change it.
        /// </summary>
        private LatestLisenceInfoCompletedEventHandler LatestLisenceInfoCompletedEvent;
        
        private DiscountCategoryListCompletedEventHandler DiscountCategoryListCompletedEvent;
        
        private DiscountCategorySaveCompletedEventHandler DiscountCategorySaveCompletedEvent;
        
        private SaleOrderStatusTypeListCompletedEventHandler SaleOrderStatusTypeListCompletedEvent;
        
        private SaleOrderStatusListCompletedEventHandler SaleOrderStatusListCompletedEvent;
        
        private SaleOrderStatusByCountrySelectCompletedEventHandler SaleOrderStatusByCountrySelectCompletedEvent;
        
        private SaleOrderStatusByCountryUpdateCompletedEventHandler SaleOrderStatusByCountryUpdateCompletedEvent;
        
        /// <summary>
        /// Last backing field. Each field's type matches its event's type exactly, which lets the
        /// casts in the accessors succeed.
        /// </summary>
        private SaleOrderStatusUpdateCompletedEventHandler SaleOrderStatusUpdateCompletedEvent;
        
        /// <summary>
        /// With explicit accessors the compiler makes no hidden field, so the Event-suffixed field
        /// above is the only store. Code outside the class can only add or remove handlers; it can
        /// neither invoke nor overwrite the list.
        /// </summary>
        public event PurchaseOrderSearch1CompletedEventHandler PurchaseOrderSearch1Completed {
            add {
                // Combine returns the base Delegate type, so its result is cast back. A null field
                // gives just value, and a null value leaves the field as it was. Example: null
                // plus h1 gives h1, then plus h2 gives the list h1, h2, which runs in that order.
                this.PurchaseOrderSearch1CompletedEvent = ((PurchaseOrderSearch1CompletedEventHandler)(System.Delegate.Combine(this.PurchaseOrderSearch1CompletedEvent, value)));
            }
            remove {
                // Remove drops the last occurrence of value: from h1, h2, h1, removing h1 leaves
                // h1, h2. Removing a handler that was never added changes nothing, and removing
                // the only handler sets the field back to null.
                this.PurchaseOrderSearch1CompletedEvent = ((PurchaseOrderSearch1CompletedEventHandler)(System.Delegate.Remove(this.PurchaseOrderSearch1CompletedEvent, value)));
            }
        }
        
        public event PurchaseOrderBatchSearchCompletedEventHandler PurchaseOrderBatchSearchCompleted {
            add {
                // Nothing checks for duplicates: adding the same handler twice puts it in the list
                // twice, so it runs twice on each raise until it is removed twice.
                this.PurchaseOrderBatchSearchCompletedEvent = ((PurchaseOrderBatchSearchCompletedEventHandler)(System.Delegate.Combine(this.PurchaseOrderBatchSearchCompletedEvent, value)));
            }
            remove {
                // Remove matches handlers by delegate equality, meaning the same target object and
                // the same method. A newly created delegate for the same instance method therefore
                // still removes the one that was subscribed.
                this.PurchaseOrderBatchSearchCompletedEvent = ((PurchaseOrderBatchSearchCompletedEventHandler)(System.Delegate.Remove(this.PurchaseOrderBatchSearchCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Delegates are immutable, so every add and remove assigns a new delegate to the field
        /// instead of changing the old one. A copy of the field taken before an add keeps the old
        /// list.
        /// </summary>
        public event AddressDeleteCompletedEventHandler AddressDeleteCompleted {
            add {
                this.AddressDeleteCompletedEvent = ((AddressDeleteCompletedEventHandler)(System.Delegate.Combine(this.AddressDeleteCompletedEvent, value)));
            }
            remove {
                // Passing a combined delegate such as h1 plus h2 removes that exact run from the
                // list. If the run is not present in that order, the field stays as it was.
                this.AddressDeleteCompletedEvent = ((AddressDeleteCompletedEventHandler)(System.Delegate.Remove(this.AddressDeleteCompletedEvent, value)));
            }
        }
        
        public event AddressSaveWithOutCompletedEventHandler AddressSaveWithOutCompleted {
            add {
                this.AddressSaveWithOutCompletedEvent = ((AddressSaveWithOutCompletedEventHandler)(System.Delegate.Combine(this.AddressSaveWithOutCompletedEvent, value)));
            }
            remove {
                // A handler added twice with separate adds needs two separate removes before it
                // stops running.
                this.AddressSaveWithOutCompletedEvent = ((AddressSaveWithOutCompletedEventHandler)(System.Delegate.Remove(this.AddressSaveWithOutCompletedEvent, value)));
            }
        }
        
        public event AddressTypeListCompletedEventHandler AddressTypeListCompleted {
            add {
                this.AddressTypeListCompletedEvent = ((AddressTypeListCompletedEventHandler)(System.Delegate.Combine(this.AddressTypeListCompletedEvent, value)));
            }
            remove {
                // The same Remove rules hold here: the last match goes first, and a missing
                // handler is ignored without error.
                this.AddressTypeListCompletedEvent = ((AddressTypeListCompletedEventHandler)(System.Delegate.Remove(this.AddressTypeListCompletedEvent, value)));
            }
        }
        
        public event AddressTypeSaveCompletedEventHandler AddressTypeSaveCompleted {
            add {
                this.AddressTypeSaveCompletedEvent = ((AddressTypeSaveCompletedEventHandler)(System.Delegate.Combine(this.AddressTypeSaveCompletedEvent, value)));
            }
            remove {
                this.AddressTypeSaveCompletedEvent = ((AddressTypeSaveCompletedEventHandler)(System.Delegate.Remove(this.AddressTypeSaveCompletedEvent, value)));
            }
        }
        
        public event CustomerReturnPolicyListCompletedEventHandler CustomerReturnPolicyListCompleted {
            add {
                this.CustomerReturnPolicyListCompletedEvent = ((CustomerReturnPolicyListCompletedEventHandler)(System.Delegate.Combine(this.CustomerReturnPolicyListCompletedEvent, value)));
            }
            remove {
                this.CustomerReturnPolicyListCompletedEvent = ((CustomerReturnPolicyListCompletedEventHandler)(System.Delegate.Remove(this.CustomerReturnPolicyListCompletedEvent, value)));
            }
        }
        
        public event CustomerReturnPolicyUpdateCompletedEventHandler CustomerReturnPolicyUpdateCompleted {
            add {
                this.CustomerReturnPolicyUpdateCompletedEvent = ((CustomerReturnPolicyUpdateCompletedEventHandler)(System.Delegate.Combine(this.CustomerReturnPolicyUpdateCompletedEvent, value)));
            }
            remove {
                this.CustomerReturnPolicyUpdateCompletedEvent = ((CustomerReturnPolicyUpdateCompletedEventHandler)(System.Delegate.Remove(this.CustomerReturnPolicyUpdateCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// WorkstationListByID, WorkstationList and WorkstationListBySite each have their own event
        /// and field, so a handler added to one is never called when another completes.
        /// </summary>
        public event WorkstationListByIDCompletedEventHandler WorkstationListByIDCompleted {
            add {
                this.WorkstationListByIDCompletedEvent = ((WorkstationListByIDCompletedEventHandler)(System.Delegate.Combine(this.WorkstationListByIDCompletedEvent, value)));
            }
            remove {
                this.WorkstationListByIDCompletedEvent = ((WorkstationListByIDCompletedEventHandler)(System.Delegate.Remove(this.WorkstationListByIDCompletedEvent, value)));
            }
        }
        
        public event WorkstationListCompletedEventHandler WorkstationListCompleted {
            add {
                this.WorkstationListCompletedEvent = ((WorkstationListCompletedEventHandler)(System.Delegate.Combine(this.WorkstationListCompletedEvent, value)));
            }
            remove {
                this.WorkstationListCompletedEvent = ((WorkstationListCompletedEventHandler)(System.Delegate.Remove(this.WorkstationListCompletedEvent, value)));
            }
        }
        
        public event WorkstationListBySiteCompletedEventHandler WorkstationListBySiteCompleted {
            add {
                this.WorkstationListBySiteCompletedEvent = ((WorkstationListBySiteCompletedEventHandler)(System.Delegate.Combine(this.WorkstationListBySiteCompletedEvent, value)));
            }
            remove {
                this.WorkstationListBySiteCompletedEvent = ((WorkstationListBySiteCompletedEventHandler)(System.Delegate.Remove(this.WorkstationListBySiteCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// WorkstationSaveCompleted and SaveWorkstationCompleted are separate events with separate
        /// fields. Subscribing to one does not subscribe to the other, so a caller must pick the
        /// one that matches the call it makes.
        /// </summary>
        public event WorkstationSaveCompletedEventHandler WorkstationSaveCompleted {
            add {
                this.WorkstationSaveCompletedEvent = ((WorkstationSaveCompletedEventHandler)(System.Delegate.Combine(this.WorkstationSaveCompletedEvent, value)));
            }
            remove {
                this.WorkstationSaveCompletedEvent = ((WorkstationSaveCompletedEventHandler)(System.Delegate.Remove(this.WorkstationSaveCompletedEvent, value)));
            }
        }
        
        public event SaveWorkstationCompletedEventHandler SaveWorkstationCompleted {
            add {
                this.SaveWorkstationCompletedEvent = ((SaveWorkstationCompletedEventHandler)(System.Delegate.Combine(this.SaveWorkstationCompletedEvent, value)));
            }
            remove {
                this.SaveWorkstationCompletedEvent = ((SaveWorkstationCompletedEventHandler)(System.Delegate.Remove(this.SaveWorkstationCompletedEvent, value)));
            }
        }
        
        public event WorkStationLabelPrinterSaveCompletedEventHandler WorkStationLabelPrinterSaveCompleted {
            add {
                // The cast cannot fail here: the field and value share one handler type, and
                // Combine of two delegates of that type returns that type.
                this.WorkStationLabelPrinterSaveCompletedEvent = ((WorkStationLabelPrinterSaveCompletedEventHandler)(System.Delegate.Combine(this.WorkStationLabelPrinterSaveCompletedEvent, value)));
            }
            remove {
                this.WorkStationLabelPrinterSaveCompletedEvent = ((WorkStationLabelPrinterSaveCompletedEventHandler)(System.Delegate.Remove(this.WorkStationLabelPrinterSaveCompletedEvent, value)));
            }
        }
        
        public event WorkStationLabelPrinterListCompletedEventHandler WorkStationLabelPrinterListCompleted {
            add {
                this.WorkStationLabelPrinterListCompletedEvent = ((WorkStationLabelPrinterListCompletedEventHandler)(System.Delegate.Combine(this.WorkStationLabelPrinterListCompletedEvent, value)));
            }
            remove {
                this.WorkStationLabelPrinterListCompletedEvent = ((WorkStationLabelPrinterListCompletedEventHandler)(System.Delegate.Remove(this.WorkStationLabelPrinterListCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// ManufacturerListCompleted and ManufacturerSaveCompleted follow the same pattern, one
        /// field each, with no list shared between them.
        /// </summary>
        public event ManufacturerListCompletedEventHandler ManufacturerListCompleted {
            add {
                this.ManufacturerListCompletedEvent = ((ManufacturerListCompletedEventHandler)(System.Delegate.Combine(this.ManufacturerListCompletedEvent, value)));
            }
            remove {
                this.ManufacturerListCompletedEvent = ((ManufacturerListCompletedEventHandler)(System.Delegate.Remove(this.ManufacturerListCompletedEvent, value)));
            }
        }
        
        public event ManufacturerSaveCompletedEventHandler ManufacturerSaveCompleted {
            add {
                this.ManufacturerSaveCompletedEvent = ((ManufacturerSaveCompletedEventHandler)(System.Delegate.Combine(this.ManufacturerSaveCompletedEvent, value)));
            }
            remove {
                this.ManufacturerSaveCompletedEvent = ((ManufacturerSaveCompletedEventHandler)(System.Delegate.Remove(this.ManufacturerSaveCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Subscribers bind to this event by its name as spelled, so the name and its backing field
        /// name have to change together or not at all.
        /// </summary>
        public event SiteLisenceListCompletedEventHandler SiteLisenceListCompleted {
            add {
                this.SiteLisenceListCompletedEvent = ((SiteLisenceListCompletedEventHandler)(System.Delegate.Combine(this.SiteLisenceListCompletedEvent, value)));
            }
            remove {
                this.SiteLisenceListCompletedEvent = ((SiteLisenceListCompletedEventHandler)(System.Delegate.Remove(this.SiteLisenceListCompletedEvent, value)));
            }
        }
        
        public event SiteLisenceSaveCompletedEventHandler SiteLisenceSaveCompleted {
            add {
                this.SiteLisenceSaveCompletedEvent = ((SiteLisenceSaveCompletedEventHandler)(System.Delegate.Combine(this.SiteLisenceSaveCompletedEvent, value)));
            }
            remove {
                this.SiteLisenceSaveCompletedEvent = ((SiteLisenceSaveCompletedEventHandler)(System.Delegate.Remove(this.SiteLisenceSaveCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Adding to this event while another event is raised has no effect on the other event's
        /// list, since the two fields are independent.
        /// </summary>
        public event LatestLisenceInfoCompletedEventHandler LatestLisenceInfoCompleted {
            add {
                this.LatestLisenceInfoCompletedEvent = ((LatestLisenceInfoCompletedEventHandler)(System.Delegate.Combine(this.LatestLisenceInfoCompletedEvent, value)));
            }
            remove {
                this.LatestLisenceInfoCompletedEvent = ((LatestLisenceInfoCompletedEventHandler)(System.Delegate.Remove(this.LatestLisenceInfoCompletedEvent, value)));
            }
        }
        
        public event DiscountCategoryListCompletedEventHandler DiscountCategoryListCompleted {
            add {
                this.DiscountCategoryListCompletedEvent = ((DiscountCategoryListCompletedEventHandler)(System.Delegate.Combine(this.DiscountCategoryListCompletedEvent, value)));
            }
            remove {
                this.DiscountCategoryListCompletedEvent = ((DiscountCategoryListCompletedEventHandler)(System.Delegate.Remove(this.DiscountCategoryListCompletedEvent, value)));
            }
        }
        
        public event DiscountCategorySaveCompletedEventHandler DiscountCategorySaveCompleted {
            add {
                this.DiscountCategorySaveCompletedEvent = ((DiscountCategorySaveCompletedEventHandler)(System.Delegate.Combine(this.DiscountCategorySaveCompletedEvent, value)));
            }
            remove {
                this.DiscountCategorySaveCompletedEvent = ((DiscountCategorySaveCompletedEventHandler)(System.Delegate.Remove(this.DiscountCategorySaveCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The five SaleOrderStatus events from here down are separate from one another. A handler
        /// for the type list is never run when the status list completes.
        /// </summary>
        public event SaleOrderStatusTypeListCompletedEventHandler SaleOrderStatusTypeListCompleted {
            add {
                this.SaleOrderStatusTypeListCompletedEvent = ((SaleOrderStatusTypeListCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderStatusTypeListCompletedEvent, value)));
            }
            remove {
                this.SaleOrderStatusTypeListCompletedEvent = ((SaleOrderStatusTypeListCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderStatusTypeListCompletedEvent, value)));
            }
        }
        
        public event SaleOrderStatusListCompletedEventHandler SaleOrderStatusListCompleted {
            add {
                this.SaleOrderStatusListCompletedEvent = ((SaleOrderStatusListCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderStatusListCompletedEvent, value)));
            }
            remove {
                this.SaleOrderStatusListCompletedEvent = ((SaleOrderStatusListCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderStatusListCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The ByCountrySelect and ByCountryUpdate events each keep their own list; code that wants
        /// both outcomes must subscribe to both.
        /// </summary>
        public event SaleOrderStatusByCountrySelectCompletedEventHandler SaleOrderStatusByCountrySelectCompleted {
            add {
                this.SaleOrderStatusByCountrySelectCompletedEvent = ((SaleOrderStatusByCountrySelectCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderStatusByCountrySelectCompletedEvent, value)));
            }
            remove {
                this.SaleOrderStatusByCountrySelectCompletedEvent = ((SaleOrderStatusByCountrySelectCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderStatusByCountrySelectCompletedEvent, value)));
            }
        }
        
        public event SaleOrderStatusByCountryUpdateCompletedEventHandler SaleOrderStatusByCountryUpdateCompleted {
            add {
                // If the field holds h1 and value is null, Combine returns h1, so adding a null
                // handler leaves the field as it was.
                this.SaleOrderStatusByCountryUpdateCompletedEvent = ((SaleOrderStatusByCountryUpdateCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderStatusByCountryUpdateCompletedEvent, value)));
            }
            remove {
                this.SaleOrderStatusByCountryUpdateCompletedEvent = ((SaleOrderStatusByCountryUpdateCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderStatusByCountryUpdateCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Last of the 27 events. Adding another completion event means adding a field of its
        /// handler type and an event whose accessors point at that field, with matching names.
        /// </summary>
        public event SaleOrderStatusUpdateCompletedEventHandler SaleOrderStatusUpdateCompleted {
            add {
                this.SaleOrderStatusUpdateCompletedEvent = ((SaleOrderStatusUpdateCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderStatusUpdateCompletedEvent, value)));
            }
            remove {
                // If a handler is removed while the field is being invoked, that invocation goes
                // on with the list it already read; the removal takes effect from the next raise.
                this.SaleOrderStatusUpdateCompletedEvent = ((SaleOrderStatusUpdateCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderStatusUpdateCompletedEvent, value)));
            }
        }
    }
}
