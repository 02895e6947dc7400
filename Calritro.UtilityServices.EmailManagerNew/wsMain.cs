/*
 * Holds the subscriber lists for twenty-five events on a SOAP client proxy class derived from
 * SoapHttpClientProtocol, each event backed by a private delegate field of its own handler type.
 * Every add and remove accessor follows one lock-free pattern: read the field, build a new
 * delegate with Delegate.Combine or Delegate.Remove, and publish it with
 * Interlocked.CompareExchange, retrying until no other thread changed the field in between.
 * Delegates are immutable, so the field is only ever swapped for a whole new instance, and any
 * reader sees a complete invocation list. Outside the class these events only support += and -=;
 * invoking a list has to go through the private field.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for ProductSearchChannelCompleted. It is null while nobody is subscribed,
        /// and otherwise holds the current combined delegate, which is replaced as a whole on each
        /// successful add or remove.
        /// </summary>
        private ProductSearchChannelCompletedEventHandler ProductSearchChannelCompletedEvent;
        
        /// <summary>
        /// Plays the same role for GetNetworkIntegTransactionCompleted. The accessors reach it by
        /// ref inside CompareExchange, which needs a real field, so it cannot be turned into a
        /// property without changing them.
        /// </summary>
        private GetNetworkIntegTransactionCompletedEventHandler GetNetworkIntegTransactionCompletedEvent;
        
        /// <summary>
        /// Each backing field is named after its event with an Event suffix. Renaming either one
        /// means updating the accessor pair that refers to the field by ref.
        /// </summary>
        private ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent;
        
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
        
        private ImportAndSaveANSFileCompletedEventHandler ImportAndSaveANSFileCompletedEvent;
        
        private ExistingCustomerCompletedEventHandler ExistingCustomerCompletedEvent;
        
        private ExistingCustomerToTheNetworkCompletedEventHandler ExistingCustomerToTheNetworkCompletedEvent;
        
        private GetEbusinessProcessAdditionalSettingsCompletedEventHandler GetEbusinessProcessAdditionalSettingsCompletedEvent;
        
        private GetNetworkListCompletedEventHandler GetNetworkListCompletedEvent;
        
        private GetSystemSettingsOnLoginCompletedEventHandler GetSystemSettingsOnLoginCompletedEvent;
        
        private EmployeeLoginWithLockingCompletedEventHandler EmployeeLoginWithLockingCompletedEvent;
        
        private InitDataByteListOptimizedCompletedEventHandler InitDataByteListOptimizedCompletedEvent;
        
        private SiteListNewCompletedEventHandler SiteListNewCompletedEvent;
        
        private GetCustomersforAccManagerCompletedEventHandler GetCustomersforAccManagerCompletedEvent;
        
        private CustomerListForSaleWithAddressListCompletedEventHandler CustomerListForSaleWithAddressListCompletedEvent;
        
        /// <summary>
        /// Last backing field. Each of the 25 fields here is paired with exactly one event below,
        /// and no two events share a field.
        /// </summary>
        private GetCv2AvsCheckLookUpCompletedEventHandler GetCv2AvsCheckLookUpCompletedEvent;
        
        /// <summary>
        /// Subscribers attach with += and detach with -=, and the two accessors below implement
        /// those operators. They never take a lock; instead they retry when another thread got in
        /// first.
        /// </summary>
        public event ProductSearchChannelCompletedEventHandler ProductSearchChannelCompleted {
            // The add path appends value to the invocation list, so handlers are invoked in the
            // order they were added.
            add {
                // The snapshot is read once before the loop. After a failed swap, the loop reuses
                // the value CompareExchange returned instead of reading the field again.
                ProductSearchChannelCompletedEventHandler inValue1 = this.ProductSearchChannelCompletedEvent;
                // Holds the list that this pass's new delegate was built from. The exit test
                // compares the exchange result against it.
                ProductSearchChannelCompletedEventHandler trueValue1;
                // The retry loop exits once CompareExchange reports that the field still held the
                // snapshot, meaning the swap took effect. Example: threads T1 and T2 both read
                // null, and T2 stores B first. T1's exchange fails and returns B, so T1 builds B+A
                // on the next pass and stores it, and neither handler is lost.
                do {
                    trueValue1 = inValue1;
                    // Delegate.Combine returns value itself when the snapshot is null, and returns
                    // the snapshot when value is null. So the first subscriber is stored as is,
                    // and adding null changes nothing. Otherwise Combine returns a new multicast
                    // delegate and leaves trueValue1 untouched.
                    ProductSearchChannelCompletedEventHandler value1 = ((ProductSearchChannelCompletedEventHandler)(System.Delegate.Combine(trueValue1, value)));
                    // Writes value1 only if the field still references trueValue1, and returns
                    // whatever the field held at that instant. The compare and the write happen as
                    // one atomic step.
                    inValue1 = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelCompletedEvent, value1, trueValue1);
                } while ((object)inValue1 != (object)trueValue1);
            }
            // The remove path mirrors the add path but builds the new list with Delegate.Remove.
            remove {
                ProductSearchChannelCompletedEventHandler inValue2 = this.ProductSearchChannelCompletedEvent;
                ProductSearchChannelCompletedEventHandler trueValue2;
                do {
                    trueValue2 = inValue2;
                    // Delegate.Remove drops the last occurrence of value's invocation list: with
                    // handlers A, B, A it leaves A, B. If value is absent, the snapshot comes back
                    // unchanged, and removing the only handler yields null.
                    ProductSearchChannelCompletedEventHandler value2 = ((ProductSearchChannelCompletedEventHandler)(System.Delegate.Remove(trueValue2, value)));
                    // When Remove returned the same instance, this exchange swaps the field for
                    // itself and the loop ends after one pass, so removing a handler that was
                    // never added is a silent no-op.
                    inValue2 = System.Threading.Interlocked.CompareExchange(ref this.ProductSearchChannelCompletedEvent, value2, trueValue2);
                } while ((object)inValue2 != (object)trueValue2);
            }
        }
        
        /// <summary>
        /// Uses the same add/remove pattern for its own field. A change to one accessor pair does
        /// not affect any other event, since each pair reaches only its own backing field.
        /// </summary>
        public event GetNetworkIntegTransactionCompletedEventHandler GetNetworkIntegTransactionCompleted {
            add {
                GetNetworkIntegTransactionCompletedEventHandler inValue3 = this.GetNetworkIntegTransactionCompletedEvent;
                GetNetworkIntegTransactionCompletedEventHandler trueValue3;
                // The exit test casts both sides to object, so the comparison is by reference. The
                // delegate == operator compares invocation lists, and a different but equal list
                // could end the loop even though the exchange had failed.
                do {
                    trueValue3 = inValue3;
                    GetNetworkIntegTransactionCompletedEventHandler value3 = ((GetNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Combine(trueValue3, value)));
                    // Interlocked.CompareExchange acts as a full memory barrier. A stale initial
                    // read of the field therefore costs one extra pass, not a lost update.
                    inValue3 = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkIntegTransactionCompletedEvent, value3, trueValue3);
                } while ((object)inValue3 != (object)trueValue3);
            }
            // On an empty event, Remove(null, value) returns null and the exchange compares null
            // with null and succeeds, so -= does nothing and throws nothing.
            remove {
                GetNetworkIntegTransactionCompletedEventHandler inValue4 = this.GetNetworkIntegTransactionCompletedEvent;
                GetNetworkIntegTransactionCompletedEventHandler trueValue4;
                do {
                    trueValue4 = inValue4;
                    // The cast is needed because Delegate.Remove is typed as returning Delegate.
                    // Here the result is either null or a delegate of this handler type.
                    GetNetworkIntegTransactionCompletedEventHandler value4 = ((GetNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Remove(trueValue4, value)));
                    inValue4 = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkIntegTransactionCompletedEvent, value4, trueValue4);
                } while ((object)inValue4 != (object)trueValue4);
            }
        }
        
        /// <summary>
        /// Subscribing the same handler twice creates two entries, so it runs twice and needs two
        /// -= to be fully removed.
        /// </summary>
        public event ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler ConnectionProductSearchByConnectionTypeAndPrepayCompleted {
            add {
                ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler inValue5 = this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent;
                ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler trueValue5;
                do {
                    trueValue5 = inValue5;
                    // Delegate.Combine throws ArgumentException when its arguments are of
                    // different delegate types. Here both are statically this sealed handler type,
                    // so that case does not arise.
                    ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler value5 = ((ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler)(System.Delegate.Combine(trueValue5, value)));
                    inValue5 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent, value5, trueValue5);
                } while ((object)inValue5 != (object)trueValue5);
            }
            // A multi-handler value is removed only where its whole sequence appears contiguously,
            // taking the end-most match. Example: removing A+B from A, B, C gives C, but from A,
            // C, B nothing changes.
            remove {
                ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler inValue6 = this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent;
                ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler trueValue6;
                do {
                    trueValue6 = inValue6;
                    ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler value6 = ((ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventHandler)(System.Delegate.Remove(trueValue6, value)));
                    inValue6 = System.Threading.Interlocked.CompareExchange(ref this.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent, value6, trueValue6);
                } while ((object)inValue6 != (object)trueValue6);
            }
        }
        
        /// <summary>
        /// This event has no raise accessor, so it can only be raised through its backing field.
        /// Copying that field to a local before invoking gives a fixed list even if another thread
        /// swaps the field meanwhile.
        /// </summary>
        public event SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionByteCompleted {
            add {
                SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler inValue7 = this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent;
                SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler trueValue7;
                // Under contention this loop can spin several times. Each failed pass means
                // another thread's exchange succeeded, so some caller always makes progress.
                do {
                    trueValue7 = inValue7;
                    SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler value7 = ((SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler)(System.Delegate.Combine(trueValue7, value)));
                    inValue7 = System.Threading.Interlocked.CompareExchange(ref this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent, value7, trueValue7);
                } while ((object)inValue7 != (object)trueValue7);
            }
            // A handler removed here can still run once if another caller already read the old
            // list, because that caller holds the previous immutable delegate.
            remove {
                SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler inValue8 = this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent;
                SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler trueValue8;
                do {
                    trueValue8 = inValue8;
                    SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler value8 = ((SearchConnectionsWithNetworkIntegTransactionByteCompletedEventHandler)(System.Delegate.Remove(trueValue8, value)));
                    inValue8 = System.Threading.Interlocked.CompareExchange(ref this.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent, value8, trueValue8);
                } while ((object)inValue8 != (object)trueValue8);
            }
        }
        
        /// <summary>
        /// Its field and accessors are separate from the Byte variant above, so subscribing to one
        /// does not subscribe to the other.
        /// </summary>
        public event SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler SearchConnectionsWithNetworkIntegTransactionCompleted {
            add {
                SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler inValue9 = this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent;
                SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler trueValue9;
                do {
                    // trueValue9 is reset from inValue9 at the top of each pass. inValue9 holds
                    // either the first read or the value CompareExchange last found in the field.
                    trueValue9 = inValue9;
                    SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler value9 = ((SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Combine(trueValue9, value)));
                    inValue9 = System.Threading.Interlocked.CompareExchange(ref this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent, value9, trueValue9);
                } while ((object)inValue9 != (object)trueValue9);
            }
            remove {
                SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler inValue10 = this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent;
                SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler trueValue10;
                do {
                    trueValue10 = inValue10;
                    SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler value10 = ((SearchConnectionsWithNetworkIntegTransactionCompletedEventHandler)(System.Delegate.Remove(trueValue10, value)));
                    inValue10 = System.Threading.Interlocked.CompareExchange(ref this.SearchConnectionsWithNetworkIntegTransactionCompletedEvent, value10, trueValue10);
                } while ((object)inValue10 != (object)trueValue10);
            }
        }
        
        /// <summary>
        /// A failed exchange is detected only by the exit test, not by an exception. When the
        /// snapshot is null, the first successful add stores the caller's own delegate instance
        /// with no wrapper.
        /// </summary>
        public event GetReferenceDataCompletedEventHandler GetReferenceDataCompleted {
            add {
                GetReferenceDataCompletedEventHandler inValue11 = this.GetReferenceDataCompletedEvent;
                GetReferenceDataCompletedEventHandler trueValue11;
                do {
                    trueValue11 = inValue11;
                    GetReferenceDataCompletedEventHandler value11 = ((GetReferenceDataCompletedEventHandler)(System.Delegate.Combine(trueValue11, value)));
                    inValue11 = System.Threading.Interlocked.CompareExchange(ref this.GetReferenceDataCompletedEvent, value11, trueValue11);
                } while ((object)inValue11 != (object)trueValue11);
            }
            // Worked removal with two handlers attached: the field holds A+B, Remove(A+B, B)
            // returns A, and the exchange stores A only if the field still references that same
            // A+B instance.
            remove {
                GetReferenceDataCompletedEventHandler inValue12 = this.GetReferenceDataCompletedEvent;
                GetReferenceDataCompletedEventHandler trueValue12;
                do {
                    trueValue12 = inValue12;
                    GetReferenceDataCompletedEventHandler value12 = ((GetReferenceDataCompletedEventHandler)(System.Delegate.Remove(trueValue12, value)));
                    inValue12 = System.Threading.Interlocked.CompareExchange(ref this.GetReferenceDataCompletedEvent, value12, trueValue12);
                } while ((object)inValue12 != (object)trueValue12);
            }
        }
        
        /// <summary>
        /// Each accessor runs on the thread that executes += or -=. Nothing here hands the work to
        /// another thread or context.
        /// </summary>
        public event GetBusinessURLPartCompletedEventHandler GetBusinessURLPartCompleted {
            add {
                GetBusinessURLPartCompletedEventHandler inValue13 = this.GetBusinessURLPartCompletedEvent;
                GetBusinessURLPartCompletedEventHandler trueValue13;
                do {
                    trueValue13 = inValue13;
                    GetBusinessURLPartCompletedEventHandler value13 = ((GetBusinessURLPartCompletedEventHandler)(System.Delegate.Combine(trueValue13, value)));
                    inValue13 = System.Threading.Interlocked.CompareExchange(ref this.GetBusinessURLPartCompletedEvent, value13, trueValue13);
                } while ((object)inValue13 != (object)trueValue13);
            }
            // With A, B, C subscribed, -= B gives A, C. A second -= B then finds no match and
            // leaves A, C as they are.
            remove {
                GetBusinessURLPartCompletedEventHandler inValue14 = this.GetBusinessURLPartCompletedEvent;
                GetBusinessURLPartCompletedEventHandler trueValue14;
                do {
                    trueValue14 = inValue14;
                    GetBusinessURLPartCompletedEventHandler value14 = ((GetBusinessURLPartCompletedEventHandler)(System.Delegate.Remove(trueValue14, value)));
                    inValue14 = System.Threading.Interlocked.CompareExchange(ref this.GetBusinessURLPartCompletedEvent, value14, trueValue14);
                } while ((object)inValue14 != (object)trueValue14);
            }
        }
        
        /// <summary>
        /// value is the accessor's implicit parameter: the handler on the right of += or -=. If it
        /// is itself multicast, X+Y, both entries are appended in that order.
        /// </summary>
        public event B2BCustomerSaveCompletedEventHandler B2BCustomerSaveCompleted {
            add {
                B2BCustomerSaveCompletedEventHandler inValue15 = this.B2BCustomerSaveCompletedEvent;
                B2BCustomerSaveCompletedEventHandler trueValue15;
                do {
                    trueValue15 = inValue15;
                    B2BCustomerSaveCompletedEventHandler value15 = ((B2BCustomerSaveCompletedEventHandler)(System.Delegate.Combine(trueValue15, value)));
                    inValue15 = System.Threading.Interlocked.CompareExchange(ref this.B2BCustomerSaveCompletedEvent, value15, trueValue15);
                } while ((object)inValue15 != (object)trueValue15);
            }
            // The list removed is matched by delegate equality. A handler matches when it has the
            // same target object and method, so a new delegate built from the same instance method
            // unsubscribes the earlier one.
            remove {
                B2BCustomerSaveCompletedEventHandler inValue16 = this.B2BCustomerSaveCompletedEvent;
                B2BCustomerSaveCompletedEventHandler trueValue16;
                do {
                    trueValue16 = inValue16;
                    B2BCustomerSaveCompletedEventHandler value16 = ((B2BCustomerSaveCompletedEventHandler)(System.Delegate.Remove(trueValue16, value)));
                    inValue16 = System.Threading.Interlocked.CompareExchange(ref this.B2BCustomerSaveCompletedEvent, value16, trueValue16);
                } while ((object)inValue16 != (object)trueValue16);
            }
        }
        
        /// <summary>
        /// Combine allocates before any exchange runs. If it throws, the field keeps its old value
        /// and no partial list is ever published.
        /// </summary>
        public event SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler SaleHandsetTariffMatrixByteListWithGPCompleted {
            add {
                SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler inValue17 = this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent;
                SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler trueValue17;
                do {
                    trueValue17 = inValue17;
                    SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler value17 = ((SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler)(System.Delegate.Combine(trueValue17, value)));
                    inValue17 = System.Threading.Interlocked.CompareExchange(ref this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent, value17, trueValue17);
                } while ((object)inValue17 != (object)trueValue17);
            }
            // Two separately written lambdas are distinct methods. A -= with a fresh lambda
            // therefore finds no match and leaves the list unchanged.
            remove {
                SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler inValue18 = this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent;
                SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler trueValue18;
                do {
                    trueValue18 = inValue18;
                    SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler value18 = ((SaleHandsetTariffMatrixByteListWithGPCompletedEventHandler)(System.Delegate.Remove(trueValue18, value)));
                    inValue18 = System.Threading.Interlocked.CompareExchange(ref this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent, value18, trueValue18);
                } while ((object)inValue18 != (object)trueValue18);
            }
        }
        
        /// <summary>
        /// The stored delegate holds strong references to each handler's target. A subscribed
        /// object stays reachable for as long as this proxy does, until it is removed.
        /// </summary>
        public event ListProofFieldCompletedEventHandler ListProofFieldCompleted {
            add {
                ListProofFieldCompletedEventHandler inValue19 = this.ListProofFieldCompletedEvent;
                ListProofFieldCompletedEventHandler trueValue19;
                do {
                    trueValue19 = inValue19;
                    ListProofFieldCompletedEventHandler value19 = ((ListProofFieldCompletedEventHandler)(System.Delegate.Combine(trueValue19, value)));
                    inValue19 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldCompletedEvent, value19, trueValue19);
                } while ((object)inValue19 != (object)trueValue19);
            }
            // The snapshot is never changed in place, so it remains a valid base for building the
            // next list. Only the publish step can fail and force a retry.
            remove {
                ListProofFieldCompletedEventHandler inValue20 = this.ListProofFieldCompletedEvent;
                ListProofFieldCompletedEventHandler trueValue20;
                do {
                    trueValue20 = inValue20;
                    ListProofFieldCompletedEventHandler value20 = ((ListProofFieldCompletedEventHandler)(System.Delegate.Remove(trueValue20, value)));
                    inValue20 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldCompletedEvent, value20, trueValue20);
                } while ((object)inValue20 != (object)trueValue20);
            }
        }
        
        /// <summary>
        /// Each accessor is atomic by itself. Adding to two different events, though, is two
        /// separate swaps, and another thread can see one without the other.
        /// </summary>
        public event ListProofFieldValueCompletedEventHandler ListProofFieldValueCompleted {
            add {
                ListProofFieldValueCompletedEventHandler inValue21 = this.ListProofFieldValueCompletedEvent;
                ListProofFieldValueCompletedEventHandler trueValue21;
                do {
                    trueValue21 = inValue21;
                    ListProofFieldValueCompletedEventHandler value21 = ((ListProofFieldValueCompletedEventHandler)(System.Delegate.Combine(trueValue21, value)));
                    inValue21 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldValueCompletedEvent, value21, trueValue21);
                } while ((object)inValue21 != (object)trueValue21);
            }
            // Remove(list, null) returns the list unchanged, so -= null costs one exchange and
            // alters nothing.
            remove {
                ListProofFieldValueCompletedEventHandler inValue22 = this.ListProofFieldValueCompletedEvent;
                ListProofFieldValueCompletedEventHandler trueValue22;
                do {
                    trueValue22 = inValue22;
                    ListProofFieldValueCompletedEventHandler value22 = ((ListProofFieldValueCompletedEventHandler)(System.Delegate.Remove(trueValue22, value)));
                    inValue22 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldValueCompletedEvent, value22, trueValue22);
                } while ((object)inValue22 != (object)trueValue22);
            }
        }
        
        /// <summary>
        /// Every pass that changes the list allocates a new delegate. A retry discards the one
        /// built in the failed pass and rebuilds from the newer snapshot.
        /// </summary>
        public event ListProofFieldValueForProofCompletedEventHandler ListProofFieldValueForProofCompleted {
            add {
                ListProofFieldValueForProofCompletedEventHandler inValue23 = this.ListProofFieldValueForProofCompletedEvent;
                ListProofFieldValueForProofCompletedEventHandler trueValue23;
                do {
                    trueValue23 = inValue23;
                    ListProofFieldValueForProofCompletedEventHandler value23 = ((ListProofFieldValueForProofCompletedEventHandler)(System.Delegate.Combine(trueValue23, value)));
                    inValue23 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldValueForProofCompletedEvent, value23, trueValue23);
                } while ((object)inValue23 != (object)trueValue23);
            }
            // Remove compares against the snapshot taken this pass. If another thread added the
            // same handler meanwhile, the retry removes the last copy present in the newer list.
            remove {
                ListProofFieldValueForProofCompletedEventHandler inValue24 = this.ListProofFieldValueForProofCompletedEvent;
                ListProofFieldValueForProofCompletedEventHandler trueValue24;
                do {
                    trueValue24 = inValue24;
                    ListProofFieldValueForProofCompletedEventHandler value24 = ((ListProofFieldValueForProofCompletedEventHandler)(System.Delegate.Remove(trueValue24, value)));
                    inValue24 = System.Threading.Interlocked.CompareExchange(ref this.ListProofFieldValueForProofCompletedEvent, value24, trueValue24);
                } while ((object)inValue24 != (object)trueValue24);
            }
        }
        
        /// <summary>
        /// The loop has no retry limit and no back-off. With two threads racing, each retry follows
        /// only after the rival's exchange has succeeded.
        /// </summary>
        public event GetSupplierSiteCodeCompletedEventHandler GetSupplierSiteCodeCompleted {
            add {
                GetSupplierSiteCodeCompletedEventHandler inValue25 = this.GetSupplierSiteCodeCompletedEvent;
                GetSupplierSiteCodeCompletedEventHandler trueValue25;
                do {
                    trueValue25 = inValue25;
                    GetSupplierSiteCodeCompletedEventHandler value25 = ((GetSupplierSiteCodeCompletedEventHandler)(System.Delegate.Combine(trueValue25, value)));
                    inValue25 = System.Threading.Interlocked.CompareExchange(ref this.GetSupplierSiteCodeCompletedEvent, value25, trueValue25);
                } while ((object)inValue25 != (object)trueValue25);
            }
            // The field is null rather than an empty delegate whenever no handlers remain, because
            // Remove returns null instead of a list with no entries.
            remove {
                GetSupplierSiteCodeCompletedEventHandler inValue26 = this.GetSupplierSiteCodeCompletedEvent;
                GetSupplierSiteCodeCompletedEventHandler trueValue26;
                do {
                    trueValue26 = inValue26;
                    GetSupplierSiteCodeCompletedEventHandler value26 = ((GetSupplierSiteCodeCompletedEventHandler)(System.Delegate.Remove(trueValue26, value)));
                    inValue26 = System.Threading.Interlocked.CompareExchange(ref this.GetSupplierSiteCodeCompletedEvent, value26, trueValue26);
                } while ((object)inValue26 != (object)trueValue26);
            }
        }
        
        /// <summary>
        /// Handlers are kept in insertion order and duplicates are allowed. Nothing here checks
        /// whether value is already in the list before appending it.
        /// </summary>
        public event ImportAndSaveANSFileCompletedEventHandler ImportAndSaveANSFileCompleted {
            add {
                ImportAndSaveANSFileCompletedEventHandler inValue27 = this.ImportAndSaveANSFileCompletedEvent;
                ImportAndSaveANSFileCompletedEventHandler trueValue27;
                do {
                    trueValue27 = inValue27;
                    ImportAndSaveANSFileCompletedEventHandler value27 = ((ImportAndSaveANSFileCompletedEventHandler)(System.Delegate.Combine(trueValue27, value)));
                    inValue27 = System.Threading.Interlocked.CompareExchange(ref this.ImportAndSaveANSFileCompletedEvent, value27, trueValue27);
                } while ((object)inValue27 != (object)trueValue27);
            }
            // Uses the same compare-and-swap removal as the other events. The retry test stays a
            // reference comparison for the reasons given at the
            // GetNetworkIntegTransactionCompleted accessors.
            remove {
                ImportAndSaveANSFileCompletedEventHandler inValue28 = this.ImportAndSaveANSFileCompletedEvent;
                ImportAndSaveANSFileCompletedEventHandler trueValue28;
                do {
                    trueValue28 = inValue28;
                    ImportAndSaveANSFileCompletedEventHandler value28 = ((ImportAndSaveANSFileCompletedEventHandler)(System.Delegate.Remove(trueValue28, value)));
                    inValue28 = System.Threading.Interlocked.CompareExchange(ref this.ImportAndSaveANSFileCompletedEvent, value28, trueValue28);
                } while ((object)inValue28 != (object)trueValue28);
            }
        }
        
        /// <summary>
        /// Returns nothing to the subscriber. A caller cannot tell from += whether it took one pass
        /// or several.
        /// </summary>
        public event ExistingCustomerCompletedEventHandler ExistingCustomerCompleted {
            add {
                ExistingCustomerCompletedEventHandler inValue29 = this.ExistingCustomerCompletedEvent;
                ExistingCustomerCompletedEventHandler trueValue29;
                do {
                    trueValue29 = inValue29;
                    ExistingCustomerCompletedEventHandler value29 = ((ExistingCustomerCompletedEventHandler)(System.Delegate.Combine(trueValue29, value)));
                    inValue29 = System.Threading.Interlocked.CompareExchange(ref this.ExistingCustomerCompletedEvent, value29, trueValue29);
                } while ((object)inValue29 != (object)trueValue29);
            }
            // Removing a handler during its own invocation changes only the field. The list
            // already being invoked still holds every entry it started with.
            remove {
                ExistingCustomerCompletedEventHandler inValue30 = this.ExistingCustomerCompletedEvent;
                ExistingCustomerCompletedEventHandler trueValue30;
                do {
                    trueValue30 = inValue30;
                    ExistingCustomerCompletedEventHandler value30 = ((ExistingCustomerCompletedEventHandler)(System.Delegate.Remove(trueValue30, value)));
                    inValue30 = System.Threading.Interlocked.CompareExchange(ref this.ExistingCustomerCompletedEvent, value30, trueValue30);
                } while ((object)inValue30 != (object)trueValue30);
            }
        }
        
        /// <summary>
        /// A handler added from inside another handler's invocation goes into the new field value
        /// only. It first runs on the next raise that reads the field.
        /// </summary>
        public event ExistingCustomerToTheNetworkCompletedEventHandler ExistingCustomerToTheNetworkCompleted {
            add {
                ExistingCustomerToTheNetworkCompletedEventHandler inValue31 = this.ExistingCustomerToTheNetworkCompletedEvent;
                ExistingCustomerToTheNetworkCompletedEventHandler trueValue31;
                do {
                    trueValue31 = inValue31;
                    ExistingCustomerToTheNetworkCompletedEventHandler value31 = ((ExistingCustomerToTheNetworkCompletedEventHandler)(System.Delegate.Combine(trueValue31, value)));
                    inValue31 = System.Threading.Interlocked.CompareExchange(ref this.ExistingCustomerToTheNetworkCompletedEvent, value31, trueValue31);
                } while ((object)inValue31 != (object)trueValue31);
            }
            // The end-most match rule means that with A, B, A subscribed, one -= A leaves A, B and
            // a second leaves B.
            remove {
                ExistingCustomerToTheNetworkCompletedEventHandler inValue32 = this.ExistingCustomerToTheNetworkCompletedEvent;
                ExistingCustomerToTheNetworkCompletedEventHandler trueValue32;
                do {
                    trueValue32 = inValue32;
                    ExistingCustomerToTheNetworkCompletedEventHandler value32 = ((ExistingCustomerToTheNetworkCompletedEventHandler)(System.Delegate.Remove(trueValue32, value)));
                    inValue32 = System.Threading.Interlocked.CompareExchange(ref this.ExistingCustomerToTheNetworkCompletedEvent, value32, trueValue32);
                } while ((object)inValue32 != (object)trueValue32);
            }
        }
        
        /// <summary>
        /// The loop reads the field once and then relies on CompareExchange results, so its cost
        /// grows only with contention, not with the number of subscribers.
        /// </summary>
        public event GetEbusinessProcessAdditionalSettingsCompletedEventHandler GetEbusinessProcessAdditionalSettingsCompleted {
            add {
                GetEbusinessProcessAdditionalSettingsCompletedEventHandler inValue33 = this.GetEbusinessProcessAdditionalSettingsCompletedEvent;
                GetEbusinessProcessAdditionalSettingsCompletedEventHandler trueValue33;
                do {
                    trueValue33 = inValue33;
                    GetEbusinessProcessAdditionalSettingsCompletedEventHandler value33 = ((GetEbusinessProcessAdditionalSettingsCompletedEventHandler)(System.Delegate.Combine(trueValue33, value)));
                    inValue33 = System.Threading.Interlocked.CompareExchange(ref this.GetEbusinessProcessAdditionalSettingsCompletedEvent, value33, trueValue33);
                } while ((object)inValue33 != (object)trueValue33);
            }
            // Remove scans the snapshot's invocation list, so its work grows with the number of
            // subscribers. The exchange itself is a single pointer-sized swap.
            remove {
                GetEbusinessProcessAdditionalSettingsCompletedEventHandler inValue34 = this.GetEbusinessProcessAdditionalSettingsCompletedEvent;
                GetEbusinessProcessAdditionalSettingsCompletedEventHandler trueValue34;
                do {
                    trueValue34 = inValue34;
                    GetEbusinessProcessAdditionalSettingsCompletedEventHandler value34 = ((GetEbusinessProcessAdditionalSettingsCompletedEventHandler)(System.Delegate.Remove(trueValue34, value)));
                    inValue34 = System.Threading.Interlocked.CompareExchange(ref this.GetEbusinessProcessAdditionalSettingsCompletedEvent, value34, trueValue34);
                } while ((object)inValue34 != (object)trueValue34);
            }
        }
        
        /// <summary>
        /// Adding the same handler instance to two different events here puts one entry in each
        /// field, and each entry needs its own -=.
        /// </summary>
        public event GetNetworkListCompletedEventHandler GetNetworkListCompleted {
            add {
                GetNetworkListCompletedEventHandler inValue35 = this.GetNetworkListCompletedEvent;
                GetNetworkListCompletedEventHandler trueValue35;
                do {
                    trueValue35 = inValue35;
                    GetNetworkListCompletedEventHandler value35 = ((GetNetworkListCompletedEventHandler)(System.Delegate.Combine(trueValue35, value)));
                    inValue35 = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkListCompletedEvent, value35, trueValue35);
                } while ((object)inValue35 != (object)trueValue35);
            }
            // If two threads remove the same single handler at once, the first exchange stores
            // null. The second then retries on null and ends as a no-op.
            remove {
                GetNetworkListCompletedEventHandler inValue36 = this.GetNetworkListCompletedEvent;
                GetNetworkListCompletedEventHandler trueValue36;
                do {
                    trueValue36 = inValue36;
                    GetNetworkListCompletedEventHandler value36 = ((GetNetworkListCompletedEventHandler)(System.Delegate.Remove(trueValue36, value)));
                    inValue36 = System.Threading.Interlocked.CompareExchange(ref this.GetNetworkListCompletedEvent, value36, trueValue36);
                } while ((object)inValue36 != (object)trueValue36);
            }
        }
        
        /// <summary>
        /// The retry condition does not re-read the field. It relies solely on what CompareExchange
        /// returned for this exact attempt.
        /// </summary>
        public event GetSystemSettingsOnLoginCompletedEventHandler GetSystemSettingsOnLoginCompleted {
            add {
                GetSystemSettingsOnLoginCompletedEventHandler inValue37 = this.GetSystemSettingsOnLoginCompletedEvent;
                GetSystemSettingsOnLoginCompletedEventHandler trueValue37;
                do {
                    trueValue37 = inValue37;
                    GetSystemSettingsOnLoginCompletedEventHandler value37 = ((GetSystemSettingsOnLoginCompletedEventHandler)(System.Delegate.Combine(trueValue37, value)));
                    inValue37 = System.Threading.Interlocked.CompareExchange(ref this.GetSystemSettingsOnLoginCompletedEvent, value37, trueValue37);
                } while ((object)inValue37 != (object)trueValue37);
            }
            // Concurrent add and remove of different handlers serialize through the exchange. The
            // final list contains the added one and lacks the removed one, whichever thread wins
            // first.
            remove {
                GetSystemSettingsOnLoginCompletedEventHandler inValue38 = this.GetSystemSettingsOnLoginCompletedEvent;
                GetSystemSettingsOnLoginCompletedEventHandler trueValue38;
                do {
                    trueValue38 = inValue38;
                    GetSystemSettingsOnLoginCompletedEventHandler value38 = ((GetSystemSettingsOnLoginCompletedEventHandler)(System.Delegate.Remove(trueValue38, value)));
                    inValue38 = System.Threading.Interlocked.CompareExchange(ref this.GetSystemSettingsOnLoginCompletedEvent, value38, trueValue38);
                } while ((object)inValue38 != (object)trueValue38);
            }
        }
        
        /// <summary>
        /// Like every event in this class, this one is reachable by subscribers only through these
        /// two accessors. The field itself stays private.
        /// </summary>
        public event EmployeeLoginWithLockingCompletedEventHandler EmployeeLoginWithLockingCompleted {
            add {
                EmployeeLoginWithLockingCompletedEventHandler inValue39 = this.EmployeeLoginWithLockingCompletedEvent;
                EmployeeLoginWithLockingCompletedEventHandler trueValue39;
                do {
                    trueValue39 = inValue39;
                    EmployeeLoginWithLockingCompletedEventHandler value39 = ((EmployeeLoginWithLockingCompletedEventHandler)(System.Delegate.Combine(trueValue39, value)));
                    inValue39 = System.Threading.Interlocked.CompareExchange(ref this.EmployeeLoginWithLockingCompletedEvent, value39, trueValue39);
                } while ((object)inValue39 != (object)trueValue39);
            }
            // A removal that finds its handler gone because another thread removed it first ends
            // with the list unchanged, not with an error.
            remove {
                EmployeeLoginWithLockingCompletedEventHandler inValue40 = this.EmployeeLoginWithLockingCompletedEvent;
                EmployeeLoginWithLockingCompletedEventHandler trueValue40;
                do {
                    trueValue40 = inValue40;
                    EmployeeLoginWithLockingCompletedEventHandler value40 = ((EmployeeLoginWithLockingCompletedEventHandler)(System.Delegate.Remove(trueValue40, value)));
                    inValue40 = System.Threading.Interlocked.CompareExchange(ref this.EmployeeLoginWithLockingCompletedEvent, value40, trueValue40);
                } while ((object)inValue40 != (object)trueValue40);
            }
        }
        
        /// <summary>
        /// Follows the identical add pattern: the snapshot, the Combine, the exchange and the
        /// reference test each play the same role as in the first event.
        /// </summary>
        public event InitDataByteListOptimizedCompletedEventHandler InitDataByteListOptimizedCompleted {
            add {
                InitDataByteListOptimizedCompletedEventHandler inValue41 = this.InitDataByteListOptimizedCompletedEvent;
                InitDataByteListOptimizedCompletedEventHandler trueValue41;
                do {
                    trueValue41 = inValue41;
                    InitDataByteListOptimizedCompletedEventHandler value41 = ((InitDataByteListOptimizedCompletedEventHandler)(System.Delegate.Combine(trueValue41, value)));
                    inValue41 = System.Threading.Interlocked.CompareExchange(ref this.InitDataByteListOptimizedCompletedEvent, value41, trueValue41);
                } while ((object)inValue41 != (object)trueValue41);
            }
            // Yields null once the last handler is removed, so code that raises this event has to
            // treat a null field as having no subscribers.
            remove {
                InitDataByteListOptimizedCompletedEventHandler inValue42 = this.InitDataByteListOptimizedCompletedEvent;
                InitDataByteListOptimizedCompletedEventHandler trueValue42;
                do {
                    trueValue42 = inValue42;
                    InitDataByteListOptimizedCompletedEventHandler value42 = ((InitDataByteListOptimizedCompletedEventHandler)(System.Delegate.Remove(trueValue42, value)));
                    inValue42 = System.Threading.Interlocked.CompareExchange(ref this.InitDataByteListOptimizedCompletedEvent, value42, trueValue42);
                } while ((object)inValue42 != (object)trueValue42);
            }
        }
        
        /// <summary>
        /// Because each add builds from the snapshot and publishes atomically, two concurrent adds
        /// of A and B end with both present, in the order their exchanges succeeded.
        /// </summary>
        public event SiteListNewCompletedEventHandler SiteListNewCompleted {
            add {
                SiteListNewCompletedEventHandler inValue43 = this.SiteListNewCompletedEvent;
                SiteListNewCompletedEventHandler trueValue43;
                do {
                    trueValue43 = inValue43;
                    SiteListNewCompletedEventHandler value43 = ((SiteListNewCompletedEventHandler)(System.Delegate.Combine(trueValue43, value)));
                    inValue43 = System.Threading.Interlocked.CompareExchange(ref this.SiteListNewCompletedEvent, value43, trueValue43);
                } while ((object)inValue43 != (object)trueValue43);
            }
            // The remove path never throws for an unknown or null handler. The only outcomes are a
            // shorter list, the same list, or null.
            remove {
                SiteListNewCompletedEventHandler inValue44 = this.SiteListNewCompletedEvent;
                SiteListNewCompletedEventHandler trueValue44;
                do {
                    trueValue44 = inValue44;
                    SiteListNewCompletedEventHandler value44 = ((SiteListNewCompletedEventHandler)(System.Delegate.Remove(trueValue44, value)));
                    inValue44 = System.Threading.Interlocked.CompareExchange(ref this.SiteListNewCompletedEvent, value44, trueValue44);
                } while ((object)inValue44 != (object)trueValue44);
            }
        }
        
        /// <summary>
        /// Starts empty, since the backing field's default value is null until the first +=
        /// succeeds.
        /// </summary>
        public event GetCustomersforAccManagerCompletedEventHandler GetCustomersforAccManagerCompleted {
            add {
                GetCustomersforAccManagerCompletedEventHandler inValue45 = this.GetCustomersforAccManagerCompletedEvent;
                GetCustomersforAccManagerCompletedEventHandler trueValue45;
                do {
                    trueValue45 = inValue45;
                    GetCustomersforAccManagerCompletedEventHandler value45 = ((GetCustomersforAccManagerCompletedEventHandler)(System.Delegate.Combine(trueValue45, value)));
                    inValue45 = System.Threading.Interlocked.CompareExchange(ref this.GetCustomersforAccManagerCompletedEvent, value45, trueValue45);
                } while ((object)inValue45 != (object)trueValue45);
            }
            // Removing the sole handler A: the snapshot is A, Remove(A, A) returns null, and the
            // exchange stores null if the field still references A.
            remove {
                GetCustomersforAccManagerCompletedEventHandler inValue46 = this.GetCustomersforAccManagerCompletedEvent;
                GetCustomersforAccManagerCompletedEventHandler trueValue46;
                do {
                    trueValue46 = inValue46;
                    GetCustomersforAccManagerCompletedEventHandler value46 = ((GetCustomersforAccManagerCompletedEventHandler)(System.Delegate.Remove(trueValue46, value)));
                    inValue46 = System.Threading.Interlocked.CompareExchange(ref this.GetCustomersforAccManagerCompletedEvent, value46, trueValue46);
                } while ((object)inValue46 != (object)trueValue46);
            }
        }
        
        /// <summary>
        /// A handler that is already invoking sees this field's later changes only on its next
        /// raise, because each raise works on whichever list instance it read.
        /// </summary>
        public event CustomerListForSaleWithAddressListCompletedEventHandler CustomerListForSaleWithAddressListCompleted {
            add {
                CustomerListForSaleWithAddressListCompletedEventHandler inValue47 = this.CustomerListForSaleWithAddressListCompletedEvent;
                CustomerListForSaleWithAddressListCompletedEventHandler trueValue47;
                do {
                    trueValue47 = inValue47;
                    CustomerListForSaleWithAddressListCompletedEventHandler value47 = ((CustomerListForSaleWithAddressListCompletedEventHandler)(System.Delegate.Combine(trueValue47, value)));
                    inValue47 = System.Threading.Interlocked.CompareExchange(ref this.CustomerListForSaleWithAddressListCompletedEvent, value47, trueValue47);
                } while ((object)inValue47 != (object)trueValue47);
            }
            // Retries only when the field changed between the snapshot and the exchange. With no
            // concurrent subscriber, one pass always suffices.
            remove {
                CustomerListForSaleWithAddressListCompletedEventHandler inValue48 = this.CustomerListForSaleWithAddressListCompletedEvent;
                CustomerListForSaleWithAddressListCompletedEventHandler trueValue48;
                do {
                    trueValue48 = inValue48;
                    CustomerListForSaleWithAddressListCompletedEventHandler value48 = ((CustomerListForSaleWithAddressListCompletedEventHandler)(System.Delegate.Remove(trueValue48, value)));
                    inValue48 = System.Threading.Interlocked.CompareExchange(ref this.CustomerListForSaleWithAddressListCompletedEvent, value48, trueValue48);
                } while ((object)inValue48 != (object)trueValue48);
            }
        }
        
        /// <summary>
        /// Final event, built with the same lock-free accessor pattern as every other event here.
        /// Adding a new event means pairing a new private field with its own add and remove loops
        /// in this form.
        /// </summary>
        public event GetCv2AvsCheckLookUpCompletedEventHandler GetCv2AvsCheckLookUpCompleted {
            add {
                GetCv2AvsCheckLookUpCompletedEventHandler inValue49 = this.GetCv2AvsCheckLookUpCompletedEvent;
                GetCv2AvsCheckLookUpCompletedEventHandler trueValue49;
                do {
                    trueValue49 = inValue49;
                    GetCv2AvsCheckLookUpCompletedEventHandler value49 = ((GetCv2AvsCheckLookUpCompletedEventHandler)(System.Delegate.Combine(trueValue49, value)));
                    inValue49 = System.Threading.Interlocked.CompareExchange(ref this.GetCv2AvsCheckLookUpCompletedEvent, value49, trueValue49);
                } while ((object)inValue49 != (object)trueValue49);
            }
            // Mirrors every other remove accessor in this class. The result is null when no
            // handlers remain, and otherwise a new list lacking the last match of value.
            remove {
                GetCv2AvsCheckLookUpCompletedEventHandler inValue50 = this.GetCv2AvsCheckLookUpCompletedEvent;
                GetCv2AvsCheckLookUpCompletedEventHandler trueValue50;
                do {
                    trueValue50 = inValue50;
                    GetCv2AvsCheckLookUpCompletedEventHandler value50 = ((GetCv2AvsCheckLookUpCompletedEventHandler)(System.Delegate.Remove(trueValue50, value)));
                    inValue50 = System.Threading.Interlocked.CompareExchange(ref this.GetCv2AvsCheckLookUpCompletedEvent, value50, trueValue50);
                } while ((object)inValue50 != (object)trueValue50);
            }
        }
    }
}
