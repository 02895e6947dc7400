/*
 * Keeps the subscriber lists for the completion events of a SOAP client class's asynchronous
 * calls. Each private delegate field holds the combined handler list for one event. The matching
 * public event's add and remove accessors rebuild that list with Delegate.Combine or
 * Delegate.Remove and write the result back into the same field. A field stays null until its
 * first handler is added, and goes back to null once its last handler is removed. The accessors
 * only change the stored lists and never invoke a handler.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for PreSalePipelineSaleOrderDetailListCompleted. Delegates are immutable,
        /// so every subscribe or unsubscribe replaces this reference rather than changing the old
        /// delegate. A copy read earlier keeps the handler list it had at that moment.
        /// </summary>
        private PreSalePipelineSaleOrderDetailListCompletedEventHandler PreSalePipelineSaleOrderDetailListCompletedEvent;
        
        private OutboundCallListCompletedEventHandler OutboundCallListCompletedEvent;
        
        private LeadImportFieldListCompletedEventHandler LeadImportFieldListCompletedEvent;
        
        /// <summary>
        /// This list is kept apart from LeadImportFieldListCompleted's field above even though the
        /// names share a prefix. A handler added to one event is not added to the other's list.
        /// </summary>
        private LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent;
        
        private LeadImportFieldConfigurationListCompletedEventHandler LeadImportFieldConfigurationListCompletedEvent;
        
        private LeadImportFieldConfigurationInsertCompletedEventHandler LeadImportFieldConfigurationInsertCompletedEvent;
        
        private LeadImportFieldConfigurationDetailInsertCompletedEventHandler LeadImportFieldConfigurationDetailInsertCompletedEvent;
        
        private LeadImportFieldConfigurationDetailListCompletedEventHandler LeadImportFieldConfigurationDetailListCompletedEvent;
        
        private LeadImportListCompletedEventHandler LeadImportListCompletedEvent;
        
        private LeadImportSaveCompletedEventHandler LeadImportSaveCompletedEvent;
        
        private LeadImportDetailListCompletedEventHandler LeadImportDetailListCompletedEvent;
        
        private LeadImportDetailSaveCompletedEventHandler LeadImportDetailSaveCompletedEvent;
        
        private ImportedLeadDetailSearchCompletedEventHandler ImportedLeadDetailSearchCompletedEvent;
        
        private ProcessSuspectedDuplicateActionCompletedEventHandler ProcessSuspectedDuplicateActionCompletedEvent;
        
        private ProspectDuplicatePreviewListCompletedEventHandler ProspectDuplicatePreviewListCompletedEvent;
        
        private CampaignReAssignOptionListCompletedEventHandler CampaignReAssignOptionListCompletedEvent;
        
        /// <summary>
        /// The two timeout events here and on the next field have separate lists, so a subscriber
        /// that wants both completions has to add itself to each event.
        /// </summary>
        private GetServiceTimeoutCompletedEventHandler GetServiceTimeoutCompletedEvent;
        
        private GetExternalServiceTimeoutCompletedEventHandler GetExternalServiceTimeoutCompletedEvent;
        
        private SaleOrderCancelListCompletedEventHandler SaleOrderCancelListCompletedEvent;
        
        private SaleBasePickListPrintAllowCompletedEventHandler SaleBasePickListPrintAllowCompletedEvent;
        
        private SaleOrderDesPatchAndInvoiceUpdatetCompletedEventHandler SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent;
        
        private GetContraDetailsCompletedEventHandler GetContraDetailsCompletedEvent;
        
        private CommissionNameCompletedEventHandler CommissionNameCompletedEvent;
        
        private ElementTypeListCompletedEventHandler ElementTypeListCompletedEvent;
        
        /// <summary>
        /// Last of the 25 backing fields. Each one has exactly one public event below, and every
        /// accessor reads and writes only its own field.
        /// </summary>
        private ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventHandler ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent;
        
        /// <summary>
        /// Declared with explicit add and remove accessors instead of as a field-like event, so its
        /// storage is the named private field above. Code outside the class can still only use +=
        /// and -= on it.
        /// </summary>
        public event PreSalePipelineSaleOrderDetailListCompletedEventHandler PreSalePipelineSaleOrderDetailListCompleted {
            add {
                // Delegate.Combine returns the other argument when one side is null. The first
                // subscription therefore just stores value, and adding a null value leaves the
                // list as it was. The cast is needed because Combine is typed to return Delegate.
                // Both operands have this same sealed handler type, so the result always has that
                // type too.
                this.PreSalePipelineSaleOrderDetailListCompletedEvent = ((PreSalePipelineSaleOrderDetailListCompletedEventHandler)(System.Delegate.Combine(this.PreSalePipelineSaleOrderDetailListCompletedEvent, value)));
            }
            remove {
                // Delegate.Remove deletes the last occurrence of value and returns the list
                // unchanged when value is absent or null. Example: after adding A and then B the
                // list is [A, B]. Removing A leaves [B], and removing B after that stores null.
                this.PreSalePipelineSaleOrderDetailListCompletedEvent = ((PreSalePipelineSaleOrderDetailListCompletedEventHandler)(System.Delegate.Remove(this.PreSalePipelineSaleOrderDetailListCompletedEvent, value)));
            }
        }

        public event OutboundCallListCompletedEventHandler OutboundCallListCompleted {
            add {
                // Combine appends value's list after the existing one, so invoking the field calls
                // handlers in the order they were added. Adding A, then B, then C gives [A, B, C].
                this.OutboundCallListCompletedEvent = ((OutboundCallListCompletedEventHandler)(System.Delegate.Combine(this.OutboundCallListCompletedEvent, value)));
            }
            remove {
                // Removal matches delegates by method and target object, so a handler must be
                // removed with a delegate for the same method on the same instance. A lambda
                // written a second time compiles to a different method, does not match, and leaves
                // the list as it was.
                this.OutboundCallListCompletedEvent = ((OutboundCallListCompletedEventHandler)(System.Delegate.Remove(this.OutboundCallListCompletedEvent, value)));
            }
        }

        public event LeadImportFieldListCompletedEventHandler LeadImportFieldListCompleted {
            add {
                // Duplicates are kept. Adding handler A twice gives [A, A], so invoking the list
                // calls A twice, and one removal leaves [A].
                this.LeadImportFieldListCompletedEvent = ((LeadImportFieldListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldListCompletedEvent, value)));
            }
            remove {
                // Removing from a field that is still null returns null. Unsubscribing before
                // anything was subscribed therefore does nothing and raises no error.
                this.LeadImportFieldListCompletedEvent = ((LeadImportFieldListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldListCompletedEvent, value)));
            }
        }

        public event LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler LeadImportFieldListLeadImport_DuplicateValidationRuleListCompleted {
            add {
                // If value is itself a multicast delegate, its whole invocation list is appended
                // as one block. For example, [A] combined with [B, C] gives [A, B, C].
                this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent = ((LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent, value)));
            }
            remove {
                // A multicast value is removed only where its entire list appears as a contiguous
                // run. From [A, B, C], removing [B, C] leaves [A]. Removing [A, C] finds no such
                // run and returns [A, B, C] unchanged.
                this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent = ((LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent, value)));
            }
        }

        public event LeadImportFieldConfigurationListCompletedEventHandler LeadImportFieldConfigurationListCompleted {
            add {
                this.LeadImportFieldConfigurationListCompletedEvent = ((LeadImportFieldConfigurationListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldConfigurationListCompletedEvent, value)));
            }
            remove {
                this.LeadImportFieldConfigurationListCompletedEvent = ((LeadImportFieldConfigurationListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldConfigurationListCompletedEvent, value)));
            }
        }

        public event LeadImportFieldConfigurationInsertCompletedEventHandler LeadImportFieldConfigurationInsertCompleted {
            add {
                // Combine builds a new invocation list one entry longer than the old one. The work
                // done by each subscription therefore grows with the number of handlers already
                // attached.
                this.LeadImportFieldConfigurationInsertCompletedEvent = ((LeadImportFieldConfigurationInsertCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldConfigurationInsertCompletedEvent, value)));
            }
            remove {
                this.LeadImportFieldConfigurationInsertCompletedEvent = ((LeadImportFieldConfigurationInsertCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldConfigurationInsertCompletedEvent, value)));
            }
        }

        public event LeadImportFieldConfigurationDetailInsertCompletedEventHandler LeadImportFieldConfigurationDetailInsertCompleted {
            add {
                // Each delegate holds a reference to its handler's target object. A subscriber
                // stays reachable for as long as this client object is, until it is removed here.
                this.LeadImportFieldConfigurationDetailInsertCompletedEvent = ((LeadImportFieldConfigurationDetailInsertCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldConfigurationDetailInsertCompletedEvent, value)));
            }
            remove {
                // Removing a handler that was never added returns the same delegate instance. The
                // field is then reassigned to the reference it already held, which has no effect.
                this.LeadImportFieldConfigurationDetailInsertCompletedEvent = ((LeadImportFieldConfigurationDetailInsertCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldConfigurationDetailInsertCompletedEvent, value)));
            }
        }

        public event LeadImportFieldConfigurationDetailListCompletedEventHandler LeadImportFieldConfigurationDetailListCompleted {
            add {
                this.LeadImportFieldConfigurationDetailListCompletedEvent = ((LeadImportFieldConfigurationDetailListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportFieldConfigurationDetailListCompletedEvent, value)));
            }
            remove {
                this.LeadImportFieldConfigurationDetailListCompletedEvent = ((LeadImportFieldConfigurationDetailListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportFieldConfigurationDetailListCompletedEvent, value)));
            }
        }

        public event LeadImportListCompletedEventHandler LeadImportListCompleted {
            add {
                // The fields are instance fields. Handlers attached to one wsMain object are
                // therefore not in any other wsMain object's lists.
                this.LeadImportListCompletedEvent = ((LeadImportListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportListCompletedEvent, value)));
            }
            remove {
                this.LeadImportListCompletedEvent = ((LeadImportListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportListCompletedEvent, value)));
            }
        }

        public event LeadImportSaveCompletedEventHandler LeadImportSaveCompleted {
            add {
                this.LeadImportSaveCompletedEvent = ((LeadImportSaveCompletedEventHandler)(System.Delegate.Combine(this.LeadImportSaveCompletedEvent, value)));
            }
            remove {
                // Once the last handler is removed this field holds null. Any code that invokes it
                // must check for null first, or the call fails with a NullReferenceException.
                this.LeadImportSaveCompletedEvent = ((LeadImportSaveCompletedEventHandler)(System.Delegate.Remove(this.LeadImportSaveCompletedEvent, value)));
            }
        }

        public event LeadImportDetailListCompletedEventHandler LeadImportDetailListCompleted {
            add {
                this.LeadImportDetailListCompletedEvent = ((LeadImportDetailListCompletedEventHandler)(System.Delegate.Combine(this.LeadImportDetailListCompletedEvent, value)));
            }
            remove {
                this.LeadImportDetailListCompletedEvent = ((LeadImportDetailListCompletedEventHandler)(System.Delegate.Remove(this.LeadImportDetailListCompletedEvent, value)));
            }
        }

        public event LeadImportDetailSaveCompletedEventHandler LeadImportDetailSaveCompleted {
            add {
                this.LeadImportDetailSaveCompletedEvent = ((LeadImportDetailSaveCompletedEventHandler)(System.Delegate.Combine(this.LeadImportDetailSaveCompletedEvent, value)));
            }
            remove {
                this.LeadImportDetailSaveCompletedEvent = ((LeadImportDetailSaveCompletedEventHandler)(System.Delegate.Remove(this.LeadImportDetailSaveCompletedEvent, value)));
            }
        }

        public event ImportedLeadDetailSearchCompletedEventHandler ImportedLeadDetailSearchCompleted {
            add {
                // Combine takes no reference to value's own storage. It copies value's invocation
                // entries into the new list, so later changes to the caller's variable do not
                // affect what is stored here.
                this.ImportedLeadDetailSearchCompletedEvent = ((ImportedLeadDetailSearchCompletedEventHandler)(System.Delegate.Combine(this.ImportedLeadDetailSearchCompletedEvent, value)));
            }
            remove {
                this.ImportedLeadDetailSearchCompletedEvent = ((ImportedLeadDetailSearchCompletedEventHandler)(System.Delegate.Remove(this.ImportedLeadDetailSearchCompletedEvent, value)));
            }
        }

        public event ProcessSuspectedDuplicateActionCompletedEventHandler ProcessSuspectedDuplicateActionCompleted {
            add {
                this.ProcessSuspectedDuplicateActionCompletedEvent = ((ProcessSuspectedDuplicateActionCompletedEventHandler)(System.Delegate.Combine(this.ProcessSuspectedDuplicateActionCompletedEvent, value)));
            }
            remove {
                // Removing one copy of a duplicated handler takes the later copy. From [A, B, A],
                // removing A leaves [A, B], so B still runs after the remaining A.
                this.ProcessSuspectedDuplicateActionCompletedEvent = ((ProcessSuspectedDuplicateActionCompletedEventHandler)(System.Delegate.Remove(this.ProcessSuspectedDuplicateActionCompletedEvent, value)));
            }
        }

        public event ProspectDuplicatePreviewListCompletedEventHandler ProspectDuplicatePreviewListCompleted {
            add {
                this.ProspectDuplicatePreviewListCompletedEvent = ((ProspectDuplicatePreviewListCompletedEventHandler)(System.Delegate.Combine(this.ProspectDuplicatePreviewListCompletedEvent, value)));
            }
            remove {
                this.ProspectDuplicatePreviewListCompletedEvent = ((ProspectDuplicatePreviewListCompletedEventHandler)(System.Delegate.Remove(this.ProspectDuplicatePreviewListCompletedEvent, value)));
            }
        }

        public event CampaignReAssignOptionListCompletedEventHandler CampaignReAssignOptionListCompleted {
            add {
                // The handler type fixes the signature every subscriber must match. The compiler
                // checks it at +=, so a method with the wrong parameters cannot reach this list.
                this.CampaignReAssignOptionListCompletedEvent = ((CampaignReAssignOptionListCompletedEventHandler)(System.Delegate.Combine(this.CampaignReAssignOptionListCompletedEvent, value)));
            }
            remove {
                this.CampaignReAssignOptionListCompletedEvent = ((CampaignReAssignOptionListCompletedEventHandler)(System.Delegate.Remove(this.CampaignReAssignOptionListCompletedEvent, value)));
            }
        }

        public event GetServiceTimeoutCompletedEventHandler GetServiceTimeoutCompleted {
            add {
                // GetServiceTimeoutCompleted and GetExternalServiceTimeoutCompleted below follow
                // the same pattern, but each accessor works only on its own field.
                this.GetServiceTimeoutCompletedEvent = ((GetServiceTimeoutCompletedEventHandler)(System.Delegate.Combine(this.GetServiceTimeoutCompletedEvent, value)));
            }
            remove {
                this.GetServiceTimeoutCompletedEvent = ((GetServiceTimeoutCompletedEventHandler)(System.Delegate.Remove(this.GetServiceTimeoutCompletedEvent, value)));
            }
        }

        public event GetExternalServiceTimeoutCompletedEventHandler GetExternalServiceTimeoutCompleted {
            add {
                this.GetExternalServiceTimeoutCompletedEvent = ((GetExternalServiceTimeoutCompletedEventHandler)(System.Delegate.Combine(this.GetExternalServiceTimeoutCompletedEvent, value)));
            }
            remove {
                this.GetExternalServiceTimeoutCompletedEvent = ((GetExternalServiceTimeoutCompletedEventHandler)(System.Delegate.Remove(this.GetExternalServiceTimeoutCompletedEvent, value)));
            }
        }

        public event SaleOrderCancelListCompletedEventHandler SaleOrderCancelListCompleted {
            add {
                // Subscribing through += or calling this accessor directly gives the same result:
                // the new field value is the old list followed by value.
                this.SaleOrderCancelListCompletedEvent = ((SaleOrderCancelListCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderCancelListCompletedEvent, value)));
            }
            remove {
                this.SaleOrderCancelListCompletedEvent = ((SaleOrderCancelListCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderCancelListCompletedEvent, value)));
            }
        }

        public event SaleBasePickListPrintAllowCompletedEventHandler SaleBasePickListPrintAllowCompleted {
            add {
                this.SaleBasePickListPrintAllowCompletedEvent = ((SaleBasePickListPrintAllowCompletedEventHandler)(System.Delegate.Combine(this.SaleBasePickListPrintAllowCompletedEvent, value)));
            }
            remove {
                // The removal result is always written back, even when it equals the old list.
                // After this line the field holds either a smaller list, the same list, or null.
                this.SaleBasePickListPrintAllowCompletedEvent = ((SaleBasePickListPrintAllowCompletedEventHandler)(System.Delegate.Remove(this.SaleBasePickListPrintAllowCompletedEvent, value)));
            }
        }

        public event SaleOrderDesPatchAndInvoiceUpdatetCompletedEventHandler SaleOrderDesPatchAndInvoiceUpdatetCompleted {
            add {
                this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent = ((SaleOrderDesPatchAndInvoiceUpdatetCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent, value)));
            }
            remove {
                this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent = ((SaleOrderDesPatchAndInvoiceUpdatetCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent, value)));
            }
        }

        public event GetContraDetailsCompletedEventHandler GetContraDetailsCompleted {
            add {
                // The order of subscription decides the order of invocation here as well.
                // Reversing the order of two += statements reverses the order in which their
                // handlers run.
                this.GetContraDetailsCompletedEvent = ((GetContraDetailsCompletedEventHandler)(System.Delegate.Combine(this.GetContraDetailsCompletedEvent, value)));
            }
            remove {
                this.GetContraDetailsCompletedEvent = ((GetContraDetailsCompletedEventHandler)(System.Delegate.Remove(this.GetContraDetailsCompletedEvent, value)));
            }
        }

        public event CommissionNameCompletedEventHandler CommissionNameCompleted {
            add {
                this.CommissionNameCompletedEvent = ((CommissionNameCompletedEventHandler)(System.Delegate.Combine(this.CommissionNameCompletedEvent, value)));
            }
            remove {
                // An instance method and a static method with the same signature are different
                // delegates. Removing one of them never takes the other out of this list.
                this.CommissionNameCompletedEvent = ((CommissionNameCompletedEventHandler)(System.Delegate.Remove(this.CommissionNameCompletedEvent, value)));
            }
        }

        public event ElementTypeListCompletedEventHandler ElementTypeListCompleted {
            add {
                // A delegate combined from several handlers is stored as one entry sequence. Its
                // entries can later be removed one at a time, or as the whole block if they are
                // still contiguous.
                this.ElementTypeListCompletedEvent = ((ElementTypeListCompletedEventHandler)(System.Delegate.Combine(this.ElementTypeListCompletedEvent, value)));
            }
            remove {
                this.ElementTypeListCompletedEvent = ((ElementTypeListCompletedEventHandler)(System.Delegate.Remove(this.ElementTypeListCompletedEvent, value)));
            }
        }

        public event ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventHandler ProductCategoryListForSupplier_NetworkCheckForTariffCompleted {
            add {
                // Last subscription point, built like all the others. Adding a handler here
                // affects only ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent
                // and leaves the other 24 lists unchanged.
                this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent = ((ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventHandler)(System.Delegate.Combine(this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent, value)));
            }
            remove {
                // Removing the only remaining handler stores null here. The next add then starts a
                // new list that holds just that new handler.
                this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent = ((ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventHandler)(System.Delegate.Remove(this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent, value)));
            }
        }
    }
}
