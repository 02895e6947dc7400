/*
 * Keeps the subscriber lists for the completion notifications of a SOAP client proxy. Each remote
 * operation gets one private delegate field and one public event that edits that field. Each add
 * accessor merges the incoming handler into its field with Delegate.Combine, and each remove
 * accessor takes it out with Delegate.Remove; both write the result back to the same field. Fields
 * start out null and go back to null once their last handler is removed, so any code that invokes
 * a field has to allow for null. The fields are independent of each other, so subscribing to one
 * operation's event leaves every other list unchanged.
 */
namespace Calritro.PDFGenarator.ws {
    public partial class wsMain : global::System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Stays null until the first WorkFlowSaveCompleted handler is added. After that it holds
        /// the whole multicast invocation list, in the order the handlers were added.
        /// </summary>
        private WorkFlowSaveCompletedEventHandler WorkFlowSaveCompletedEvent;
        
        /// <summary>
        /// Read and replaced only by the RetailSaleConnectionWizardLookupByteListCompleted
        /// accessors below. Nothing else in this file touches it.
        /// </summary>
        private RetailSaleConnectionWizardLookupByteListCompletedEventHandler RetailSaleConnectionWizardLookupByteListCompletedEvent;
        
        private TrackableItemByteListCompletedEventHandler TrackableItemByteListCompletedEvent;
        
        /// <summary>
        /// The Byte-suffixed operations have their own fields, separate from any similarly named
        /// operation. A handler stored here is therefore never part of another operation's list.
        /// </summary>
        private SaleOrderRetailSaveByteCompletedEventHandler SaleOrderRetailSaveByteCompletedEvent;
        
        private InitDataByteListCompletedEventHandler InitDataByteListCompletedEvent;
        
        private SaveNetworkIntegTransactionCompletedEventHandler SaveNetworkIntegTransactionCompletedEvent;
        
        /// <summary>
        /// SearchEquipmentPendingConnectionsByte and SearchEquipmentPendingConnections keep
        /// separate lists. A caller that uses both must subscribe to both events.
        /// </summary>
        private SearchEquipmentPendingConnectionsByteCompletedEventHandler SearchEquipmentPendingConnectionsByteCompletedEvent;
        
        private SearchEquipmentPendingConnectionsCompletedEventHandler SearchEquipmentPendingConnectionsCompletedEvent;
        
        private UpdateEquipmentPendingStatusCompletedEventHandler UpdateEquipmentPendingStatusCompletedEvent;
        
        private MultipleListProductSupplierCompletedEventHandler MultipleListProductSupplierCompletedEvent;
        
        /// <summary>
        /// Independent of ProductSearchChannelCompletedEvent below, even though the names differ
        /// only by the Byte suffix.
        /// </summary>
        private ProductSearchChannelByteCompletedEventHandler ProductSearchChannelByteCompletedEvent;
        
        private ProductSearchChannelCompletedEventHandler ProductSearchChannelCompletedEvent;
        
        private GetNetworkIntegTransactionCompletedEventHandler GetNetworkIntegTransactionCompletedEvent;
        
        private ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent;
        
        /// <summary>
        /// Like the other Byte/plain pairs, this field and
        /// SearchConnectionsWithNetworkIntegTransactionCompletedEvent never share handlers.
        /// </summary>
        private SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent;
        
        private SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionCompletedEvent;
        
        private GetReferenceDataCompletedEventHandler GetReferenceDataCompletedEvent;
        
        private GetBusinessURLPartCompletedEventHandler GetBusinessURLPartCompletedEvent;
        
        private B2BCustomerSaveCompletedEventHandler B2BCustomerSaveCompletedEvent;
        
        private SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler SaleHandsetTariffMatrixByteListWithGPCompletedEvent;
        
        private ListProofFieldCompletedEventHandler ListProofFieldCompletedEvent;
        
        private ListProofFieldValueCompletedEventHandler ListProofFieldValueCompletedEvent;
        
        private ListProofFieldValueForProofCompletedEventHandler ListProofFieldValueForProofCompletedEvent;
        
        private GetSupplierSiteCodeCompletedEventHandler GetSupplierSiteCodeCompletedEvent;
        
        /// <summary>
        /// The last backing field in the class. It follows the same null-until-subscribed rule as
        /// the fields above.
        /// </summary>
        private ImportAndSaveANSFileCompletedEventHandler ImportAndSaveANSFileCompletedEvent;
        
        /// <summary>
        /// Uses explicit add and remove accessors rather than a field-like event, so the backing
        /// field declared above is the only storage. Subscribing and unsubscribing both reassign
        /// that field.
        /// </summary>
        public event WorkFlowSaveCompletedEventHandler WorkFlowSaveCompleted {
            // Delegate.Combine(null, h) returns h itself, so the first subscription stores the
            // handler directly. Later subscriptions build a new, longer list: adding A and then B
            // gives [A, B], which runs A before B.
            add {
                // The cast is needed because Combine returns System.Delegate. It cannot fail here,
                // because both operands have the same handler type. Combining with a null value
                // returns the field unchanged, so adding null does nothing.
                this.WorkFlowSaveCompletedEvent = ((WorkFlowSaveCompletedEventHandler)(System.Delegate.Combine(this.WorkFlowSaveCompletedEvent, value)));
            }
            // Removal matches handlers by target and method. A delegate newly made from the same
            // instance method on the same object therefore unsubscribes one that was added
            // earlier.
            remove {
                // Delegate.Remove drops the last occurrence of the value: [A, B, A] minus A gives
                // [A, B]. Removing the only handler gives null. Removing a handler that isn't in
                // the list, or null, leaves the field as it was.
                this.WorkFlowSaveCompletedEvent = ((WorkFlowSaveCompletedEventHandler)(System.Delegate.Remove(this.WorkFlowSaveCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Follows the same add/remove pattern as WorkFlowSaveCompleted, but edits only its own
        /// field. Handlers added here are never reached through any other event.
        /// </summary>
        public event RetailSaleConnectionWizardLookupByteListCompletedEventHandler RetailSaleConnectionWizardLookupByteListCompleted {
            add {
                this.RetailSaleConnectionWizardLookupByteListCompletedEvent = ((RetailSaleConnectionWizardLookupByteListCompletedEventHandler)(System.Delegate.Combine(this.RetailSaleConnectionWizardLookupByteListCompletedEvent, value)));
            }
            remove {
                this.RetailSaleConnectionWizardLookupByteListCompletedEvent = ((RetailSaleConnectionWizardLookupByteListCompletedEventHandler)(System.Delegate.Remove(this.RetailSaleConnectionWizardLookupByteListCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Adding the same handler twice puts it in the list twice, so it runs twice per
        /// notification. It then takes two removals to unsubscribe it completely.
        /// </summary>
        public event TrackableItemByteListCompletedEventHandler TrackableItemByteListCompleted {
            add {
                // Delegates are immutable, so Combine returns a new list instead of changing the
                // old one. Any reference to the field read before this assignment still holds the
                // earlier list.
                this.TrackableItemByteListCompletedEvent = ((TrackableItemByteListCompletedEventHandler)(System.Delegate.Combine(this.TrackableItemByteListCompletedEvent, value)));
            }
            remove {
                this.TrackableItemByteListCompletedEvent = ((TrackableItemByteListCompletedEventHandler)(System.Delegate.Remove(this.TrackableItemByteListCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Subscribing here has no effect on the separate lists for the other sale or save
        /// operations in this class.
        /// </summary>
        public event SaleOrderRetailSaveByteCompletedEventHandler SaleOrderRetailSaveByteCompleted {
            add {
                this.SaleOrderRetailSaveByteCompletedEvent = ((SaleOrderRetailSaveByteCompletedEventHandler)(System.Delegate.Combine(this.SaleOrderRetailSaveByteCompletedEvent, value)));
            }
            remove {
                // If every handler is removed, the field becomes null again, exactly as it was
                // before the first add.
                this.SaleOrderRetailSaveByteCompletedEvent = ((SaleOrderRetailSaveByteCompletedEventHandler)(System.Delegate.Remove(this.SaleOrderRetailSaveByteCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// A plain event wrapper: the add accessor appends and the remove accessor deletes. Nothing
        /// else happens on subscription, such as starting or cancelling a call.
        /// </summary>
        public event InitDataByteListCompletedEventHandler InitDataByteListCompleted {
            add {
                this.InitDataByteListCompletedEvent = ((InitDataByteListCompletedEventHandler)(System.Delegate.Combine(this.InitDataByteListCompletedEvent, value)));
            }
            remove {
                this.InitDataByteListCompletedEvent = ((InitDataByteListCompletedEventHandler)(System.Delegate.Remove(this.InitDataByteListCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Edits only SaveNetworkIntegTransactionCompletedEvent. The Get and Search operations that
        /// share the NetworkIntegTransaction wording have their own fields and events.
        /// </summary>
        public event SaveNetworkIntegTransactionCompletedEventHandler SaveNetworkIntegTransactionCompleted {
            add {
                this.SaveNetworkIntegTransactionCompletedEvent = ((SaveNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Combine(this.SaveNetworkIntegTransactionCompletedEvent, value)));
            }
            remove {
                this.SaveNetworkIntegTransactionCompletedEvent = ((SaveNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Remove(this.SaveNetworkIntegTransactionCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The Byte variant's event. Its handler type and field are distinct from
        /// SearchEquipmentPendingConnectionsCompleted, so each list is kept on its own.
        /// </summary>
        public event SearchEquipmentPendingConnectionsByteCompletedEventHandler SearchEquipmentPendingConnectionsByteCompleted {
            add {
                this.SearchEquipmentPendingConnectionsByteCompletedEvent = ((SearchEquipmentPendingConnectionsByteCompletedEventHandler)(System.Delegate.Combine(this.SearchEquipmentPendingConnectionsByteCompletedEvent, value)));
            }
            remove {
                this.SearchEquipmentPendingConnectionsByteCompletedEvent = ((SearchEquipmentPendingConnectionsByteCompletedEventHandler)(System.Delegate.Remove(this.SearchEquipmentPendingConnectionsByteCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// A handler that belongs on this non-Byte list cannot be put on the Byte list, because the
        /// event handler types differ.
        /// </summary>
        public event SearchEquipmentPendingConnectionsCompletedEventHandler SearchEquipmentPendingConnectionsCompleted {
            add {
                this.SearchEquipmentPendingConnectionsCompletedEvent = ((SearchEquipmentPendingConnectionsCompletedEventHandler)(System.Delegate.Combine(this.SearchEquipmentPendingConnectionsCompletedEvent, value)));
            }
            remove {
                this.SearchEquipmentPendingConnectionsCompletedEvent = ((SearchEquipmentPendingConnectionsCompletedEventHandler)(System.Delegate.Remove(this.SearchEquipmentPendingConnectionsCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Same Combine/Remove pattern. Removing a handler from this event does not touch any
        /// handler held by the equipment search events above.
        /// </summary>
        public event UpdateEquipmentPendingStatusCompletedEventHandler UpdateEquipmentPendingStatusCompleted {
            add {
                this.UpdateEquipmentPendingStatusCompletedEvent = ((UpdateEquipmentPendingStatusCompletedEventHandler)(System.Delegate.Combine(this.UpdateEquipmentPendingStatusCompletedEvent, value)));
            }
            remove {
                this.UpdateEquipmentPendingStatusCompletedEvent = ((UpdateEquipmentPendingStatusCompletedEventHandler)(System.Delegate.Remove(this.UpdateEquipmentPendingStatusCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Subscribers are invoked in the order they were added, since Combine appends the new
        /// handler to the end of the existing list.
        /// </summary>
        public event MultipleListProductSupplierCompletedEventHandler MultipleListProductSupplierCompleted {
            add {
                this.MultipleListProductSupplierCompletedEvent = ((MultipleListProductSupplierCompletedEventHandler)(System.Delegate.Combine(this.MultipleListProductSupplierCompletedEvent, value)));
            }
            remove {
                this.MultipleListProductSupplierCompletedEvent = ((MultipleListProductSupplierCompletedEventHandler)(System.Delegate.Remove(this.MultipleListProductSupplierCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Each call to this add accessor creates a new delegate list object. The cost grows with
        /// the number of handlers already in the list.
        /// </summary>
        public event ProductSearchChannelByteCompletedEventHandler ProductSearchChannelByteCompleted {
            add {
                this.ProductSearchChannelByteCompletedEvent = ((ProductSearchChannelByteCompletedEventHandler)(System.Delegate.Combine(this.ProductSearchChannelByteCompletedEvent, value)));
            }
            remove {
                this.ProductSearchChannelByteCompletedEvent = ((ProductSearchChannelByteCompletedEventHandler)(System.Delegate.Remove(this.ProductSearchChannelByteCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Separate from ProductSearchChannelByteCompleted. Code listening for either channel
        /// search completion has to subscribe to the specific one it needs.
        /// </summary>
        public event ProductSearchChannelCompletedEventHandler ProductSearchChannelCompleted {
            add {
                this.ProductSearchChannelCompletedEvent = ((ProductSearchChannelCompletedEventHandler)(System.Delegate.Combine(this.ProductSearchChannelCompletedEvent, value)));
            }
            remove {
                this.ProductSearchChannelCompletedEvent = ((ProductSearchChannelCompletedEventHandler)(System.Delegate.Remove(this.ProductSearchChannelCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The Get operation's event. Its list is kept apart from both the Save and the Search
        /// events that share the NetworkIntegTransaction wording.
        /// </summary>
        public event GetNetworkIntegTransactionCompletedEventHandler GetNetworkIntegTransactionCompleted {
            add {
                this.GetNetworkIntegTransactionCompletedEvent = ((GetNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Combine(this.GetNetworkIntegTransactionCompletedEvent, value)));
            }
            remove {
                this.GetNetworkIntegTransactionCompletedEvent = ((GetNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Remove(this.GetNetworkIntegTransactionCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Like every event here, the remove accessor quietly ignores a handler that was never
        /// added, instead of throwing.
        /// </summary>
        public event ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler ConnectionProductSearchByConnectionTypeAndPrepayCompleted {
            add {
                this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent = ((ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler)(System.Delegate.Combine(this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent, value)));
            }
            remove {
                this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent = ((ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler)(System.Delegate.Remove(this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The Byte variant of the connection search. Its field is written only by this accessor
        /// pair.
        /// </summary>
        public event SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionByteCompleted {
            add {
                this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent = ((SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler)(System.Delegate.Combine(this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent, value)));
            }
            remove {
                this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent = ((SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler)(System.Delegate.Remove(this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The plain variant. Unsubscribing from the Byte event above leaves this list unchanged.
        /// </summary>
        public event SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionCompleted {
            add {
                this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent = ((SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Combine(this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent, value)));
            }
            remove {
                this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent = ((SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Remove(this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The accessors only change the stored handler list. No handler is called during add or
        /// remove.
        /// </summary>
        public event GetReferenceDataCompletedEventHandler GetReferenceDataCompleted {
            add {
                this.GetReferenceDataCompletedEvent = ((GetReferenceDataCompletedEventHandler)(System.Delegate.Combine(this.GetReferenceDataCompletedEvent, value)));
            }
            remove {
                this.GetReferenceDataCompletedEvent = ((GetReferenceDataCompletedEventHandler)(System.Delegate.Remove(this.GetReferenceDataCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// After A, B and C are added and B is removed, the field holds [A, C], and the remaining
        /// handlers keep their relative order.
        /// </summary>
        public event GetBusinessURLPartCompletedEventHandler GetBusinessURLPartCompleted {
            add {
                this.GetBusinessURLPartCompletedEvent = ((GetBusinessURLPartCompletedEventHandler)(System.Delegate.Combine(this.GetBusinessURLPartCompletedEvent, value)));
            }
            remove {
                this.GetBusinessURLPartCompletedEvent = ((GetBusinessURLPartCompletedEventHandler)(System.Delegate.Remove(this.GetBusinessURLPartCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Same pattern as the other save events. Its handler list is independent of
        /// WorkFlowSaveCompleted and SaleOrderRetailSaveByteCompleted.
        /// </summary>
        public event B2BCustomerSaveCompletedEventHandler B2BCustomerSaveCompleted {
            add {
                this.B2BCustomerSaveCompletedEvent = ((B2BCustomerSaveCompletedEventHandler)(System.Delegate.Combine(this.B2BCustomerSaveCompletedEvent, value)));
            }
            remove {
                this.B2BCustomerSaveCompletedEvent = ((B2BCustomerSaveCompletedEventHandler)(System.Delegate.Remove(this.B2BCustomerSaveCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Removing a handler that has a delegate list of several methods as its value removes that
        /// exact sequence only if it appears contiguously in the field's list.
        /// </summary>
        public event SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler SaleHandsetTariffMatrixByteListWithGPCompleted {
            add {
                this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent = ((SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler)(System.Delegate.Combine(this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent, value)));
            }
            remove {
                this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent = ((SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler)(System.Delegate.Remove(this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The first of the proof field events. It and the two ListProofFieldValue events below
        /// each keep their own list.
        /// </summary>
        public event ListProofFieldCompletedEventHandler ListProofFieldCompleted {
            add {
                this.ListProofFieldCompletedEvent = ((ListProofFieldCompletedEventHandler)(System.Delegate.Combine(this.ListProofFieldCompletedEvent, value)));
            }
            remove {
                this.ListProofFieldCompletedEvent = ((ListProofFieldCompletedEventHandler)(System.Delegate.Remove(this.ListProofFieldCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Edits only ListProofFieldValueCompletedEvent. The ForProof variant below has a separate
        /// field despite the overlapping name.
        /// </summary>
        public event ListProofFieldValueCompletedEventHandler ListProofFieldValueCompleted {
            add {
                this.ListProofFieldValueCompletedEvent = ((ListProofFieldValueCompletedEventHandler)(System.Delegate.Combine(this.ListProofFieldValueCompletedEvent, value)));
            }
            remove {
                this.ListProofFieldValueCompletedEvent = ((ListProofFieldValueCompletedEventHandler)(System.Delegate.Remove(this.ListProofFieldValueCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// Handlers attached here are not called for ListProofFieldValueCompleted, and the reverse
        /// holds as well.
        /// </summary>
        public event ListProofFieldValueForProofCompletedEventHandler ListProofFieldValueForProofCompleted {
            add {
                this.ListProofFieldValueForProofCompletedEvent = ((ListProofFieldValueForProofCompletedEventHandler)(System.Delegate.Combine(this.ListProofFieldValueForProofCompletedEvent, value)));
            }
            remove {
                this.ListProofFieldValueForProofCompletedEvent = ((ListProofFieldValueForProofCompletedEventHandler)(System.Delegate.Remove(this.ListProofFieldValueForProofCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The add accessor assigns the combined result straight back to the field, so this event
        /// has exactly one current list at any moment.
        /// </summary>
        public event GetSupplierSiteCodeCompletedEventHandler GetSupplierSiteCodeCompleted {
            add {
                this.GetSupplierSiteCodeCompletedEvent = ((GetSupplierSiteCodeCompletedEventHandler)(System.Delegate.Combine(this.GetSupplierSiteCodeCompletedEvent, value)));
            }
            remove {
                this.GetSupplierSiteCodeCompletedEvent = ((GetSupplierSiteCodeCompletedEventHandler)(System.Delegate.Remove(this.GetSupplierSiteCodeCompletedEvent, value)));
            }
        }
        
        /// <summary>
        /// The last event in the class. It edits ImportAndSaveANSFileCompletedEvent and no other
        /// field.
        /// </summary>
        public event ImportAndSaveANSFileCompletedEventHandler ImportAndSaveANSFileCompleted {
            add {
                this.ImportAndSaveANSFileCompletedEvent = ((ImportAndSaveANSFileCompletedEventHandler)(System.Delegate.Combine(this.ImportAndSaveANSFileCompletedEvent, value)));
            }
            remove {
                // Unsubscribing a handler that was added more than once removes only its most
                // recent copy. The earlier copies stay in the list.
                this.ImportAndSaveANSFileCompletedEvent = ((ImportAndSaveANSFileCompletedEventHandler)(System.Delegate.Remove(this.ImportAndSaveANSFileCompletedEvent, value)));
            }
        }
    }
}
