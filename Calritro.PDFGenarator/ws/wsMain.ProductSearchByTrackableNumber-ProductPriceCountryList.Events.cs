#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing store for ProductSearchByTrackableNumberCompleted. It is null while no handler
        /// is attached, and the event accessors change it only through CombineEventHandler and
        /// RemoveEventHandler.
        /// </summary>
        private ProductSearchByTrackableNumberCompletedEventHandler ProductSearchByTrackableNumberCompletedEvent;
        
        private ProductSearchFullTextCompletedEventHandler ProductSearchFullTextCompletedEvent;
        
        private GetTariffDetailsCompletedEventHandler GetTariffDetailsCompletedEvent;
        
        private TariffProductListCompletedEventHandler TariffProductListCompletedEvent;
        
        private TariffProductFindProductClassCompletedEventHandler TariffProductFindProductClassCompletedEvent;
        
        private TariffProductSaveCompletedEventHandler TariffProductSaveCompletedEvent;
        
        private AdditionalCommissionProductListCompletedEventHandler AdditionalCommissionProductListCompletedEvent;
        
        private LastRepositorySynchronisedDetailsCompletedEventHandler LastRepositorySynchronisedDetailsCompletedEvent;
        
        private LastSynchronisedDetailsCompletedEventHandler LastSynchronisedDetailsCompletedEvent;
        
        private SynchronisedListCompletedEventHandler SynchronisedListCompletedEvent;
        
        private ProductDownLoadScheduleListCompletedEventHandler ProductDownLoadScheduleListCompletedEvent;
        
        /// <summary>
        /// ProductDownLoadScheduleList1CompletedEvent is separate from
        /// ProductDownLoadScheduleListCompletedEvent. Each holds only the handlers of its own
        /// event.
        /// </summary>
        private ProductDownLoadScheduleList1CompletedEventHandler ProductDownLoadScheduleList1CompletedEvent;
        
        private ProductDownLoadScheduleSaveCompletedEventHandler ProductDownLoadScheduleSaveCompletedEvent;
        
        private ProductDownLoadScheduleSearchCompletedEventHandler ProductDownLoadScheduleSearchCompletedEvent;
        
        private ProductDownLoadScheduleDeleteCompletedEventHandler ProductDownLoadScheduleDeleteCompletedEvent;
        
        private SynchronisingSaveCompletedEventHandler SynchronisingSaveCompletedEvent;
        
        private SynchronisedSupplierListCompletedEventHandler SynchronisedSupplierListCompletedEvent;
        
        private SynchronisedConnectionDefinitionListCompletedEventHandler SynchronisedConnectionDefinitionListCompletedEvent;
        
        private SynchronisedProductListCompletedEventHandler SynchronisedProductListCompletedEvent;
        
        private SupplierSynchronisingSaveCompletedEventHandler SupplierSynchronisingSaveCompletedEvent;
        
        private ConnectionDefinitionSynchronisingSaveCompletedEventHandler ConnectionDefinitionSynchronisingSaveCompletedEvent;
        
        private ProductSynchronisingSaveCompletedEventHandler ProductSynchronisingSaveCompletedEvent;
        
        /// <summary>
        /// Like every *CompletedEvent field here, it is read without locking. A reader sees either
        /// the whole old list or the whole new one, never a half-built list, because each helper
        /// replaces the field with a complete new delegate.
        /// </summary>
        private DbVersionCompletedEventHandler DbVersionCompletedEvent;
        
        private CountryProductTypeListCompletedEventHandler CountryProductTypeListCompletedEvent;
        
        private ProductPriceCountryListCompletedEventHandler ProductPriceCountryListCompletedEvent;

        /// <summary>
        /// Adds value to the multicast delegate in field without taking a lock. It builds the
        /// combined list from a snapshot and swaps it in only if the field still holds that
        /// snapshot, retrying when another thread changed it in between. T is constrained only to
        /// class, so every call site must pass a delegate type; other types fail at the Delegate
        /// cast.
        /// </summary>
        private static void CombineEventHandler<T>(ref T field, T value) where T : class {
            // The loop works from this snapshot instead of re-reading the field, which is what
            // lets the exchange detect a change made by another thread.
            T current = field;
            T previous;
            do {
                previous = current;
                // Delegate.Combine returns value when previous is null and returns previous when
                // value is null. So the first subscription stores the handler itself, and adding
                // null leaves the list as it was. The casts go through object because a class
                // constraint alone does not let T convert to Delegate.
                T combined = (T)(object)Delegate.Combine((Delegate)(object)previous, (Delegate)(object)value);
                // CompareExchange writes combined only if the field still equals previous, and it
                // returns whatever the field held. Example: the field holds A and this call adds
                // B, but another thread stores A+C first. The exchange returns A+C, which differs
                // from A, so the loop repeats from A+C and stores A+C+B.
                current = System.Threading.Interlocked.CompareExchange<T>(ref field, combined, previous);
            } while (current != previous);
        }

        /// <summary>
        /// Mirror of CombineEventHandler: it removes value from the invocation list in field with
        /// the same snapshot, rebuild and compare-and-swap retry.
        /// </summary>
        private static void RemoveEventHandler<T>(ref T field, T value) where T : class {
            T current = field;
            T previous;
            do {
                previous = current;
                // Delegate.Remove takes out the last occurrence of value's invocation list.
                // Removing the only handler yields null. Removing a handler that is not subscribed
                // returns previous unchanged, so the exchange then rewrites the same reference and
                // the loop ends.
                T reduced = (T)(object)Delegate.Remove((Delegate)(object)previous, (Delegate)(object)value);
                // The loop condition compares by reference, because with only a class constraint
                // != on T is reference inequality. A list rebuilt by another thread with the same
                // handlers is still a new object and forces a retry.
                current = System.Threading.Interlocked.CompareExchange<T>(ref field, reduced, previous);
            } while (current != previous);
        }

        /// <remarks/>
        public event ProductSearchByTrackableNumberCompletedEventHandler ProductSearchByTrackableNumberCompleted {
            // The accessor passes the private field by ref so the helper can swap it in place. A
            // handler added twice is invoked twice per raise.
            add { CombineEventHandler(ref ProductSearchByTrackableNumberCompletedEvent, value); }
            // Removing a handler that was never added is harmless here; the field keeps its
            // current list.
            remove { RemoveEventHandler(ref ProductSearchByTrackableNumberCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductSearchFullTextCompletedEventHandler ProductSearchFullTextCompleted {
            add { CombineEventHandler(ref ProductSearchFullTextCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductSearchFullTextCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event GetTariffDetailsCompletedEventHandler GetTariffDetailsCompleted {
            add { CombineEventHandler(ref GetTariffDetailsCompletedEvent, value); }
            remove { RemoveEventHandler(ref GetTariffDetailsCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event TariffProductListCompletedEventHandler TariffProductListCompleted {
            add { CombineEventHandler(ref TariffProductListCompletedEvent, value); }
            remove { RemoveEventHandler(ref TariffProductListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event TariffProductFindProductClassCompletedEventHandler TariffProductFindProductClassCompleted {
            add { CombineEventHandler(ref TariffProductFindProductClassCompletedEvent, value); }
            remove { RemoveEventHandler(ref TariffProductFindProductClassCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event TariffProductSaveCompletedEventHandler TariffProductSaveCompleted {
            add { CombineEventHandler(ref TariffProductSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref TariffProductSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event AdditionalCommissionProductListCompletedEventHandler AdditionalCommissionProductListCompleted {
            add { CombineEventHandler(ref AdditionalCommissionProductListCompletedEvent, value); }
            remove { RemoveEventHandler(ref AdditionalCommissionProductListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event LastRepositorySynchronisedDetailsCompletedEventHandler LastRepositorySynchronisedDetailsCompleted {
            add { CombineEventHandler(ref LastRepositorySynchronisedDetailsCompletedEvent, value); }
            remove { RemoveEventHandler(ref LastRepositorySynchronisedDetailsCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event LastSynchronisedDetailsCompletedEventHandler LastSynchronisedDetailsCompleted {
            add { CombineEventHandler(ref LastSynchronisedDetailsCompletedEvent, value); }
            remove { RemoveEventHandler(ref LastSynchronisedDetailsCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SynchronisedListCompletedEventHandler SynchronisedListCompleted {
            add { CombineEventHandler(ref SynchronisedListCompletedEvent, value); }
            remove { RemoveEventHandler(ref SynchronisedListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductDownLoadScheduleListCompletedEventHandler ProductDownLoadScheduleListCompleted {
            add { CombineEventHandler(ref ProductDownLoadScheduleListCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductDownLoadScheduleListCompletedEvent, value); }
        }

        /// <remarks/>
        public event ProductDownLoadScheduleList1CompletedEventHandler ProductDownLoadScheduleList1Completed {
            // This event needs its own handlers. Subscribing only to
            // ProductDownLoadScheduleListCompleted gives no notice for this operation.
            add { CombineEventHandler(ref ProductDownLoadScheduleList1CompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductDownLoadScheduleList1CompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductDownLoadScheduleSaveCompletedEventHandler ProductDownLoadScheduleSaveCompleted {
            add { CombineEventHandler(ref ProductDownLoadScheduleSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductDownLoadScheduleSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductDownLoadScheduleSearchCompletedEventHandler ProductDownLoadScheduleSearchCompleted {
            add { CombineEventHandler(ref ProductDownLoadScheduleSearchCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductDownLoadScheduleSearchCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductDownLoadScheduleDeleteCompletedEventHandler ProductDownLoadScheduleDeleteCompleted {
            add { CombineEventHandler(ref ProductDownLoadScheduleDeleteCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductDownLoadScheduleDeleteCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SynchronisingSaveCompletedEventHandler SynchronisingSaveCompleted {
            add { CombineEventHandler(ref SynchronisingSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref SynchronisingSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SynchronisedSupplierListCompletedEventHandler SynchronisedSupplierListCompleted {
            add { CombineEventHandler(ref SynchronisedSupplierListCompletedEvent, value); }
            remove { RemoveEventHandler(ref SynchronisedSupplierListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SynchronisedConnectionDefinitionListCompletedEventHandler SynchronisedConnectionDefinitionListCompleted {
            add { CombineEventHandler(ref SynchronisedConnectionDefinitionListCompletedEvent, value); }
            remove { RemoveEventHandler(ref SynchronisedConnectionDefinitionListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SynchronisedProductListCompletedEventHandler SynchronisedProductListCompleted {
            add { CombineEventHandler(ref SynchronisedProductListCompletedEvent, value); }
            remove { RemoveEventHandler(ref SynchronisedProductListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event SupplierSynchronisingSaveCompletedEventHandler SupplierSynchronisingSaveCompleted {
            add { CombineEventHandler(ref SupplierSynchronisingSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref SupplierSynchronisingSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionSynchronisingSaveCompletedEventHandler ConnectionDefinitionSynchronisingSaveCompleted {
            add { CombineEventHandler(ref ConnectionDefinitionSynchronisingSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref ConnectionDefinitionSynchronisingSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductSynchronisingSaveCompletedEventHandler ProductSynchronisingSaveCompleted {
            add { CombineEventHandler(ref ProductSynchronisingSaveCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductSynchronisingSaveCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event DbVersionCompletedEventHandler DbVersionCompleted {
            // Same add and remove pattern as the events above. A concurrent += from another thread
            // during this call is retried rather than overwritten.
            add { CombineEventHandler(ref DbVersionCompletedEvent, value); }
            remove { RemoveEventHandler(ref DbVersionCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event CountryProductTypeListCompletedEventHandler CountryProductTypeListCompleted {
            add { CombineEventHandler(ref CountryProductTypeListCompletedEvent, value); }
            remove { RemoveEventHandler(ref CountryProductTypeListCompletedEvent, value); }
        }
        
        /// <remarks/>
        public event ProductPriceCountryListCompletedEventHandler ProductPriceCountryListCompleted {
            // The last event in the class. Any event added later needs its own private field and
            // the same pair of helper calls, otherwise it is not updated atomically.
            add { CombineEventHandler(ref ProductPriceCountryListCompletedEvent, value); }
            remove { RemoveEventHandler(ref ProductPriceCountryListCompletedEvent, value); }
        }
    }
}

#pragma warning restore 1591
