#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void ProductPriceProtectionSetupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwarding null as userState gives this call no token of its own, so neither
            // CancelAsync nor a handler reading UserState can tell it apart from other
            // ProductPriceProtectionSetupSave calls still running.
            this.ProductPriceProtectionSetupSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceProtectionSetupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback delegate is built on first use and cached in the field so later calls
            // reuse it; the check takes no lock, so two threads starting the first call together
            // may each build one, and both point at the same handler.
            if ((this.ProductPriceProtectionSetupSaveOperationCompleted == null)) {
                this.ProductPriceProtectionSetupSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceProtectionSetupSaveOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background; server faults
            // and transport errors come back in the completion args' Error property instead of
            // being thrown here. The operation name must match a proxy method carrying the SOAP
            // attribute, because the framework finds the action and element layout by that name.
            this.InvokeAsync("ProductPriceProtectionSetupSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductPriceProtectionSetupSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// The framework calls this through the cached SendOrPostCallback once the background call
        /// ends, posting it to the synchronization context captured when InvokeAsync started the
        /// operation.
        /// </summary>
        private void OnProductPriceProtectionSetupSaveOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped without notice, including any error, so a
            // handler has to be attached before the call is started.
            if ((this.ProductPriceProtectionSetupSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState pass through unchanged next to the raw Results
                // array, so a handler should check Error and Cancelled before it reads the result.
                this.ProductPriceProtectionSetupSaveCompleted(this, new ProductPriceProtectionSetupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductPriceProtection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProductPriceProtection(int supplierID, int ProductID, int CountryID, string strDealerCode) {
            // Invoke blocks the calling thread until the reply is parsed or the proxy's Timeout
            // runs out; a SOAP fault is thrown here as SoapException and a network failure as
            // WebException. For example, ListProductPriceProtection(3, 17, 44, "D1") sends four
            // wrapped elements holding 3, 17, 44 and "D1", in the order the parameters are
            // declared.
            object[] results = this.Invoke("ListProductPriceProtection", new object[] {
                        supplierID,
                        ProductID,
                        CountryID,
                        strDealerCode});
            // Element zero carries the return value; the reference cast yields null if the reply
            // had no data set and throws InvalidCastException only if a different type came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProductPriceProtectionAsync(int supplierID, int ProductID, int CountryID, string strDealerCode) {
            // Delegates to the five-argument overload with a null state, so the caller loses the
            // ability to target this particular call with CancelAsync.
            this.ListProductPriceProtectionAsync(supplierID, ProductID, CountryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListProductPriceProtectionAsync(int supplierID, int ProductID, int CountryID, string strDealerCode, object userState) {
            // Same lazy, unlocked caching as the other operations; the field is only ever assigned
            // once it is found null, so a later call never replaces it.
            if ((this.ListProductPriceProtectionOperationCompleted == null)) {
                this.ListProductPriceProtectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductPriceProtectionOperationCompleted);
            }
            // The four values must be in the same positions as in the blocking method, because the
            // framework maps array positions onto the parameters of the proxy method named
            // ListProductPriceProtection.
            this.InvokeAsync("ListProductPriceProtection", new object[] {
                        supplierID,
                        ProductID,
                        CountryID,
                        strDealerCode}, this.ListProductPriceProtectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised on the captured context, so a handler in a UI setting can touch controls directly
        /// without marshalling.
        /// </summary>
        private void OnListProductPriceProtectionOperationCompleted(object arg) {
            if ((this.ListProductPriceProtectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the Results array from the framework; a cancelled or failed
                // call still raises this event, with Cancelled or Error set.
                this.ListProductPriceProtectionCompleted(this, new ListProductPriceProtectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductPriceProtection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaveProductPriceProtection(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet is written into the request by the XML serializer as a diffgram with its
            // schema, so row states and original values travel with it, and a large set makes a
            // large message.
            object[] results = this.Invoke("SaveProductPriceProtection", new object[] {
                        dsChanges,
                        strDealerCode});
            // The cast unboxes element zero, so the reply must hold a boolean: a null there throws
            // NullReferenceException and any other type throws InvalidCastException.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void SaveProductPriceProtectionAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards to the three-argument overload with no state object.
            this.SaveProductPriceProtectionAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveProductPriceProtectionAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Builds the SaveProductPriceProtection callback only once; each later call reuses the
            // cached delegate.
            if ((this.SaveProductPriceProtectionOperationCompleted == null)) {
                this.SaveProductPriceProtectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveProductPriceProtectionOperationCompleted);
            }
            // Errors from this save arrive only in the Error property of the completion args, so a
            // caller that ignores the event never learns whether the save failed.
            this.InvokeAsync("SaveProductPriceProtection", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveProductPriceProtectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when SaveProductPriceProtection finishes in the background.
        /// </summary>
        private void OnSaveProductPriceProtectionOperationCompleted(object arg) {
            if ((this.SaveProductPriceProtectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A handler gets the boolean reply through the typed args, and should read it only
                // after it has checked Error and Cancelled.
                this.SaveProductPriceProtectionCompleted(this, new SaveProductPriceProtectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductPriceProtectionSave(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            // The bool is boxed into the array and goes out as an XML boolean element between the
            // data set and the dealer code; its position must stay second, matching the declared
            // parameter order.
            object[] results = this.Invoke("ProductPriceProtectionSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode});
            // Unboxing the reply to bool fails on null or a non-boolean value, as with the other
            // save calls that return bool.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceProtectionSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            // Forwards with a null state; the bNewSupplier flag reaches the server unchanged.
            this.ProductPriceProtectionSaveAsync(dsChanges, bNewSupplier, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceProtectionSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode, object userState) {
            // The first ProductPriceProtectionSave call creates the delegate, and later ones reuse
            // it.
            if ((this.ProductPriceProtectionSaveOperationCompleted == null)) {
                this.ProductPriceProtectionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceProtectionSaveOperationCompleted);
            }
            // Three values, in order: the data set, the bNewSupplier flag and the dealer code.
            this.InvokeAsync("ProductPriceProtectionSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode}, this.ProductPriceProtectionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called back once the ProductPriceProtectionSave request has completed, failed or been
        /// cancelled.
        /// </summary>
        private void OnProductPriceProtectionSaveOperationCompleted(object arg) {
            if ((this.ProductPriceProtectionSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the framework's four outcome values into the operation-specific args
                // object.
                this.ProductPriceProtectionSaveCompleted(this, new ProductPriceProtectionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCountryAverageCostList(int iProductID, int iCountryID, string strDealerCode) {
            // Example: ProductCountryAverageCostList(12, 5, "D1") sends the product ID, the
            // country ID and the dealer code as three wrapped elements and blocks until the reply
            // comes back.
            object[] results = this.Invoke("ProductCountryAverageCostList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode});
            // The reference cast returns null if the service sent no data set.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostListAsync(int iProductID, int iCountryID, string strDealerCode) {
            // Same call as above with no state object attached.
            this.ProductCountryAverageCostListAsync(iProductID, iCountryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostListAsync(int iProductID, int iCountryID, string strDealerCode, object userState) {
            // Lazy creation of the ProductCountryAverageCostList callback, shared by every later
            // async call on this proxy instance.
            if ((this.ProductCountryAverageCostListOperationCompleted == null)) {
                this.ProductCountryAverageCostListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCountryAverageCostListOperationCompleted);
            }
            // The array order matches the blocking method: product, country, dealer code.
            this.InvokeAsync("ProductCountryAverageCostList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode}, this.ProductCountryAverageCostListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked on the captured context when the average-cost list request ends.
        /// </summary>
        private void OnProductCountryAverageCostListOperationCompleted(object arg) {
            if ((this.ProductCountryAverageCostListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The outcome and the caller's state object are handed on unchanged.
                this.ProductCountryAverageCostListCompleted(this, new ProductCountryAverageCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostListForMultipleP" +
            "roducts", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCountryAverageCostListForMultipleProducts(string strProductIDs, int iCountryID, string strDealerCode) {
            // strProductIDs is sent as one string element; nothing here splits or checks it, so
            // whatever format the caller builds reaches the server exactly as given.
            object[] results = this.Invoke("ProductCountryAverageCostListForMultipleProducts", new object[] {
                        strProductIDs,
                        iCountryID,
                        strDealerCode});
            // A missing data set in the reply comes back as null rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostListForMultipleProductsAsync(string strProductIDs, int iCountryID, string strDealerCode) {
            // Delegates with a null state to the four-argument overload.
            this.ProductCountryAverageCostListForMultipleProductsAsync(strProductIDs, iCountryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostListForMultipleProductsAsync(string strProductIDs, int iCountryID, string strDealerCode, object userState) {
            // Caches the callback for the multiple-products list on first use.
            if ((this.ProductCountryAverageCostListForMultipleProductsOperationCompleted == null)) {
                this.ProductCountryAverageCostListForMultipleProductsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCountryAverageCostListForMultipleProductsOperationCompleted);
            }
            // Errors arrive in the completion args rather than being thrown here; the product-ID
            // string is sent exactly as it is in the blocking call.
            this.InvokeAsync("ProductCountryAverageCostListForMultipleProducts", new object[] {
                        strProductIDs,
                        iCountryID,
                        strDealerCode}, this.ProductCountryAverageCostListForMultipleProductsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry point for the multiple-products list.
        /// </summary>
        private void OnProductCountryAverageCostListForMultipleProductsOperationCompleted(object arg) {
            if ((this.ProductCountryAverageCostListForMultipleProductsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A handler needs to check Error before it uses the returned data set.
                this.ProductCountryAverageCostListForMultipleProductsCompleted(this, new ProductCountryAverageCostListForMultipleProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCountryAverageCostSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed data set and the dealer code for the average-cost save; the reply
            // is read as a boolean.
            object[] results = this.Invoke("ProductCountryAverageCostSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxing throws on a null or non-boolean reply instead of returning false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with no state object.
            this.ProductCountryAverageCostSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCountryAverageCostSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Builds the average-cost save callback only once.
            if ((this.ProductCountryAverageCostSaveOperationCompleted == null)) {
                this.ProductCountryAverageCostSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCountryAverageCostSaveOperationCompleted);
            }
            // The result comes back only through ProductCountryAverageCostSaveCompleted.
            this.InvokeAsync("ProductCountryAverageCostSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductCountryAverageCostSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the average-cost save ends in any way.
        /// </summary>
        private void OnProductCountryAverageCostSaveOperationCompleted(object arg) {
            if ((this.ProductCountryAverageCostSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Success, failure and cancellation all raise the same event, told apart by Error
                // and Cancelled.
                this.ProductCountryAverageCostSaveCompleted(this, new ProductCountryAverageCostSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceHistoryList(int ProductID, int SupplierID, int CountryID, int SiteID, short TypeID, int HandsetID, int TariffID, bool IsCombination, string strDealerCode) {
            // Nine values go out in declared order. TypeID is boxed as a short and is serialized
            // as one, so a caller holding an int must cast it, for example (short)2. Example: (10,
            // 4, 44, 1, 2, 0, 0, false, "D1") sends ten-to-D1 in exactly that order.
            object[] results = this.Invoke("ProductPriceHistoryList", new object[] {
                        ProductID,
                        SupplierID,
                        CountryID,
                        SiteID,
                        TypeID,
                        HandsetID,
                        TariffID,
                        IsCombination,
                        strDealerCode});
            // Returns null if the reply had no data set.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductPriceHistoryListAsync(int ProductID, int SupplierID, int CountryID, int SiteID, short TypeID, int HandsetID, int TariffID, bool IsCombination, string strDealerCode) {
            // Passes all nine values through and adds a null state.
            this.ProductPriceHistoryListAsync(ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductPriceHistoryListAsync(int ProductID, int SupplierID, int CountryID, int SiteID, short TypeID, int HandsetID, int TariffID, bool IsCombination, string strDealerCode, object userState) {
            // Lazy, unlocked caching of the price-history callback.
            if ((this.ProductPriceHistoryListOperationCompleted == null)) {
                this.ProductPriceHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceHistoryListOperationCompleted);
            }
            // The nine elements must keep the same order as the blocking method, because positions
            // map onto that method's parameters.
            this.InvokeAsync("ProductPriceHistoryList", new object[] {
                        ProductID,
                        SupplierID,
                        CountryID,
                        SiteID,
                        TypeID,
                        HandsetID,
                        TariffID,
                        IsCombination,
                        strDealerCode}, this.ProductPriceHistoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry for the price-history list.
        /// </summary>
        private void OnProductPriceHistoryListOperationCompleted(object arg) {
            if ((this.ProductPriceHistoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Outcome values and user state are passed into the typed args unchanged.
                this.ProductPriceHistoryListCompleted(this, new ProductPriceHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceCountryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandSetTariffPriceCountryList(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, int ChannelID, string strDealerCode) {
            // bFuture and bCheckExistance are ints and are sent as given, with no conversion to
            // booleans. dtEffectiveDate goes out as an XML dateTime, and its Kind decides whether
            // the text carries a zone offset, so a local and a UTC value for the same clock time
            // are sent differently.
            object[] results = this.Invoke("HandSetTariffPriceCountryList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        ChannelID,
                        strDealerCode});
            // A missing data set in the reply comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandSetTariffPriceCountryListAsync(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, int ChannelID, string strDealerCode) {
            // Adds a null state to the seven values and forwards them.
            this.HandSetTariffPriceCountryListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffPriceCountryListAsync(int iHandSetID, int iTarrifID, System.DateTime dtEffectiveDate, int bFuture, int bCheckExistance, int ChannelID, string strDealerCode, object userState) {
            // Creates the country-list callback on first use only.
            if ((this.HandSetTariffPriceCountryListOperationCompleted == null)) {
                this.HandSetTariffPriceCountryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffPriceCountryListOperationCompleted);
            }
            // Seven elements in declared order; the DateTime is serialized the same way as in the
            // blocking call.
            this.InvokeAsync("HandSetTariffPriceCountryList", new object[] {
                        iHandSetID,
                        iTarrifID,
                        dtEffectiveDate,
                        bFuture,
                        bCheckExistance,
                        ChannelID,
                        strDealerCode}, this.HandSetTariffPriceCountryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the country-list request finishes.
        /// </summary>
        private void OnHandSetTariffPriceCountryListOperationCompleted(object arg) {
            if ((this.HandSetTariffPriceCountryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw outcome for handlers of HandSetTariffPriceCountryListCompleted.
                this.HandSetTariffPriceCountryListCompleted(this, new HandSetTariffPriceCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceCheckEffectiveDateServer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandSetTariffPriceCheckEffectiveDateServer(int iHandSetID, int iTarrifID, int ChannelID, string strDealerCode) {
            // Sends the handset, tariff and channel IDs plus the dealer code; unlike the country
            // list, no date goes with the request.
            object[] results = this.Invoke("HandSetTariffPriceCheckEffectiveDateServer", new object[] {
                        iHandSetID,
                        iTarrifID,
                        ChannelID,
                        strDealerCode});
            // Returns the reply's data set, or null if none came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HandSetTariffPriceCheckEffectiveDateServerAsync(int iHandSetID, int iTarrifID, int ChannelID, string strDealerCode) {
            // Forwards the four values with no state.
            this.HandSetTariffPriceCheckEffectiveDateServerAsync(iHandSetID, iTarrifID, ChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffPriceCheckEffectiveDateServerAsync(int iHandSetID, int iTarrifID, int ChannelID, string strDealerCode, object userState) {
            // Caches the effective-date check callback.
            if ((this.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted == null)) {
                this.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffPriceCheckEffectiveDateServerOperationCompleted);
            }
            // Starts the check in the background; the result is delivered only through the
            // Completed event.
            this.InvokeAsync("HandSetTariffPriceCheckEffectiveDateServer", new object[] {
                        iHandSetID,
                        iTarrifID,
                        ChannelID,
                        strDealerCode}, this.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry for the effective-date check.
        /// </summary>
        private void OnHandSetTariffPriceCheckEffectiveDateServerOperationCompleted(object arg) {
            if ((this.HandSetTariffPriceCheckEffectiveDateServerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Error and Cancelled through so a handler can tell a failed check from an
                // empty result.
                this.HandSetTariffPriceCheckEffectiveDateServerCompleted(this, new HandSetTariffPriceCheckEffectiveDateServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSaveAddon", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffCommissionSaveAddon(System.Data.DataSet dsChanges, int countryID, int supplierID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Seven values in declared order, with the DateTime serialized as in the country list.
            object[] results = this.Invoke("HandSetTariffCommissionSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        supplierID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode});
            // The reply is returned without a cast, so the caller gets whatever object the
            // deserializer produced for element zero and has to check or cast it.
            return results[0];
        }
        
        /// <remarks/>
        public void HandSetTariffCommissionSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, int supplierID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Adds a null state and forwards all seven values.
            this.HandSetTariffCommissionSaveAddonAsync(dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffCommissionSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, int supplierID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode, object userState) {
            // Lazy caching of the commission-save callback.
            if ((this.HandSetTariffCommissionSaveAddonOperationCompleted == null)) {
                this.HandSetTariffCommissionSaveAddonOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCommissionSaveAddonOperationCompleted);
            }
            // Same seven elements as the blocking call; errors come back through the event.
            this.InvokeAsync("HandSetTariffCommissionSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        supplierID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode}, this.HandSetTariffCommissionSaveAddonOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the commission save ends.
        /// </summary>
        private void OnHandSetTariffCommissionSaveAddonOperationCompleted(object arg) {
            if ((this.HandSetTariffCommissionSaveAddonCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args hold the untyped reply exactly as the framework returned it.
                this.HandSetTariffCommissionSaveAddonCompleted(this, new HandSetTariffCommissionSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSaveAddon", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffPriceSaveAddon(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Six values; compared with the commission save, supplierID is not sent, so the order
            // is data set, country, date, employee, option and dealer code.
            object[] results = this.Invoke("HandSetTariffPriceSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode});
            // Returned as a plain object with no cast, so a null or unexpected type reaches the
            // caller unchanged.
            return results[0];
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Forwards the six values with a null state.
            this.HandSetTariffPriceSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode, object userState) {
            // Creates the price-save-addon callback once and reuses it.
            if ((this.HandSetTariffPriceSaveAddonOperationCompleted == null)) {
                this.HandSetTariffPriceSaveAddonOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffPriceSaveAddonOperationCompleted);
            }
            // Element order must match the six-parameter blocking method of the same name.
            this.InvokeAsync("HandSetTariffPriceSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode}, this.HandSetTariffPriceSaveAddonOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry for the price-save-addon call.
        /// </summary>
        private void OnHandSetTariffPriceSaveAddonOperationCompleted(object arg) {
            if ((this.HandSetTariffPriceSaveAddonCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A handler sees the raw reply object and the outcome flags.
                this.HandSetTariffPriceSaveAddonCompleted(this, new HandSetTariffPriceSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackSaveAddon", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffCashBackSaveAddon(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Sends the same six values in the same order as the price-save-addon call, but to the
            // cash-back operation.
            object[] results = this.Invoke("HandSetTariffCashBackSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode});
            // The uncast reply object is handed back to the caller.
            return results[0];
        }
        
        /// <remarks/>
        public void HandSetTariffCashBackSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode) {
            // Forwards with no state object.
            this.HandSetTariffCashBackSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffCashBackSaveAddonAsync(System.Data.DataSet dsChanges, int countryID, System.DateTime EffectedDate, int UpdatetedEmpoyeeID, int SelectOption, string strDealerCode, object userState) {
            // Caches the cash-back save callback on first use.
            if ((this.HandSetTariffCashBackSaveAddonOperationCompleted == null)) {
                this.HandSetTariffCashBackSaveAddonOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffCashBackSaveAddonOperationCompleted);
            }
            // Starts the cash-back save; failures surface only in the completion args.
            this.InvokeAsync("HandSetTariffCashBackSaveAddon", new object[] {
                        dsChanges,
                        countryID,
                        EffectedDate,
                        UpdatetedEmpoyeeID,
                        SelectOption,
                        strDealerCode}, this.HandSetTariffCashBackSaveAddonOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the cash-back save ends.
        /// </summary>
        private void OnHandSetTariffCashBackSaveAddonOperationCompleted(object arg) {
            if ((this.HandSetTariffCashBackSaveAddonCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome for HandSetTariffCashBackSaveCompleted.
                this.HandSetTariffCashBackSaveAddonCompleted(this, new HandSetTariffCashBackSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffPriceSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Only the data set and the dealer code are sent; no date, option or employee ID
            // travel with this save.
            object[] results = this.Invoke("HandSetTariffPriceSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is returned uncast as an object.
            return results[0];
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null state.
            this.HandSetTariffPriceSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy caching of the handset-tariff price-save callback.
            if ((this.HandSetTariffPriceSaveOperationCompleted == null)) {
                this.HandSetTariffPriceSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffPriceSaveOperationCompleted);
            }
            // Background save whose outcome comes back only through the event.
            this.InvokeAsync("HandSetTariffPriceSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.HandSetTariffPriceSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry for the handset-tariff price save.
        /// </summary>
        private void OnHandSetTariffPriceSaveOperationCompleted(object arg) {
            if ((this.HandSetTariffPriceSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the framework's outcome values straight into the typed args.
                this.HandSetTariffPriceSaveCompleted(this, new HandSetTariffPriceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSaveEffectiveFromNow", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object HandSetTariffPriceSaveEffectiveFromNow(System.Data.DataSet dsChanges, string strDealerCode) {
            // Takes the same two arguments as HandSetTariffPriceSave and differs only in the
            // operation name and SOAP action it calls.
            object[] results = this.Invoke("HandSetTariffPriceSaveEffectiveFromNow", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is returned as an object with no cast.
            return results[0];
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveEffectiveFromNowAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the two values with no state object.
            this.HandSetTariffPriceSaveEffectiveFromNowAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HandSetTariffPriceSaveEffectiveFromNowAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates this operation's callback once; it is kept separate from the one used by
            // HandSetTariffPriceSave.
            if ((this.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted == null)) {
                this.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandSetTariffPriceSaveEffectiveFromNowOperationCompleted);
            }
            // The operation name picks the action on the server, so changing this string would
            // send the request to another operation or fail to find one.
            this.InvokeAsync("HandSetTariffPriceSaveEffectiveFromNow", new object[] {
                        dsChanges,
                        strDealerCode}, this.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the EffectiveFromNow save ends, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnHandSetTariffPriceSaveEffectiveFromNowOperationCompleted(object arg) {
            if ((this.HandSetTariffPriceSaveEffectiveFromNowCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers of HandSetTariffPriceSaveEffectiveFromNowCompleted get the raw reply
                // with Error, Cancelled and UserState.
                this.HandSetTariffPriceSaveEffectiveFromNowCompleted(this, new HandSetTariffPriceSaveEffectiveFromNowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
