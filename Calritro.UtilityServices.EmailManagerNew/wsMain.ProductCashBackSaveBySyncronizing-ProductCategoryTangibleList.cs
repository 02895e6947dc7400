/*
 * Exposes the remote wsMain operations for product cash-back saving, supplier listing and search,
 * commission and price lookups, class tracking and category lists as ordinary methods on a SOAP
 * client. Each blocking method packs its arguments into an object array, passes them to Invoke
 * under the operation name, and casts the first element of the returned array. Each pair of Async
 * overloads funnels into one overload. That overload lazily builds a cached SendOrPostCallback
 * field and starts InvokeAsync. The completion then goes to a private handler, which wraps the
 * results in a per-operation event-args object and raises the matching public event. The handler
 * checks for subscribers only when the call finishes, so a handler attached too late never sees
 * that result.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// One cached completion delegate per asynchronous operation. Each stays null until the
        /// first Async call for its operation creates it, and then it is reused for every later
        /// call made on this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback KitFundCreditNoteSaveOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductCashBackSaveBySyncronizingOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductSupplierListForSynchronizingOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductSupplierListOperationCompleted;

        private System.Threading.SendOrPostCallback ProductSupplierListAltOperationCompleted;

        private System.Threading.SendOrPostCallback ProductSupplierSearchOperationCompleted;

        private System.Threading.SendOrPostCallback ListProductwithProductSupplierOperationCompleted;

        private System.Threading.SendOrPostCallback ListSuppliersWithSuppliedProductOperationCompleted;

        private System.Threading.SendOrPostCallback ProductCommissionBySupplierListOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductClassTrackingListOperationCompleted;

        private System.Threading.SendOrPostCallback ProductClassTrackingListForClassOperationCompleted;

        private System.Threading.SendOrPostCallback ProductPriceCommissionCashBackListOperationCompleted;
        
        private System.Threading.SendOrPostCallback ProductCategoryListOperationCompleted;

        private System.Threading.SendOrPostCallback ProductCategoryListforTransferOperationCompleted;

        private System.Threading.SendOrPostCallback ProductCategoryListForSupplier_NetworkOperationCompleted;

        private System.Threading.SendOrPostCallback ProductCategoryTangibleListOperationCompleted;

        /// <summary>
        /// Each event fires once for every finished asynchronous call of its operation. The
        /// blocking methods never raise these events; their outcome comes back as a return value or
        /// a thrown exception instead.
        /// </summary>
        public event KitFundCreditNoteSaveCompletedEventHandler KitFundCreditNoteSaveCompleted;

        public event ProductCashBackSaveBySyncronizingCompletedEventHandler ProductCashBackSaveBySyncronizingCompleted;
        
        public event ProductSupplierListForSynchronizingCompletedEventHandler ProductSupplierListForSynchronizingCompleted;

        public event ProductSupplierListCompletedEventHandler ProductSupplierListCompleted;

        public event ProductSupplierListAltCompletedEventHandler ProductSupplierListAltCompleted;
        
        public event ProductSupplierSearchCompletedEventHandler ProductSupplierSearchCompleted;

        public event ListProductwithProductSupplierCompletedEventHandler ListProductwithProductSupplierCompleted;

        public event ListSuppliersWithSuppliedProductCompletedEventHandler ListSuppliersWithSuppliedProductCompleted;

        public event ProductCommissionBySupplierListCompletedEventHandler ProductCommissionBySupplierListCompleted;
        
        public event ProductClassTrackingListCompletedEventHandler ProductClassTrackingListCompleted;

        public event ProductClassTrackingListForClassCompletedEventHandler ProductClassTrackingListForClassCompleted;

        public event ProductPriceCommissionCashBackListCompletedEventHandler ProductPriceCommissionCashBackListCompleted;
        
        public event ProductCategoryListCompletedEventHandler ProductCategoryListCompleted;

        public event ProductCategoryListforTransferCompletedEventHandler ProductCategoryListforTransferCompleted;

        public event ProductCategoryListForSupplier_NetworkCompletedEventHandler ProductCategoryListForSupplier_NetworkCompleted;

        public event ProductCategoryTangibleListCompletedEventHandler ProductCategoryTangibleListCompleted;
        
        /// <summary>
        /// Passes a null userState. CancelAsync finds a pending call by its userState, so a call
        /// started here has no handle that singles it out for cancellation.
        /// </summary>
        public void KitFundCreditNoteSaveAsync(System.Data.DataSet dsKitFundCreditNote, string strDealerCode) {
            this.KitFundCreditNoteSaveAsync(dsKitFundCreditNote, strDealerCode, null);
        }
        
        /// <summary>
        /// Takes two arguments, unlike most pairs in this class, because the dataset and dealer
        /// code are the operation's only parameters; userState is returned unchanged in the
        /// completed event's UserState.
        /// </summary>
        public void KitFundCreditNoteSaveAsync(System.Data.DataSet dsKitFundCreditNote, string strDealerCode, object userState) {
            // The delegate is built on first use and then reused. A newly built delegate and a
            // reused one both point at the same private handler.
            if ((this.KitFundCreditNoteSaveOperationCompleted == null)) {
                this.KitFundCreditNoteSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnKitFundCreditNoteSaveOperationCompleted);
            }
            // Returns at once without waiting for the server. The name must match a method of this
            // proxy whose SOAP attributes describe the request, and the array must follow that
            // method's parameter order. The callback is posted through the synchronization context
            // captured here, so a call started on a UI thread completes on that thread.
            this.InvokeAsync("KitFundCreditNoteSave", new object[] {
                        dsKitFundCreditNote,
                        strDealerCode}, this.KitFundCreditNoteSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the framework's InvokeCompletedEventArgs boxed as object. Results holds the
        /// decoded return values, and Error is non-null when the request failed or the server
        /// returned a fault.
        /// </summary>
        private void OnKitFundCreditNoteSaveOperationCompleted(object arg) {
            // Reads the event at completion time. With no subscriber, the outcome is discarded
            // without notice, including any Error.
            if ((this.KitFundCreditNoteSaveCompleted != null)) {
                // The cast holds because InvokeAsync always passes its completion callback an
                // InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands on the whole Results array, so the event-args type decides which element
                // becomes its result. The sender is this proxy instance.
                this.KitFundCreditNoteSaveCompleted(this, new KitFundCreditNoteSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document/literal with wrapped parameters: the request body is one element named after
        /// the operation, with one child per C# parameter, named after it. Renaming dsChanges or
        /// strDealerCode therefore changes what the server receives. The SOAP action and both
        /// namespaces must match the service contract exactly.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSaveBySyncronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ProductCashBackSaveBySyncronizing(System.Data.DataSet dsChanges, string strDealerCode) {
            // Blocks the calling thread until the response arrives. A SOAP fault surfaces here as
            // a SoapException, and transport failures surface as a WebException.
            object[] results = this.Invoke("ProductCashBackSaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unlike the list operations, the result comes back as a plain object with no
            // conversion, so callers must check its runtime type themselves; the cast changes only
            // the static type.
            return ((object)(results[0]));
        }
        
        /// <summary>
        /// Same as the overload below with a null userState. Two such calls pending at once cannot
        /// be told apart in the completed event.
        /// </summary>
        public void ProductCashBackSaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductCashBackSaveBySyncronizingAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Sends the same two elements as the blocking call. The outcome reaches callers only
        /// through ProductCashBackSaveBySyncronizingCompleted, never as a return value.
        /// </summary>
        public void ProductCashBackSaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductCashBackSaveBySyncronizingOperationCompleted == null)) {
                this.ProductCashBackSaveBySyncronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCashBackSaveBySyncronizingOperationCompleted);
            }
            // The operation name here and in the blocking call must be spelled identically,
            // including its existing spelling, or the proxy cannot find the method description.
            this.InvokeAsync("ProductCashBackSaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCashBackSaveBySyncronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous save finishes, fails or is cancelled. In every case the flags
        /// are forwarded as received and nothing is retried.
        /// </summary>
        private void OnProductCashBackSaveBySyncronizingOperationCompleted(object arg) {
            if ((this.ProductCashBackSaveBySyncronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCashBackSaveBySyncronizingCompleted(this, new ProductCashBackSaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends three parameters. SearchingDealerCode and strDealerCode are separate elements, so
        /// swapping the two string arguments still compiles but sends each value under the other
        /// name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierListForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierListForSynchronizing(int iProductID, string SearchingDealerCode, string strDealerCode) {
            // Array positions map to iProductID, SearchingDealerCode and strDealerCode in that
            // order. A reordered array sends the wrong values, or fails while serialising when the
            // types no longer line up.
            object[] results = this.Invoke("ProductSupplierListForSynchronizing", new object[] {
                        iProductID,
                        SearchingDealerCode,
                        strDealerCode});
            // A null response element gives a null DataSet rather than an exception, because
            // casting null to a reference type succeeds. Any other non-DataSet value would throw
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards the three lookup arguments with a null userState.
        /// </summary>
        public void ProductSupplierListForSynchronizingAsync(int iProductID, string SearchingDealerCode, string strDealerCode) {
            this.ProductSupplierListForSynchronizingAsync(iProductID, SearchingDealerCode, strDealerCode, null);
        }
        
        /// <summary>
        /// Argument order and element names match the blocking ProductSupplierListForSynchronizing
        /// call, so both paths send the same request.
        /// </summary>
        public void ProductSupplierListForSynchronizingAsync(int iProductID, string SearchingDealerCode, string strDealerCode, object userState) {
            if ((this.ProductSupplierListForSynchronizingOperationCompleted == null)) {
                this.ProductSupplierListForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierListForSynchronizingOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierListForSynchronizing", new object[] {
                        iProductID,
                        SearchingDealerCode,
                        strDealerCode}, this.ProductSupplierListForSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome for ProductSupplierListForSynchronizingCompleted. Callers should check
        /// Error and Cancelled before reading the result.
        /// </summary>
        private void OnProductSupplierListForSynchronizingOperationCompleted(object arg) {
            if ((this.ProductSupplierListForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierListForSynchronizingCompleted(this, new ProductSupplierListForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same request shape as the synchronizing variant, minus SearchingDealerCode. iProductID
        /// is a value type, so it is always sent and cannot be omitted.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierList(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("ProductSupplierList", new object[] {
                        iProductID,
                        strDealerCode});
            // Returns whatever dataset the server built; an empty result set comes back as an
            // empty DataSet object if the server sends one.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductSupplierListAsync(int iProductID, string strDealerCode) {
            this.ProductSupplierListAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the product-supplier lookup without blocking. The lazily built callback is shared
        /// by every call of this operation on this instance.
        /// </summary>
        public void ProductSupplierListAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.ProductSupplierListOperationCompleted == null)) {
                this.ProductSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierListOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierList", new object[] {
                        iProductID,
                        strDealerCode}, this.ProductSupplierListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierListCompleted with the sender set to this proxy.
        /// </summary>
        private void OnProductSupplierListOperationCompleted(object arg) {
            if ((this.ProductSupplierListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierListCompleted(this, new ProductSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Adds iSupplierID between the product and dealer code. The product comes first here,
        /// while ProductCommissionBySupplierList takes the supplier first, so check the order when
        /// copying calls between the two.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierListAlt", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierListAlt(int iProductID, int iSupplierID, string strDealerCode) {
            object[] results = this.Invoke("ProductSupplierListAlt", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode});
            // Casts the first response element. With wrapped parameters the return value is always
            // at index zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductSupplierListAltAsync(int iProductID, int iSupplierID, string strDealerCode) {
            this.ProductSupplierListAltAsync(iProductID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Packs product, supplier and dealer code in the same order as the blocking call before
        /// starting InvokeAsync.
        /// </summary>
        public void ProductSupplierListAltAsync(int iProductID, int iSupplierID, string strDealerCode, object userState) {
            if ((this.ProductSupplierListAltOperationCompleted == null)) {
                this.ProductSupplierListAltOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierListAltOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierListAlt", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode}, this.ProductSupplierListAltOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards Results, Error, Cancelled and UserState unchanged to
        /// ProductSupplierListAltCompleted.
        /// </summary>
        private void OnProductSupplierListAltOperationCompleted(object arg) {
            if ((this.ProductSupplierListAltCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierListAltCompleted(this, new ProductSupplierListAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The widest request in the class: four integer filters, the Active flag, a free-text
        /// ProductName and the dealer code. Every value is always sent; the server alone decides
        /// how a zero ID or an empty name is read.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierSearch(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode) {
            // Invoke pairs each array element with the parameter at the same position of the named
            // method. Adding a parameter means inserting it at the same place here, in the
            // signature and in both async overloads.
            object[] results = this.Invoke("ProductSupplierSearch", new object[] {
                        ProductID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        ProductName,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Repeats all seven search arguments and appends a null userState.
        /// </summary>
        public void ProductSupplierSearchAsync(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode) {
            this.ProductSupplierSearchAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, null);
        }
        
        /// <summary>
        /// The array must match the blocking search element for element; a mismatch would make the
        /// async and blocking paths send different requests.
        /// </summary>
        public void ProductSupplierSearchAsync(int ProductID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string ProductName, string strDealerCode, object userState) {
            if ((this.ProductSupplierSearchOperationCompleted == null)) {
                this.ProductSupplierSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierSearchOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierSearch", new object[] {
                        ProductID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        ProductName,
                        strDealerCode}, this.ProductSupplierSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierSearchCompleted when the search ends, whether it succeeded or not.
        /// </summary>
        private void OnProductSupplierSearchOperationCompleted(object arg) {
            if ((this.ProductSupplierSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierSearchCompleted(this, new ProductSupplierSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Similar filters to ProductSupplierSearch, but CountryID replaces ProductID and there is
        /// no product name. Its six arguments are sent as separately named elements.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductwithProductSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProductwithProductSupplier(int CountryID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string strDealerCode) {
            // Country, supplier, department and category IDs are all ints in adjacent positions,
            // so a transposed argument compiles silently and only shows up as a wrong result set.
            object[] results = this.Invoke("ListProductwithProductSupplier", new object[] {
                        CountryID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes the six filter values through with a null userState.
        /// </summary>
        public void ListProductwithProductSupplierAsync(int CountryID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string strDealerCode) {
            this.ListProductwithProductSupplierAsync(CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the country-filtered product listing on the shared, lazily created callback.
        /// </summary>
        public void ListProductwithProductSupplierAsync(int CountryID, int SupplierID, int DepartmentID, int ProductCategoryID, bool Active, string strDealerCode, object userState) {
            if ((this.ListProductwithProductSupplierOperationCompleted == null)) {
                this.ListProductwithProductSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductwithProductSupplierOperationCompleted);
            }
            this.InvokeAsync("ListProductwithProductSupplier", new object[] {
                        CountryID,
                        SupplierID,
                        DepartmentID,
                        ProductCategoryID,
                        Active,
                        strDealerCode}, this.ListProductwithProductSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the framework result into ListProductwithProductSupplierCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnListProductwithProductSupplierOperationCompleted(object arg) {
            if ((this.ListProductwithProductSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListProductwithProductSupplierCompleted(this, new ListProductwithProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Filters suppliers by country, product, supplier type and the Active flag, alongside the
        /// dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListSuppliersWithSuppliedProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListSuppliersWithSuppliedProduct(int CountryID, int ProductID, int SupplierTypeID, bool Active, string strDealerCode) {
            // Element order is CountryID, ProductID, SupplierTypeID, Active, strDealerCode,
            // matching the declared parameters.
            object[] results = this.Invoke("ListSuppliersWithSuppliedProduct", new object[] {
                        CountryID,
                        ProductID,
                        SupplierTypeID,
                        Active,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the supplier listing.
        /// </summary>
        public void ListSuppliersWithSuppliedProductAsync(int CountryID, int ProductID, int SupplierTypeID, bool Active, string strDealerCode) {
            this.ListSuppliersWithSuppliedProductAsync(CountryID, ProductID, SupplierTypeID, Active, strDealerCode, null);
        }
        
        /// <summary>
        /// Same five values as the blocking call; the callback field is created on the first call
        /// only.
        /// </summary>
        public void ListSuppliersWithSuppliedProductAsync(int CountryID, int ProductID, int SupplierTypeID, bool Active, string strDealerCode, object userState) {
            if ((this.ListSuppliersWithSuppliedProductOperationCompleted == null)) {
                this.ListSuppliersWithSuppliedProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListSuppliersWithSuppliedProductOperationCompleted);
            }
            this.InvokeAsync("ListSuppliersWithSuppliedProduct", new object[] {
                        CountryID,
                        ProductID,
                        SupplierTypeID,
                        Active,
                        strDealerCode}, this.ListSuppliersWithSuppliedProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the supplier list outcome to ListSuppliersWithSuppliedProductCompleted.
        /// </summary>
        private void OnListSuppliersWithSuppliedProductOperationCompleted(object arg) {
            if ((this.ListSuppliersWithSuppliedProductCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListSuppliersWithSuppliedProductCompleted(this, new ListSuppliersWithSuppliedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The supplier comes before the product here, the reverse of ProductSupplierListAlt.
        /// Because both are ints, a call copied from the other method compiles but swaps the IDs on
        /// the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionBySupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCommissionBySupplierList(int iSupplierID, int iProductID, string strDealerCode) {
            // The array keeps the supplier-first order; it must stay aligned with the signature
            // above.
            object[] results = this.Invoke("ProductCommissionBySupplierList", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the commission lookup.
        /// </summary>
        public void ProductCommissionBySupplierListAsync(int iSupplierID, int iProductID, string strDealerCode) {
            this.ProductCommissionBySupplierListAsync(iSupplierID, iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Supplier, product and dealer code are sent in that order, then the call is dispatched
        /// asynchronously.
        /// </summary>
        public void ProductCommissionBySupplierListAsync(int iSupplierID, int iProductID, string strDealerCode, object userState) {
            if ((this.ProductCommissionBySupplierListOperationCompleted == null)) {
                this.ProductCommissionBySupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionBySupplierListOperationCompleted);
            }
            this.InvokeAsync("ProductCommissionBySupplierList", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode}, this.ProductCommissionBySupplierListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductCommissionBySupplierListCompleted with the framework's error and cancel
        /// flags.
        /// </summary>
        private void OnProductCommissionBySupplierListOperationCompleted(object arg) {
            if ((this.ProductCommissionBySupplierListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCommissionBySupplierListCompleted(this, new ProductCommissionBySupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code, so the request carries a single child element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTrackingList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassTrackingList(string strDealerCode) {
            // A one-element array still has to be passed; Invoke expects exactly one value per
            // declared parameter.
            object[] results = this.Invoke("ProductClassTrackingList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the class-tracking listing.
        /// </summary>
        public void ProductClassTrackingListAsync(string strDealerCode) {
            this.ProductClassTrackingListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Builds the callback on first use and starts the single-parameter request.
        /// </summary>
        public void ProductClassTrackingListAsync(string strDealerCode, object userState) {
            if ((this.ProductClassTrackingListOperationCompleted == null)) {
                this.ProductClassTrackingListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassTrackingListOperationCompleted);
            }
            this.InvokeAsync("ProductClassTrackingList", new object[] {
                        strDealerCode}, this.ProductClassTrackingListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the class-tracking result for ProductClassTrackingListCompleted.
        /// </summary>
        private void OnProductClassTrackingListOperationCompleted(object arg) {
            if ((this.ProductClassTrackingListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassTrackingListCompleted(this, new ProductClassTrackingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Narrows the class-tracking listing to one ProductClassID. The ID is an int, so zero is
        /// sent as a real value, not as a missing one.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTrackingListForClass", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassTrackingListForClass(int ProductClassID, string strDealerCode) {
            object[] results = this.Invoke("ProductClassTrackingListForClass", new object[] {
                        ProductClassID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards the class ID and dealer code with a null userState.
        /// </summary>
        public void ProductClassTrackingListForClassAsync(int ProductClassID, string strDealerCode) {
            this.ProductClassTrackingListForClassAsync(ProductClassID, strDealerCode, null);
        }
        
        /// <summary>
        /// The array order (class ID, then dealer code) matches the blocking call.
        /// </summary>
        public void ProductClassTrackingListForClassAsync(int ProductClassID, string strDealerCode, object userState) {
            if ((this.ProductClassTrackingListForClassOperationCompleted == null)) {
                this.ProductClassTrackingListForClassOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassTrackingListForClassOperationCompleted);
            }
            this.InvokeAsync("ProductClassTrackingListForClass", new object[] {
                        ProductClassID,
                        strDealerCode}, this.ProductClassTrackingListForClassOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassTrackingListForClassCompleted once the request ends.
        /// </summary>
        private void OnProductClassTrackingListForClassOperationCompleted(object arg) {
            if ((this.ProductClassTrackingListForClassCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassTrackingListForClassCompleted(this, new ProductClassTrackingListForClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Combines six inputs, including SiteID and an integer ConnectionDuration, into one price,
        /// commission and cash-back lookup.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCommissionCashBackList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCommissionCashBackList(int CountryID, int ProductID, int SupplierID, int SiteID, int ConnectionDuration, string strDealerCode) {
            // Six positions: CountryID, ProductID, SupplierID, SiteID, ConnectionDuration,
            // strDealerCode. Five of them are adjacent ints, so positional mistakes are not caught
            // by the compiler.
            object[] results = this.Invoke("ProductPriceCommissionCashBackList", new object[] {
                        CountryID,
                        ProductID,
                        SupplierID,
                        SiteID,
                        ConnectionDuration,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the price, commission and cash-back lookup.
        /// </summary>
        public void ProductPriceCommissionCashBackListAsync(int CountryID, int ProductID, int SupplierID, int SiteID, int ConnectionDuration, string strDealerCode) {
            this.ProductPriceCommissionCashBackListAsync(CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode, null);
        }
        
        /// <summary>
        /// Sends the same six values as the blocking call, through the cached callback.
        /// </summary>
        public void ProductPriceCommissionCashBackListAsync(int CountryID, int ProductID, int SupplierID, int SiteID, int ConnectionDuration, string strDealerCode, object userState) {
            if ((this.ProductPriceCommissionCashBackListOperationCompleted == null)) {
                this.ProductPriceCommissionCashBackListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCommissionCashBackListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceCommissionCashBackList", new object[] {
                        CountryID,
                        ProductID,
                        SupplierID,
                        SiteID,
                        ConnectionDuration,
                        strDealerCode}, this.ProductPriceCommissionCashBackListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the lookup outcome to ProductPriceCommissionCashBackListCompleted.
        /// </summary>
        private void OnProductPriceCommissionCashBackListOperationCompleted(object arg) {
            if ((this.ProductPriceCommissionCashBackListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceCommissionCashBackListCompleted(this, new ProductPriceCommissionCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches categories for one ProductCategoryID and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryList(int ProductCategoryID, string strDealerCode) {
            // Two-element array, in the declared order.
            object[] results = this.Invoke("ProductCategoryList", new object[] {
                        ProductCategoryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the category listing.
        /// </summary>
        public void ProductCategoryListAsync(int ProductCategoryID, string strDealerCode) {
            this.ProductCategoryListAsync(ProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// The callback is created lazily, then the category request is queued.
        /// </summary>
        public void ProductCategoryListAsync(int ProductCategoryID, string strDealerCode, object userState) {
            if ((this.ProductCategoryListOperationCompleted == null)) {
                this.ProductCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryListOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryList", new object[] {
                        ProductCategoryID,
                        strDealerCode}, this.ProductCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductCategoryListCompleted with the wrapped result.
        /// </summary>
        private void OnProductCategoryListOperationCompleted(object arg) {
            if ((this.ProductCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryListCompleted(this, new ProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// bIntangible is declared as an int, not a bool, so it goes on the wire as an integer
        /// element. Callers must pass the integer the service expects, not rely on a true/false
        /// conversion.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListforTransfer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryListforTransfer(int ProductCategoryID, int bIntangible, string strDealerCode) {
            // The integer flag sits between the category ID and the dealer code; all three
            // positions must match the signature.
            object[] results = this.Invoke("ProductCategoryListforTransfer", new object[] {
                        ProductCategoryID,
                        bIntangible,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards category ID, flag and dealer code with a null userState.
        /// </summary>
        public void ProductCategoryListforTransferAsync(int ProductCategoryID, int bIntangible, string strDealerCode) {
            this.ProductCategoryListforTransferAsync(ProductCategoryID, bIntangible, strDealerCode, null);
        }
        
        /// <summary>
        /// Packs the same three values as the blocking call before starting InvokeAsync.
        /// </summary>
        public void ProductCategoryListforTransferAsync(int ProductCategoryID, int bIntangible, string strDealerCode, object userState) {
            if ((this.ProductCategoryListforTransferOperationCompleted == null)) {
                this.ProductCategoryListforTransferOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryListforTransferOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryListforTransfer", new object[] {
                        ProductCategoryID,
                        bIntangible,
                        strDealerCode}, this.ProductCategoryListforTransferOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the transfer-category result for ProductCategoryListforTransferCompleted.
        /// </summary>
        private void OnProductCategoryListforTransferOperationCompleted(object arg) {
            if ((this.ProductCategoryListforTransferCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryListforTransferCompleted(this, new ProductCategoryListforTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The underscore is part of the operation name. It has to appear unchanged in the SOAP
        /// action, in both Invoke name strings and in the event and args type names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier_Network", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryListForSupplier_Network(int SupplierID, int CountryID, int NetworkID, int ProductType, string strDealerCode) {
            // Order is SupplierID, CountryID, NetworkID, ProductType, strDealerCode; ProductType
            // is an int like the three IDs before it.
            object[] results = this.Invoke("ProductCategoryListForSupplier_Network", new object[] {
                        SupplierID,
                        CountryID,
                        NetworkID,
                        ProductType,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the supplier and network category listing.
        /// </summary>
        public void ProductCategoryListForSupplier_NetworkAsync(int SupplierID, int CountryID, int NetworkID, int ProductType, string strDealerCode) {
            this.ProductCategoryListForSupplier_NetworkAsync(SupplierID, CountryID, NetworkID, ProductType, strDealerCode, null);
        }
        
        /// <summary>
        /// Same five values as the blocking call, dispatched on the shared callback.
        /// </summary>
        public void ProductCategoryListForSupplier_NetworkAsync(int SupplierID, int CountryID, int NetworkID, int ProductType, string strDealerCode, object userState) {
            if ((this.ProductCategoryListForSupplier_NetworkOperationCompleted == null)) {
                this.ProductCategoryListForSupplier_NetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryListForSupplier_NetworkOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryListForSupplier_Network", new object[] {
                        SupplierID,
                        CountryID,
                        NetworkID,
                        ProductType,
                        strDealerCode}, this.ProductCategoryListForSupplier_NetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductCategoryListForSupplier_NetworkCompleted for subscribers.
        /// </summary>
        private void OnProductCategoryListForSupplier_NetworkOperationCompleted(object arg) {
            if ((this.ProductCategoryListForSupplier_NetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategoryListForSupplier_NetworkCompleted(this, new ProductCategoryListForSupplier_NetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Takes supplier, country and category IDs plus the dealer code. Those three IDs are the
        /// same inputs several other category calls accept, but in a different order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryTangibleList(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode) {
            // Positions run SupplierID, CountryID, ProductCategoryID, strDealerCode.
            object[] results = this.Invoke("ProductCategoryTangibleList", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form of the tangible-category listing.
        /// </summary>
        public void ProductCategoryTangibleListAsync(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode) {
            this.ProductCategoryTangibleListAsync(SupplierID, CountryID, ProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Builds the callback once, then starts the four-parameter request.
        /// </summary>
        public void ProductCategoryTangibleListAsync(int SupplierID, int CountryID, int ProductCategoryID, string strDealerCode, object userState) {
            if ((this.ProductCategoryTangibleListOperationCompleted == null)) {
                this.ProductCategoryTangibleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryTangibleListOperationCompleted);
            }
            this.InvokeAsync("ProductCategoryTangibleList", new object[] {
                        SupplierID,
                        CountryID,
                        ProductCategoryID,
                        strDealerCode}, this.ProductCategoryTangibleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Final completion handler. Like every handler here, it does nothing when no one has
        /// subscribed to the event.
        /// </summary>
        private void OnProductCategoryTangibleListOperationCompleted(object arg) {
            if ((this.ProductCategoryTangibleListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The sender is this proxy. Results, Error, Cancelled and UserState are passed
                // through exactly as InvokeAsync reported them.
                this.ProductCategoryTangibleListCompleted(this, new ProductCategoryTangibleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
