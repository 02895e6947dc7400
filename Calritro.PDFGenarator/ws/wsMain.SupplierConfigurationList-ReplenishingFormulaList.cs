#pragma warning disable 1591

namespace Calritro.PDFGenarator.ws {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion callback for ConnectionConfigurationList: InvokeAsync posts it once the
        /// response, error or cancellation is known, and it only turns the raw outcome into the
        /// typed event.
        /// </summary>
        private void OnConnectionConfigurationListOperationCompleted(object arg) {
            // With no subscriber the finished call's results and any error are dropped silently;
            // nothing is rethrown to the code that started the call.
            if ((this.ConnectionConfigurationListCompleted != null)) {
                // The argument posted by InvokeAsync is the library's InvokeCompletedEventArgs, so
                // this cast holds as long as the method is used only as that callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                // must check Error and Cancelled itself before it reads the result.
                this.ConnectionConfigurationListCompleted(this, new ConnectionConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The first value is the SOAPAction header sent with the request; Wrapped puts the
        /// parameters inside an element named after the operation in the request namespace, and
        /// Literal serializes them by their XML schema rather than by SOAP encoding.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierConfigurationList(int SupplierId, int ConfigId, string strDealerCode) {
            // Invoke finds this method's SOAP metadata by the name string, so the string must
            // equal the C# method name, and it serializes the array by position, so the order must
            // follow the parameters. The call blocks until the response arrives, and a SOAP fault
            // comes back as an exception.
            object[] results = this.Invoke("SupplierConfigurationList", new object[] {
                        SupplierId,
                        ConfigId,
                        strDealerCode});
            // Index 0 of the results array is always the return value; ref or out values would
            // follow at higher indices. A null DataSet from the service comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passing a null user state means the completion event carries a null UserState, so
        /// overlapping calls made through this overload cannot be told apart in the handler.
        /// </summary>
        public void SupplierConfigurationListAsync(int SupplierId, int ConfigId, string strDealerCode) {
            this.SupplierConfigurationListAsync(SupplierId, ConfigId, strDealerCode, null);
        }
        
        public void SupplierConfigurationListAsync(int SupplierId, int ConfigId, string strDealerCode, object userState) {
            // The delegate is built on the first asynchronous call and kept in the field, so later
            // calls reuse one callback instead of allocating a new one each time.
            if ((this.SupplierConfigurationListOperationCompleted == null)) {
                this.SupplierConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierConfigurationListOperationCompleted);
            }
            // InvokeAsync returns at once. Completion is posted through the asynchronous operation
            // created for this call, so on a thread with a synchronization context, such as a UI
            // thread, the handler runs back on that context.
            this.InvokeAsync("SupplierConfigurationList", new object[] {
                        SupplierId,
                        ConfigId,
                        strDealerCode}, this.SupplierConfigurationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the outcome of SupplierConfigurationList to its event in the same way as the
        /// other completion callbacks, wrapping the raw completion data in the operation's own
        /// argument type.
        /// </summary>
        private void OnSupplierConfigurationListOperationCompleted(object arg) {
            if ((this.SupplierConfigurationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed arguments expose the DataSet from Results[0]; reading it when Error is
                // set is a matter for that type, so handlers should test Error first.
                this.SupplierConfigurationListCompleted(this, new SupplierConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ConnectionImportMapList; like every operation here it shares the
        /// request and response namespace, so renaming the namespace must be done consistently
        /// across all attributes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportMapList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportMapList(string strDealerCode) {
            // The dealer code is the only argument, wrapped in a one-element array because Invoke
            // always takes an array, whatever the parameter count.
            object[] results = this.Invoke("ConnectionImportMapList", new object[] {
                        strDealerCode});
            // Same cast as the other list calls; the caller gets whatever tables and rows the
            // service serialized, with no checks made here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ConnectionImportMapListAsync(string strDealerCode) {
            // Convenience overload; it forwards with a null user state.
            this.ConnectionImportMapListAsync(strDealerCode, null);
        }
        
        public void ConnectionImportMapListAsync(string strDealerCode, object userState) {
            // Created lazily, once per client instance, the same way as every other callback
            // field.
            if ((this.ConnectionImportMapListOperationCompleted == null)) {
                this.ConnectionImportMapListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportMapListOperationCompleted);
            }
            // The array and the user state are passed separately: the array goes into the request,
            // while the user state stays local and only returns in the completion arguments.
            this.InvokeAsync("ConnectionImportMapList", new object[] {
                        strDealerCode}, this.ConnectionImportMapListOperationCompleted, userState);
        }
        
        private void OnConnectionImportMapListOperationCompleted(object arg) {
            // A missing subscriber again drops the result without any notice.
            if ((this.ConnectionImportMapListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionImportMapListCompleted(this, new ConnectionImportMapListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for MapEventTypeList, which takes only the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MapEventTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MapEventTypeList(string strDealerCode) {
            // Synchronous call; it blocks the calling thread for the whole round trip, so UI code
            // would normally use the Async form.
            object[] results = this.Invoke("MapEventTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void MapEventTypeListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.MapEventTypeListAsync(strDealerCode, null);
        }
        
        public void MapEventTypeListAsync(string strDealerCode, object userState) {
            // Lazy creation of the MapEventTypeList callback, reused on every later call.
            if ((this.MapEventTypeListOperationCompleted == null)) {
                this.MapEventTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMapEventTypeListOperationCompleted);
            }
            // Starts the request and returns before the service has answered.
            this.InvokeAsync("MapEventTypeList", new object[] {
                        strDealerCode}, this.MapEventTypeListOperationCompleted, userState);
        }
        
        private void OnMapEventTypeListOperationCompleted(object arg) {
            // Fires MapEventTypeListCompleted only when someone has subscribed.
            if ((this.MapEventTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.MapEventTypeListCompleted(this, new MapEventTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ProductImportList; the status ID is sent first and the dealer code
        /// second, matching the wrapped element order the service expects.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductImportList(int iProductStatusID, string strDealerCode) {
            // The argument order follows the parameter list; swapping the two entries would pair
            // the values with the wrong parameters, because they are matched by position.
            object[] results = this.Invoke("ProductImportList", new object[] {
                        iProductStatusID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductImportListAsync(int iProductStatusID, string strDealerCode) {
            // Forwards with a null user state.
            this.ProductImportListAsync(iProductStatusID, strDealerCode, null);
        }
        
        public void ProductImportListAsync(int iProductStatusID, string strDealerCode, object userState) {
            // One callback per client instance, created on first use.
            if ((this.ProductImportListOperationCompleted == null)) {
                this.ProductImportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductImportListOperationCompleted);
            }
            // The same two arguments as the blocking call, in the same order.
            this.InvokeAsync("ProductImportList", new object[] {
                        iProductStatusID,
                        strDealerCode}, this.ProductImportListOperationCompleted, userState);
        }
        
        private void OnProductImportListOperationCompleted(object arg) {
            // No subscriber, no notification.
            if ((this.ProductImportListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductImportListCompleted(this, new ProductImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ProductImportSave, the one operation in this group that returns a bool
        /// rather than data.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductImportSave(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode) {
            // The DataSet is sent in the request body together with the new-entry flag and the
            // dealer code.
            object[] results = this.Invoke("ProductImportSave", new object[] {
                        dsProductImport,
                        boolIsNewProductEntry,
                        strDealerCode});
            // Index 0 holds a boxed bool, so a direct unboxing cast gives the service's success
            // flag.
            return ((bool)(results[0]));
        }
        
        public void ProductImportSaveAsync(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode) {
            // Forwards with a null user state.
            this.ProductImportSaveAsync(dsProductImport, boolIsNewProductEntry, strDealerCode, null);
        }
        
        public void ProductImportSaveAsync(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode, object userState) {
            // Lazily created callback for ProductImportSave.
            if ((this.ProductImportSaveOperationCompleted == null)) {
                this.ProductImportSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductImportSaveOperationCompleted);
            }
            // The DataSet is serialized into the request when InvokeAsync sends it, so rows
            // changed afterwards may or may not be included; leave it unchanged until the call
            // completes.
            this.InvokeAsync("ProductImportSave", new object[] {
                        dsProductImport,
                        boolIsNewProductEntry,
                        strDealerCode}, this.ProductImportSaveOperationCompleted, userState);
        }
        
        private void OnProductImportSaveOperationCompleted(object arg) {
            // The completion event carries the bool in Results[0] when no error occurred.
            if ((this.ProductImportSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductImportSaveCompleted(this, new ProductImportSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for SelectProductImport, which fetches data for one import ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectProductImport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelectProductImport(int iProductImportID, string strDealerCode) {
            // The import ID goes first, then the dealer code.
            object[] results = this.Invoke("SelectProductImport", new object[] {
                        iProductImportID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SelectProductImportAsync(int iProductImportID, string strDealerCode) {
            // Forwards with a null user state.
            this.SelectProductImportAsync(iProductImportID, strDealerCode, null);
        }
        
        public void SelectProductImportAsync(int iProductImportID, string strDealerCode, object userState) {
            // Callback created once and reused.
            if ((this.SelectProductImportOperationCompleted == null)) {
                this.SelectProductImportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelectProductImportOperationCompleted);
            }
            // Starts the SelectProductImport request without waiting for it.
            this.InvokeAsync("SelectProductImport", new object[] {
                        iProductImportID,
                        strDealerCode}, this.SelectProductImportOperationCompleted, userState);
        }
        
        private void OnSelectProductImportOperationCompleted(object arg) {
            // Raises SelectProductImportCompleted only when there are subscribers.
            if ((this.SelectProductImportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SelectProductImportCompleted(this, new SelectProductImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ProofCategoryList; the category ID parameter is sent as given, and what
        /// a zero or unknown ID selects is up to the service.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofCategoryList(int ProofCategoryID, string strDealerCode) {
            // The ID and the dealer code are packed in declaration order.
            object[] results = this.Invoke("ProofCategoryList", new object[] {
                        ProofCategoryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProofCategoryListAsync(int ProofCategoryID, string strDealerCode) {
            // Forwards with a null user state.
            this.ProofCategoryListAsync(ProofCategoryID, strDealerCode, null);
        }
        
        public void ProofCategoryListAsync(int ProofCategoryID, string strDealerCode, object userState) {
            // Lazy callback creation, as for the other operations.
            if ((this.ProofCategoryListOperationCompleted == null)) {
                this.ProofCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofCategoryListOperationCompleted);
            }
            // Same arguments as the blocking call.
            this.InvokeAsync("ProofCategoryList", new object[] {
                        ProofCategoryID,
                        strDealerCode}, this.ProofCategoryListOperationCompleted, userState);
        }
        
        private void OnProofCategoryListOperationCompleted(object arg) {
            // No subscriber means the result is discarded.
            if ((this.ProofCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProofCategoryListCompleted(this, new ProofCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for CreditCheckStatusList, which takes only the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CreditCheckStatusList(string strDealerCode) {
            // One-element argument array.
            object[] results = this.Invoke("CreditCheckStatusList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CreditCheckStatusListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CreditCheckStatusListAsync(strDealerCode, null);
        }
        
        public void CreditCheckStatusListAsync(string strDealerCode, object userState) {
            // Callback created on first use.
            if ((this.CreditCheckStatusListOperationCompleted == null)) {
                this.CreditCheckStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCheckStatusListOperationCompleted);
            }
            // Starts the request asynchronously.
            this.InvokeAsync("CreditCheckStatusList", new object[] {
                        strDealerCode}, this.CreditCheckStatusListOperationCompleted, userState);
        }
        
        private void OnCreditCheckStatusListOperationCompleted(object arg) {
            // Only raised when a handler is attached.
            if ((this.CreditCheckStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CreditCheckStatusListCompleted(this, new CreditCheckStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for GetPropositionID, which returns a string rather than a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetPropositionID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetPropositionID(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("GetPropositionID", new object[] {
                        iProductID,
                        strDealerCode});
            // A string cast accepts null, so a missing value reaches the caller as null rather
            // than as an exception; callers should allow for that.
            return ((string)(results[0]));
        }
        
        public void GetPropositionIDAsync(int iProductID, string strDealerCode) {
            // Forwards with a null user state.
            this.GetPropositionIDAsync(iProductID, strDealerCode, null);
        }
        
        public void GetPropositionIDAsync(int iProductID, string strDealerCode, object userState) {
            // Callback created once per client instance.
            if ((this.GetPropositionIDOperationCompleted == null)) {
                this.GetPropositionIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetPropositionIDOperationCompleted);
            }
            // The product ID and the dealer code, in parameter order.
            this.InvokeAsync("GetPropositionID", new object[] {
                        iProductID,
                        strDealerCode}, this.GetPropositionIDOperationCompleted, userState);
        }
        
        private void OnGetPropositionIDOperationCompleted(object arg) {
            // The string result travels in Results[0] of the typed arguments.
            if ((this.GetPropositionIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetPropositionIDCompleted(this, new GetPropositionIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for GetDeviceorTariffID, another single-string lookup keyed by product ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetDeviceorTariffID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetDeviceorTariffID(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("GetDeviceorTariffID", new object[] {
                        iProductID,
                        strDealerCode});
            // As with GetPropositionID, a null string from the service is passed through
            // unchanged.
            return ((string)(results[0]));
        }
        
        public void GetDeviceorTariffIDAsync(int iProductID, string strDealerCode) {
            // Forwards with a null user state.
            this.GetDeviceorTariffIDAsync(iProductID, strDealerCode, null);
        }
        
        public void GetDeviceorTariffIDAsync(int iProductID, string strDealerCode, object userState) {
            // Lazy creation of the callback.
            if ((this.GetDeviceorTariffIDOperationCompleted == null)) {
                this.GetDeviceorTariffIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetDeviceorTariffIDOperationCompleted);
            }
            // Same argument order as the synchronous form.
            this.InvokeAsync("GetDeviceorTariffID", new object[] {
                        iProductID,
                        strDealerCode}, this.GetDeviceorTariffIDOperationCompleted, userState);
        }
        
        private void OnGetDeviceorTariffIDOperationCompleted(object arg) {
            // Subscribers receive the string through the typed arguments.
            if ((this.GetDeviceorTariffIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetDeviceorTariffIDCompleted(this, new GetDeviceorTariffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for Get3IDs, which sends three integer IDs and a string array alongside the
        /// dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Get3IDs", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet Get3IDs(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode) {
            // The addtions array is serialized as one wrapped parameter holding repeated string
            // elements; its position, fourth, must match the parameter list.
            object[] results = this.Invoke("Get3IDs", new object[] {
                        iproposition,
                        itariffId,
                        ihandsetid,
                        addtions,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void Get3IDsAsync(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode) {
            // Forwards with a null user state.
            this.Get3IDsAsync(iproposition, itariffId, ihandsetid, addtions, strDealerCode, null);
        }
        
        public void Get3IDsAsync(int iproposition, int itariffId, int ihandsetid, string[] addtions, string strDealerCode, object userState) {
            // Callback created on first use.
            if ((this.Get3IDsOperationCompleted == null)) {
                this.Get3IDsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGet3IDsOperationCompleted);
            }
            // The same five arguments, passed in the same order as the blocking call.
            this.InvokeAsync("Get3IDs", new object[] {
                        iproposition,
                        itariffId,
                        ihandsetid,
                        addtions,
                        strDealerCode}, this.Get3IDsOperationCompleted, userState);
        }
        
        private void OnGet3IDsOperationCompleted(object arg) {
            // Result delivery for Get3IDs, skipped when there is no subscriber.
            if ((this.Get3IDsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.Get3IDsCompleted(this, new Get3IDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for SynchronisingID, the only operation here with no parameters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisingID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SynchronisingID() {
            // An empty array still has to be passed, because Invoke expects one argument entry for
            // each parameter, and there are none.
            object[] results = this.Invoke("SynchronisingID", new object[0]);
            // Index 0 holds the boxed int returned by the service.
            return ((int)(results[0]));
        }
        
        public void SynchronisingIDAsync() {
            // Forwards with a null user state.
            this.SynchronisingIDAsync(null);
        }
        
        public void SynchronisingIDAsync(object userState) {
            // Lazily created callback for SynchronisingID.
            if ((this.SynchronisingIDOperationCompleted == null)) {
                this.SynchronisingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisingIDOperationCompleted);
            }
            // An empty argument array, mirroring the blocking call.
            this.InvokeAsync("SynchronisingID", new object[0], this.SynchronisingIDOperationCompleted, userState);
        }
        
        private void OnSynchronisingIDOperationCompleted(object arg) {
            // Raises SynchronisingIDCompleted only when subscribed.
            if ((this.SynchronisingIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SynchronisingIDCompleted(this, new SynchronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ProductSynchronizing. Its ref parameter makes the operation return two
        /// values: the int result and an updated SynchronizingID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ProductSynchronizing(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, ref int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID) {
            // Eleven arguments go out in declaration order; the current SynchronizingID is sent in
            // ninth place, so the service receives the caller's value as well as returning a new
            // one.
            object[] results = this.Invoke("ProductSynchronizing", new object[] {
                        DSConsideredProduct,
                        DSProductType,
                        EmployeeID,
                        RepositoryURL,
                        FinacialDetailFrom,
                        Latest,
                        RepositoryCode,
                        DealerCode,
                        SynchronizingID,
                        IsSynchronizeWithRRP,
                        iSiteID});
            // With a ref parameter, Results[0] is the return value and Results[1] the ref value
            // coming back. The caller's variable is updated only when Invoke returns normally; if
            // it throws, the variable keeps its old value.
            SynchronizingID = ((int)(results[1]));
            // The return value itself, unboxed from index 0.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Here SynchronizingID is taken by value, so the caller's variable is never updated; the
        /// new value can be read only from the results array that the completion forwards.
        /// </summary>
        public void ProductSynchronizingAsync(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID) {
            this.ProductSynchronizingAsync(DSConsideredProduct, DSProductType, EmployeeID, RepositoryURL, FinacialDetailFrom, Latest, RepositoryCode, DealerCode, SynchronizingID, IsSynchronizeWithRRP, iSiteID, null);
        }
        
        public void ProductSynchronizingAsync(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID, object userState) {
            // Callback created once per client instance.
            if ((this.ProductSynchronizingOperationCompleted == null)) {
                this.ProductSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronizingOperationCompleted);
            }
            // The argument array matches the blocking call, including SynchronizingID in ninth
            // place.
            this.InvokeAsync("ProductSynchronizing", new object[] {
                        DSConsideredProduct,
                        DSProductType,
                        EmployeeID,
                        RepositoryURL,
                        FinacialDetailFrom,
                        Latest,
                        RepositoryCode,
                        DealerCode,
                        SynchronizingID,
                        IsSynchronizeWithRRP,
                        iSiteID}, this.ProductSynchronizingOperationCompleted, userState);
        }
        
        private void OnProductSynchronizingOperationCompleted(object arg) {
            // The typed arguments carry the results array, holding both the return value and the
            // returned SynchronizingID.
            if ((this.ProductSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSynchronizingCompleted(this, new ProductSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for Cv2AvsCheckResultList, which is filtered by three IDs plus the dealer
        /// code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Cv2AvsCheckResultList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet Cv2AvsCheckResultList(int Cv2AvsCheckResultID, int CustomerID, int SaleOrderID, string DealerCode) {
            // Positional order: check-result ID, customer ID, sale-order ID, then dealer code.
            object[] results = this.Invoke("Cv2AvsCheckResultList", new object[] {
                        Cv2AvsCheckResultID,
                        CustomerID,
                        SaleOrderID,
                        DealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void Cv2AvsCheckResultListAsync(int Cv2AvsCheckResultID, int CustomerID, int SaleOrderID, string DealerCode) {
            // Forwards with a null user state.
            this.Cv2AvsCheckResultListAsync(Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode, null);
        }
        
        public void Cv2AvsCheckResultListAsync(int Cv2AvsCheckResultID, int CustomerID, int SaleOrderID, string DealerCode, object userState) {
            // Lazy callback creation for Cv2AvsCheckResultList.
            if ((this.Cv2AvsCheckResultListOperationCompleted == null)) {
                this.Cv2AvsCheckResultListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCv2AvsCheckResultListOperationCompleted);
            }
            // The same four arguments, in the same order.
            this.InvokeAsync("Cv2AvsCheckResultList", new object[] {
                        Cv2AvsCheckResultID,
                        CustomerID,
                        SaleOrderID,
                        DealerCode}, this.Cv2AvsCheckResultListOperationCompleted, userState);
        }
        
        private void OnCv2AvsCheckResultListOperationCompleted(object arg) {
            // Result delivery, skipped when there is no subscriber.
            if ((this.Cv2AvsCheckResultListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.Cv2AvsCheckResultListCompleted(this, new Cv2AvsCheckResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for Cv2AvsCheckResultSave, which sends a DataSet of changes and receives a
        /// DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Cv2AvsCheckResultSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet Cv2AvsCheckResultSave(System.Data.DataSet dsChanges, string DealerCode) {
            // The changes DataSet is serialized into the request body, followed by the dealer
            // code.
            object[] results = this.Invoke("Cv2AvsCheckResultSave", new object[] {
                        dsChanges,
                        DealerCode});
            // The caller gets back a separate, deserialized DataSet, not the instance it sent, so
            // any values the service sets appear only in the returned object.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void Cv2AvsCheckResultSaveAsync(System.Data.DataSet dsChanges, string DealerCode) {
            // Forwards with a null user state.
            this.Cv2AvsCheckResultSaveAsync(dsChanges, DealerCode, null);
        }
        
        public void Cv2AvsCheckResultSaveAsync(System.Data.DataSet dsChanges, string DealerCode, object userState) {
            // Callback created on first use.
            if ((this.Cv2AvsCheckResultSaveOperationCompleted == null)) {
                this.Cv2AvsCheckResultSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCv2AvsCheckResultSaveOperationCompleted);
            }
            // Starts the save asynchronously; the returned DataSet arrives in the completion
            // arguments.
            this.InvokeAsync("Cv2AvsCheckResultSave", new object[] {
                        dsChanges,
                        DealerCode}, this.Cv2AvsCheckResultSaveOperationCompleted, userState);
        }
        
        private void OnCv2AvsCheckResultSaveOperationCompleted(object arg) {
            // Raises Cv2AvsCheckResultSaveCompleted only when a handler is attached.
            if ((this.Cv2AvsCheckResultSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.Cv2AvsCheckResultSaveCompleted(this, new Cv2AvsCheckResultSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAP binding for ReplenishingFormulaList; it sends an ID, a name and a description as
        /// filter values, and how the service matches them is not decided here.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReplenishingFormulaList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReplenishingFormulaList(int ReplenishingFormulaID, string Name, string Description, string strDealerCode) {
            // The ID, name, description and dealer code are packed in that order; null strings are
            // passed to the serializer as they are.
            object[] results = this.Invoke("ReplenishingFormulaList", new object[] {
                        ReplenishingFormulaID,
                        Name,
                        Description,
                        strDealerCode});
            // The returned DataSet, or null if the service sent none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ReplenishingFormulaListAsync(int ReplenishingFormulaID, string Name, string Description, string strDealerCode) {
            // Forwards to the overload that takes a user state, passing null.
            this.ReplenishingFormulaListAsync(ReplenishingFormulaID, Name, Description, strDealerCode, null);
        }
    }
}

#pragma warning restore 1591
