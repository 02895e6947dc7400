/*
 * Extends the wsMain SOAP client proxy with remote calls for stock transfers, external suppliers,
 * companies, licence modules, and company suppliers and customers. All of them go as
 * document-literal wrapped requests to one service, and each carries strDealerCode as its last
 * argument. Most operations share one chain. A blocking method passes its arguments in signature
 * order to Invoke and casts the first returned value. An Async overload without userState forwards
 * with null. The full Async overload caches a SendOrPostCallback and calls InvokeAsync. A private
 * handler turns the framework's InvokeCompletedEventArgs into a typed completion event. Per
 * operation, the only shared state is one cached callback field and one event.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void StockTransferSelectAsync(int StockTransferID, string strDealerCode, object userState) {
            // The callback delegate is created on the first asynchronous select and then kept in
            // this field, so later selects reuse one delegate instead of allocating one per
            // request.
            if ((this.StockTransferSelectOperationCompleted == null)) {
                // The delegate is bound to this instance's handler, so completions return to this
                // proxy object. InvokeAsync posts it through the synchronization context that is
                // current when the call starts, so a call made on a UI thread completes on that
                // thread.
                this.StockTransferSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferSelectOperationCompleted);
            }
            // Returns at once without waiting for the reply. The ID and dealer code go in
            // signature order. userState is carried untouched to the completion handler as
            // UserState, which lets a caller tell overlapping selects apart.
            this.InvokeAsync("StockTransferSelect", new object[] {
                        StockTransferID,
                        strDealerCode}, this.StockTransferSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// The parameter is typed object only to fit the SendOrPostCallback signature; the
        /// framework hands this method an InvokeCompletedEventArgs built when the call ends.
        /// </summary>
        private void OnStockTransferSelectOperationCompleted(object arg) {
            // When nothing has subscribed, the reply and any error in it are dropped here and
            // surface nowhere else.
            if ((this.StockTransferSelectCompletedEvent != null)) {
                // The cast relies on InvokeAsync having delivered InvokeCompletedEventArgs; any
                // other object would raise InvalidCastException on the completion context.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the typed args in that
                // order. The ?. operator reads the event again, so if the last subscriber detached
                // after the test above, nothing is raised.
                this.StockTransferSelectCompletedEvent?.Invoke(this, new StockTransferSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Blocks the calling thread until the response arrives; a SOAP fault or transport
            // failure surfaces as an exception, not as a return value. The name string must equal
            // this method's name, because the framework finds the SOAP settings from the attribute
            // above by that name.
            object[] results = this.Invoke("StockTransferUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Invoke puts the return value first in its array, followed by any out or ref values.
            // There are none here, so index 0 is the whole reply, and a null reply casts to a null
            // DataSet without error.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockTransferUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Convenience overload that passes null as userState, so the completion event's
            // UserState is null and concurrent updates started this way cannot be told apart by
            // state.
            this.StockTransferUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockTransferUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy caching as in the other operations; this field belongs to the update operation
            // alone, so each operation keeps its own delegate and handler.
            if ((this.StockTransferUpdateOperationCompleted == null)) {
                this.StockTransferUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferUpdateOperationCompleted);
            }
            // The change set is written as XML by the DataSet's own serializer, which emits its
            // schema and a diffgram. Row states such as added, modified and deleted therefore
            // travel with the rows.
            this.InvokeAsync("StockTransferUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.StockTransferUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished update, on the context captured when
        /// StockTransferUpdateAsync was called.
        /// </summary>
        private void OnStockTransferUpdateOperationCompleted(object arg) {
            if ((this.StockTransferUpdateCompletedEvent != null)) {
                // A failed update reaches this point as a non-null Error rather than as a thrown
                // exception, so every subscriber has to check Error before using the result.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive the raw Results array; the returned DataSet sits at its
                // first element, as in the synchronous form.
                this.StockTransferUpdateCompletedEvent?.Invoke(this, new StockTransferUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferDetailProductSearch(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, string strDealerCode) {
            // Nine values are packed by position: StockTransferID at index 0, the two site IDs at
            // 1 and 2, the three text filters at 3 to 5, ProductCategoryID at 6,
            // bOrderedProductsOnly at 7 and strDealerCode at 8. Reordering entries would serialize
            // values under the wrong parameter elements or fail on a type mismatch.
            object[] results = this.Invoke("StockTransferDetailProductSearch", new object[] {
                        StockTransferID,
                        SendingSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        bOrderedProductsOnly,
                        strDealerCode});
            // Same first-element cast; a service that returns no DataSet gives the caller null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockTransferDetailProductSearchAsync(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, string strDealerCode) {
            // Forwards all nine filters unchanged and appends null as the tenth argument, the user
            // state.
            this.StockTransferDetailProductSearchAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockTransferDetailProductSearchAsync(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, string strDealerCode, object userState) {
            // This search keeps its own cached completion delegate, separate from every other
            // operation's.
            if ((this.StockTransferDetailProductSearchOperationCompleted == null)) {
                this.StockTransferDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferDetailProductSearchOperationCompleted);
            }
            // The array must repeat the synchronous order exactly, because the framework maps
            // values to the parameters of the named method by position, not by name.
            this.InvokeAsync("StockTransferDetailProductSearch", new object[] {
                        StockTransferID,
                        SendingSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        bOrderedProductsOnly,
                        strDealerCode}, this.StockTransferDetailProductSearchOperationCompleted, userState);
        }
        
        private void OnStockTransferDetailProductSearchOperationCompleted(object arg) {
            // Without a subscriber, a search started here has no observable result.
            if ((this.StockTransferDetailProductSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled is passed through as reported by the framework; when it is true, the
                // typed args still receive whatever Results held.
                this.StockTransferDetailProductSearchCompletedEvent?.Invoke(this, new StockTransferDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferDetailProductSearchForWelsaNo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferDetailProductSearchForWelsaNo(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, int SupplierID, string strDealerCode) {
            // Ten values: the same layout as the plain product search through index 7, then
            // SupplierID at 8 and strDealerCode at 9. A caller moving from the plain search must
            // insert the supplier before the dealer code, not after it.
            object[] results = this.Invoke("StockTransferDetailProductSearchForWelsaNo", new object[] {
                        StockTransferID,
                        SendingSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        bOrderedProductsOnly,
                        SupplierID,
                        strDealerCode});
            // The reply is cast from element 0 exactly as in the plain search; a null reply stays
            // null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockTransferDetailProductSearchForWelsaNoAsync(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, int SupplierID, string strDealerCode) {
            // Forwards the ten search values with a null user state appended as the eleventh
            // argument.
            this.StockTransferDetailProductSearchForWelsaNoAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockTransferDetailProductSearchForWelsaNoAsync(int StockTransferID, int SendingSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, bool bOrderedProductsOnly, int SupplierID, string strDealerCode, object userState) {
            // Held in a field separate from the plain search's, so completions of the two searches
            // never share a handler or an event.
            if ((this.StockTransferDetailProductSearchForWelsaNoOperationCompleted == null)) {
                this.StockTransferDetailProductSearchForWelsaNoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferDetailProductSearchForWelsaNoOperationCompleted);
            }
            // The asynchronous array keeps SupplierID directly ahead of strDealerCode, matching
            // the blocking call value for value.
            this.InvokeAsync("StockTransferDetailProductSearchForWelsaNo", new object[] {
                        StockTransferID,
                        SendingSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        bOrderedProductsOnly,
                        SupplierID,
                        strDealerCode}, this.StockTransferDetailProductSearchForWelsaNoOperationCompleted, userState);
        }
        
        private void OnStockTransferDetailProductSearchForWelsaNoOperationCompleted(object arg) {
            // Completions of this search are discarded when the event has no subscribers.
            if ((this.StockTransferDetailProductSearchForWelsaNoCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The args object is built only when a subscriber exists, so nothing is allocated
                // for unobserved completions.
                this.StockTransferDetailProductSearchForWelsaNoCompletedEvent?.Invoke(this, new StockTransferDetailProductSearchForWelsaNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferLocationUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int StockTransferLocationUpdate(System.Data.DataSet dsSenderInventory, System.Data.DataSet dsReceiverInventory, int[] iaSelectedTrackableItems, string strDealerCode) {
            // Both inventory DataSets travel as XML in one request, sender first and then
            // receiver. The int array is written as a sequence of child elements, one per selected
            // item, so an empty array sends none.
            object[] results = this.Invoke("StockTransferLocationUpdate", new object[] {
                        dsSenderInventory,
                        dsReceiverInventory,
                        iaSelectedTrackableItems,
                        strDealerCode});
            // Unlike the DataSet operations, the reply is unboxed to int. results[0] must hold a
            // boxed int: a null value would throw NullReferenceException and any other type
            // InvalidCastException.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void StockTransferLocationUpdateAsync(System.Data.DataSet dsSenderInventory, System.Data.DataSet dsReceiverInventory, int[] iaSelectedTrackableItems, string strDealerCode) {
            // Forwards the two datasets, the item array and the dealer code with a null user
            // state.
            this.StockTransferLocationUpdateAsync(dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockTransferLocationUpdateAsync(System.Data.DataSet dsSenderInventory, System.Data.DataSet dsReceiverInventory, int[] iaSelectedTrackableItems, string strDealerCode, object userState) {
            // Lazy caching of the location-update completion delegate, created on the first
            // asynchronous call.
            if ((this.StockTransferLocationUpdateOperationCompleted == null)) {
                this.StockTransferLocationUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferLocationUpdateOperationCompleted);
            }
            // The int result of the location update does not come back from this call. It reaches
            // subscribers through the typed args built in the handler below, from Results.
            this.InvokeAsync("StockTransferLocationUpdate", new object[] {
                        dsSenderInventory,
                        dsReceiverInventory,
                        iaSelectedTrackableItems,
                        strDealerCode}, this.StockTransferLocationUpdateOperationCompleted, userState);
        }
        
        private void OnStockTransferLocationUpdateOperationCompleted(object arg) {
            // Without a subscriber, the returned count or code from the service is lost.
            if ((this.StockTransferLocationUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args get the raw Results array, whose first element is the boxed int
                // that the synchronous form unboxes.
                this.StockTransferLocationUpdateCompletedEvent?.Invoke(this, new StockTransferLocationUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExternalSupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExternalSupplierList(int ExternalSupplierID, string strDealerCode) {
            // ExternalSupplierID is sent exactly as given; nothing here checks it, so any int,
            // including zero or a negative value, reaches the service unchanged.
            object[] results = this.Invoke("ExternalSupplierList", new object[] {
                        ExternalSupplierID,
                        strDealerCode});
            // The supplier list comes back as a DataSet deserialized from the response; null stays
            // null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExternalSupplierListAsync(int ExternalSupplierID, string strDealerCode) {
            // Forwards with a null user state.
            this.ExternalSupplierListAsync(ExternalSupplierID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ExternalSupplierListAsync(int ExternalSupplierID, string strDealerCode, object userState) {
            // This operation's delegate is created on first use and reused by every later
            // supplier-list request.
            if ((this.ExternalSupplierListOperationCompleted == null)) {
                this.ExternalSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExternalSupplierListOperationCompleted);
            }
            // The ID precedes the dealer code, matching the blocking overload.
            this.InvokeAsync("ExternalSupplierList", new object[] {
                        ExternalSupplierID,
                        strDealerCode}, this.ExternalSupplierListOperationCompleted, userState);
        }
        
        private void OnExternalSupplierListOperationCompleted(object arg) {
            // Skipped entirely when no handler is attached.
            if ((this.ExternalSupplierListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The user state passed to ExternalSupplierListAsync returns here unchanged inside
                // the typed args.
                this.ExternalSupplierListCompletedEvent?.Invoke(this, new ExternalSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveExternalSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveExternalSupplier(System.Data.DataSet DS, string strDealerCode) {
            // DS is sent whole in the request. The reply is a separate DataSet deserialized from
            // the response; nothing here merges it back into DS, so callers that want the saved
            // state must use the returned object.
            object[] results = this.Invoke("SaveExternalSupplier", new object[] {
                        DS,
                        strDealerCode});
            // A null reply is returned as null and not substituted by DS.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveExternalSupplierAsync(System.Data.DataSet DS, string strDealerCode) {
            // Forwards with a null user state, so the save's completion cannot be matched to its
            // request by state.
            this.SaveExternalSupplierAsync(DS, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveExternalSupplierAsync(System.Data.DataSet DS, string strDealerCode, object userState) {
            // The save's callback is cached on the first asynchronous save.
            if ((this.SaveExternalSupplierOperationCompleted == null)) {
                this.SaveExternalSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveExternalSupplierOperationCompleted);
            }
            // DS and the dealer code are passed in the same order as the blocking save.
            this.InvokeAsync("SaveExternalSupplier", new object[] {
                        DS,
                        strDealerCode}, this.SaveExternalSupplierOperationCompleted, userState);
        }
        
        private void OnSaveExternalSupplierOperationCompleted(object arg) {
            // Save results are dropped when nobody subscribed.
            if ((this.SaveExternalSupplierCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A failed save shows up as Error in the typed args rather than as an exception on
                // the calling thread.
                this.SaveExternalSupplierCompletedEvent?.Invoke(this, new SaveExternalSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The action value goes into the SOAPAction HTTP header. Literal use with the Wrapped
        /// style makes the request body one element named after the operation, in the request
        /// namespace, holding one child element per parameter.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyList(string strDealerCode) {
            // Single-argument call: the array holds only strDealerCode.
            object[] results = this.Invoke("CompanyList", new object[] {
                        strDealerCode});
            // The company list is the first and only element of the reply array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanyListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CompanyListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanyListAsync(string strDealerCode, object userState) {
            // Lazy caching of the company-list callback.
            if ((this.CompanyListOperationCompleted == null)) {
                this.CompanyListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyListOperationCompleted);
            }
            // Only the dealer code is sent; the user state never leaves the client and is kept for
            // the completion.
            this.InvokeAsync("CompanyList", new object[] {
                        strDealerCode}, this.CompanyListOperationCompleted, userState);
        }
        
        private void OnCompanyListOperationCompleted(object arg) {
            // No subscriber means the list result is discarded.
            if ((this.CompanyListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds typed args from the four framework values and raises the company-list
                // event.
                this.CompanyListCompletedEvent?.Invoke(this, new CompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySave(System.Data.DataSet DSChanges, string strDealerCode) {
            // The change set is sent as a diffgram, so only rows carrying change states tell the
            // service what to save; the saved data returns as a new DataSet.
            object[] results = this.Invoke("CompanySave", new object[] {
                        DSChanges,
                        strDealerCode});
            // The returned DataSet comes from element 0; null stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanySaveAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            // Forwards with a null user state.
            this.CompanySaveAsync(DSChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanySaveAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            // The company-save delegate is cached separately from the company-list one.
            if ((this.CompanySaveOperationCompleted == null)) {
                this.CompanySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySaveOperationCompleted);
            }
            // The argument order, the change set and then the dealer code, matches CompanySave.
            this.InvokeAsync("CompanySave", new object[] {
                        DSChanges,
                        strDealerCode}, this.CompanySaveOperationCompleted, userState);
        }
        
        private void OnCompanySaveOperationCompleted(object arg) {
            // Completions of a save are dropped without subscribers.
            if ((this.CompanySaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded so subscribers can tell a failed or cancelled
                // save from a completed one.
                this.CompanySaveCompletedEvent?.Invoke(this, new CompanySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LicenseModuleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LicenseModuleList(bool LicensedModulesOnly, string strDealerCode) {
            // LicensedModulesOnly is serialized as an XML boolean, true or false, ahead of the
            // dealer code.
            object[] results = this.Invoke("LicenseModuleList", new object[] {
                        LicensedModulesOnly,
                        strDealerCode});
            // Returns the module DataSet taken from the first reply element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LicenseModuleListAsync(bool LicensedModulesOnly, string strDealerCode) {
            // Forwards the flag and the dealer code with a null user state.
            this.LicenseModuleListAsync(LicensedModulesOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LicenseModuleListAsync(bool LicensedModulesOnly, string strDealerCode, object userState) {
            // Lazy caching of the licence-module list callback.
            if ((this.LicenseModuleListOperationCompleted == null)) {
                this.LicenseModuleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLicenseModuleListOperationCompleted);
            }
            // The flag and the dealer code keep their synchronous positions, 0 and 1.
            this.InvokeAsync("LicenseModuleList", new object[] {
                        LicensedModulesOnly,
                        strDealerCode}, this.LicenseModuleListOperationCompleted, userState);
        }
        
        private void OnLicenseModuleListOperationCompleted(object arg) {
            // The listing is dropped when no handler is attached.
            if ((this.LicenseModuleListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the listing event with the framework's completion values.
                this.LicenseModuleListCompletedEvent?.Invoke(this, new LicenseModuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LicenseModuleSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LicenseModuleSave(System.Data.DataSet DSChanges, bool LicensedModulesOnly, string strDealerCode) {
            // Three arguments in fixed order: the change set, the same LicensedModulesOnly flag
            // used by the list call, and the dealer code.
            object[] results = this.Invoke("LicenseModuleSave", new object[] {
                        DSChanges,
                        LicensedModulesOnly,
                        strDealerCode});
            // The returned DataSet is cast from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LicenseModuleSaveAsync(System.Data.DataSet DSChanges, bool LicensedModulesOnly, string strDealerCode) {
            // Forwards all three values with null as the fourth, the user state.
            this.LicenseModuleSaveAsync(DSChanges, LicensedModulesOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LicenseModuleSaveAsync(System.Data.DataSet DSChanges, bool LicensedModulesOnly, string strDealerCode, object userState) {
            // The licence-save delegate is cached in its own field.
            if ((this.LicenseModuleSaveOperationCompleted == null)) {
                this.LicenseModuleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLicenseModuleSaveOperationCompleted);
            }
            // The asynchronous array keeps the flag between the change set and the dealer code, as
            // in the blocking call.
            this.InvokeAsync("LicenseModuleSave", new object[] {
                        DSChanges,
                        LicensedModulesOnly,
                        strDealerCode}, this.LicenseModuleSaveOperationCompleted, userState);
        }
        
        private void OnLicenseModuleSaveOperationCompleted(object arg) {
            // Save outcomes are discarded without subscribers.
            if ((this.LicenseModuleSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the licence-save event with Results, Error, Cancelled and UserState.
                this.LicenseModuleSaveCompletedEvent?.Invoke(this, new LicenseModuleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySupplierList(string strDealerCode) {
            // Only strDealerCode is sent to request the supplier list.
            object[] results = this.Invoke("CompanySupplierList", new object[] {
                        strDealerCode});
            // The first element of the reply is the supplier DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanySupplierListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CompanySupplierListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanySupplierListAsync(string strDealerCode, object userState) {
            // Lazy caching of the supplier-list callback.
            if ((this.CompanySupplierListOperationCompleted == null)) {
                this.CompanySupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySupplierListOperationCompleted);
            }
            // Starts the supplier-list request and returns before any reply.
            this.InvokeAsync("CompanySupplierList", new object[] {
                        strDealerCode}, this.CompanySupplierListOperationCompleted, userState);
        }
        
        private void OnCompanySupplierListOperationCompleted(object arg) {
            // No subscriber, no notification.
            if ((this.CompanySupplierListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the supplier-list event through ?.Invoke, which skips it if the handler
                // was removed since the test.
                this.CompanySupplierListCompletedEvent?.Invoke(this, new CompanySupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySupplierAddressList(string strDealerCode) {
            // Sends the dealer code alone and blocks for the address list.
            object[] results = this.Invoke("CompanySupplierAddressList", new object[] {
                        strDealerCode});
            // Address list DataSet taken from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanySupplierAddressListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CompanySupplierAddressListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanySupplierAddressListAsync(string strDealerCode, object userState) {
            // The address-list delegate is created once and reused.
            if ((this.CompanySupplierAddressListOperationCompleted == null)) {
                this.CompanySupplierAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySupplierAddressListOperationCompleted);
            }
            // Starts the request; completion arrives on the captured context through the handler
            // below.
            this.InvokeAsync("CompanySupplierAddressList", new object[] {
                        strDealerCode}, this.CompanySupplierAddressListOperationCompleted, userState);
        }
        
        /// <summary>
        /// From this handler on, the events are named without the Event suffix and are raised by a
        /// direct delegate call instead of ?.Invoke.
        /// </summary>
        private void OnCompanySupplierAddressListOperationCompleted(object arg) {
            // The null test is what keeps an unsubscribed event from being called.
            if ((this.CompanySupplierAddressListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Invokes the event delegate directly with the typed args built from the
                // framework's four values.
                this.CompanySupplierAddressListCompleted(this, new CompanySupplierAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyCustomerAddressList(string strDealerCode) {
            // Sends the dealer code alone and blocks for the customer addresses.
            object[] results = this.Invoke("CompanyCustomerAddressList", new object[] {
                        strDealerCode});
            // Customer address DataSet from the first reply element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanyCustomerAddressListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CompanyCustomerAddressListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanyCustomerAddressListAsync(string strDealerCode, object userState) {
            // Lazy caching of the customer-address callback.
            if ((this.CompanyCustomerAddressListOperationCompleted == null)) {
                this.CompanyCustomerAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyCustomerAddressListOperationCompleted);
            }
            // Starts the customer-address request asynchronously.
            this.InvokeAsync("CompanyCustomerAddressList", new object[] {
                        strDealerCode}, this.CompanyCustomerAddressListOperationCompleted, userState);
        }
        
        private void OnCompanyCustomerAddressListOperationCompleted(object arg) {
            // The event is raised only when it has a subscriber; otherwise the result is dropped.
            if ((this.CompanyCustomerAddressListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Direct call of the event delegate, guarded only by the test above.
                this.CompanyCustomerAddressListCompleted(this, new CompanyCustomerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySupplierSave(System.Data.DataSet DSChanges, string strDealerCode) {
            // Supplier changes travel as a diffgram together with the dealer code; the response
            // becomes a new DataSet.
            object[] results = this.Invoke("CompanySupplierSave", new object[] {
                        DSChanges,
                        strDealerCode});
            // The returned DataSet comes from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanySupplierSaveAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            // Forwards with a null user state.
            this.CompanySupplierSaveAsync(DSChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanySupplierSaveAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            // The supplier-save delegate has its own cache field.
            if ((this.CompanySupplierSaveOperationCompleted == null)) {
                this.CompanySupplierSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanySupplierSaveOperationCompleted);
            }
            // Same order as CompanySupplierSave: the change set, then the dealer code.
            this.InvokeAsync("CompanySupplierSave", new object[] {
                        DSChanges,
                        strDealerCode}, this.CompanySupplierSaveOperationCompleted, userState);
        }
        
        private void OnCompanySupplierSaveOperationCompleted(object arg) {
            // A save completing with no subscriber goes unreported.
            if ((this.CompanySupplierSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the supplier-save event directly, passing the failure through Error when
                // the call failed.
                this.CompanySupplierSaveCompleted(this, new CompanySupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyCustomerList(string strDealerCode) {
            // Requests the customer list with the dealer code as the sole argument.
            object[] results = this.Invoke("CompanyCustomerList", new object[] {
                        strDealerCode});
            // Customer list DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanyCustomerListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CompanyCustomerListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanyCustomerListAsync(string strDealerCode, object userState) {
            // Lazy caching of the customer-list callback.
            if ((this.CompanyCustomerListOperationCompleted == null)) {
                this.CompanyCustomerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyCustomerListOperationCompleted);
            }
            // Starts the customer-list request and returns immediately.
            this.InvokeAsync("CompanyCustomerList", new object[] {
                        strDealerCode}, this.CompanyCustomerListOperationCompleted, userState);
        }
        
        private void OnCompanyCustomerListOperationCompleted(object arg) {
            // Dropped without subscribers.
            if ((this.CompanyCustomerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Direct raise of the customer-list event.
                this.CompanyCustomerListCompleted(this, new CompanyCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanyCustomerSave(System.Data.DataSet DSChanges, string strDealerCode) {
            // Customer changes are sent as a diffgram; the saved result returns as a separate
            // DataSet.
            object[] results = this.Invoke("CompanyCustomerSave", new object[] {
                        DSChanges,
                        strDealerCode});
            // Cast from element 0; a null reply stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanyCustomerSaveAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            // Forwards with a null user state.
            this.CompanyCustomerSaveAsync(DSChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompanyCustomerSaveAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            // The customer-save delegate is cached on first use.
            if ((this.CompanyCustomerSaveOperationCompleted == null)) {
                this.CompanyCustomerSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompanyCustomerSaveOperationCompleted);
            }
            // The change set precedes the dealer code, as in the blocking save.
            this.InvokeAsync("CompanyCustomerSave", new object[] {
                        DSChanges,
                        strDealerCode}, this.CompanyCustomerSaveOperationCompleted, userState);
        }
        
        private void OnCompanyCustomerSaveOperationCompleted(object arg) {
            // Save results are dropped when nobody listens.
            if ((this.CompanyCustomerSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Direct raise of the customer-save event with the four completion values.
                this.CompanyCustomerSaveCompleted(this, new CompanyCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierTypesList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompanySupplierTypesList(string strDealerCode) {
            // Supplier types are requested with the dealer code alone, blocking until the reply
            // arrives.
            object[] results = this.Invoke("CompanySupplierTypesList", new object[] {
                        strDealerCode});
            // Returns the supplier-type DataSet from the first reply element; null stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompanySupplierTypesListAsync(string strDealerCode) {
            // Forwards to the overload that takes a userState, passing null, so the completion's
            // UserState will be null.
            this.CompanySupplierTypesListAsync(strDealerCode, null);
        }
    }
}
