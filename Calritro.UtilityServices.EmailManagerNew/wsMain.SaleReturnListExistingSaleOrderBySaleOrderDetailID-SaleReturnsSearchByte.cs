/*
 * Client-side stubs that call a remote SOAP service for sale-return lookups and searches, and turn
 * its replies into DataSet, bool or byte-array values. Each operation has a blocking form that
 * calls Invoke and casts the first element of the returned object array. Most operations also have
 * an event-based form: the Async method creates a SendOrPostCallback on first use, stores it in a
 * per-operation field and hands it to InvokeAsync, and the base class later calls the matching
 * On...OperationCompleted method, which wraps the outcome in a typed event-args object and raises
 * the Completed event if anyone subscribed. The base class finds operations by name and binds the
 * argument arrays by position, so names, order and signatures must stay in step.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts the remote call and returns at once. The base class records the current
        /// synchronization context, so the completion callback later runs on it, for example the UI
        /// thread of a forms app. userState comes back untouched in the event args and is the key
        /// that CancelAsync takes, so calls that overlap need distinct values.
        /// </summary>
        public void SaleReturnListExistingSaleOrderAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // The callback delegate is created on the first async call made through this instance
            // and kept in the field, so every later call of this operation shares the same
            // delegate, including calls still pending.
            if ((this.SaleReturnListExistingSaleOrderOperationCompleted == null)) {
                this.SaleReturnListExistingSaleOrderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnListExistingSaleOrderOperationCompleted);
            }
            // The base class finds the stub and its SOAP settings by this operation name, so the
            // string must match a method declared with exactly that name. The array is bound to
            // that method's parameters by position, so reordering it silently swaps values on the
            // wire.
            this.InvokeAsync("SaleReturnListExistingSaleOrder", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleReturnListExistingSaleOrderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called by the base class once the call ends, whether it succeeded, failed or was
        /// cancelled; arg is the InvokeCompletedEventArgs that InvokeAsync produced.
        /// </summary>
        private void OnSaleReturnListExistingSaleOrderOperationCompleted(object arg) {
            // With no subscriber the outcome is discarded here, including any exception in Error,
            // so a caller that starts the call without handling the event never learns that it
            // failed.
            if ((this.SaleReturnListExistingSaleOrderCompleted != null)) {
                // The cast holds because this method is registered only as the InvokeAsync
                // callback, and InvokeAsync supplies InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results holds the deserialized return values, Error holds the exception if the
                // call failed, Cancelled tells whether CancelAsync stopped it, and UserState is
                // the token passed in. Handlers should check Error and Cancelled before reading
                // the result.
                this.SaleReturnListExistingSaleOrderCompleted(this, new SaleReturnListExistingSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The two literals join into one action string at compile time, and that string is sent as
        /// the SOAPAction header. Literal use with Wrapped style puts a single element, named after
        /// the operation and in RequestNamespace, into the body, with one child element per
        /// parameter named after the C# parameter. Renaming a parameter therefore changes the XML
        /// the service receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnListExistingSaleOrderByS" +
            "aleOrderDetailID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnListExistingSaleOrderBySaleOrderDetailID(int iSaleOrderDetailID, string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives or the Timeout property
            // runs out. A SOAP fault from the service is thrown here as SoapException, and a
            // transport failure as WebException.
            object[] results = this.Invoke("SaleReturnListExistingSaleOrderBySaleOrderDetailID", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode});
            // results[0] is the deserialized return element. If it is null, the cast passes null
            // on, so callers should check the value before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState, which the base class treats as one shared token. A second call
        /// started this way while the first is still pending is refused by the base class.
        /// </summary>
        public void SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(int iSaleOrderDetailID, string strDealerCode) {
            this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(iSaleOrderDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// No argument is checked locally. An ID of zero or below, or a null dealer code, is sent
        /// as given, and the service decides what it means.
        /// </summary>
        public void SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(int iSaleOrderDetailID, string strDealerCode, object userState) {
            // The field belongs to this operation alone, so the delegate assigned below always
            // points at the matching completion method.
            if ((this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted == null)) {
                this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted);
            }
            // This uses the same operation name as the blocking method above, whose SOAP attribute
            // it shares, so the async and blocking forms send identical requests.
            this.InvokeAsync("SaleReturnListExistingSaleOrderBySaleOrderDetailID", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode}, this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Each operation has its own completion method, field and event, so results of different
        /// operations running at once do not reach the wrong handler.
        /// </summary>
        private void OnSaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted(object arg) {
            if ((this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler runs synchronously on the captured context, so slow work inside it
                // holds up that thread, and on a UI thread that freezes the interface.
                this.SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted(this, new SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code, so the returned DataSet depends on nothing else the caller
        /// sends. That string reaches the service as the single child element of the wrapper.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadEmptySale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnLoadEmptySale(string strDealerCode) {
            // A one-element argument array. Adding a parameter to the method without adding it
            // here would leave the array and the parameter list out of step.
            object[] results = this.Invoke("SaleReturnLoadEmptySale", new object[] {
                        strDealerCode});
            // This is the same unchecked cast as in the other DataSet stubs: a null return element
            // becomes a null DataSet rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload, with the same one-pending-call limit as the other overloads
        /// that pass null.
        /// </summary>
        public void SaleReturnLoadEmptySaleAsync(string strDealerCode) {
            this.SaleReturnLoadEmptySaleAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// userState may be any object, and the handler receives that same reference back in the
        /// event args, which lets it match a reply to its request.
        /// </summary>
        public void SaleReturnLoadEmptySaleAsync(string strDealerCode, object userState) {
            if ((this.SaleReturnLoadEmptySaleOperationCompleted == null)) {
                this.SaleReturnLoadEmptySaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnLoadEmptySaleOperationCompleted);
            }
            this.InvokeAsync("SaleReturnLoadEmptySale", new object[] {
                        strDealerCode}, this.SaleReturnLoadEmptySaleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised on the captured context, so in a forms app a handler can update controls directly
        /// without marshalling.
        /// </summary>
        private void OnSaleReturnLoadEmptySaleOperationCompleted(object arg) {
            if ((this.SaleReturnLoadEmptySaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is passed through without inspection, so when Error is set the args
                // carry no usable DataSet.
                this.SaleReturnLoadEmptySaleCompleted(this, new SaleReturnLoadEmptySaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The value travels under the element name sTrackableNumber, which is taken from the
        /// parameter name, so the service must expect that spelling.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnProductCodeSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnProductCodeSearch(string sTrackableNumber, string strDealerCode) {
            // Invoke returns one slot per return value and per out or ref parameter. This method
            // has neither out nor ref parameters, so the array holds only the return value, at
            // index 0.
            object[] results = this.Invoke("SaleReturnProductCodeSearch", new object[] {
                        sTrackableNumber,
                        strDealerCode});
            // The cast is unchecked beyond the type. A reply whose return element holds something
            // other than a DataSet throws InvalidCastException here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState to the overload below.
        /// </summary>
        public void SaleReturnProductCodeSearchAsync(string sTrackableNumber, string strDealerCode) {
            this.SaleReturnProductCodeSearchAsync(sTrackableNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Both strings are sent as given. Trimming or case changes, if the service needs them,
        /// happen nowhere in this client.
        /// </summary>
        public void SaleReturnProductCodeSearchAsync(string sTrackableNumber, string strDealerCode, object userState) {
            if ((this.SaleReturnProductCodeSearchOperationCompleted == null)) {
                this.SaleReturnProductCodeSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnProductCodeSearchOperationCompleted);
            }
            // The trackable number goes first and the dealer code second, matching the declared
            // parameter order of the blocking method.
            this.InvokeAsync("SaleReturnProductCodeSearch", new object[] {
                        sTrackableNumber,
                        strDealerCode}, this.SaleReturnProductCodeSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the product-code search. Its shape is identical to the other completion
        /// methods, differing only in the field, event and args type it uses.
        /// </summary>
        private void OnSaleReturnProductCodeSearchOperationCompleted(object arg) {
            if ((this.SaleReturnProductCodeSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnProductCodeSearchCompleted(this, new SaleReturnProductCodeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The three values are written as separate child elements. iExcludeReturnOrderID is sent
        /// as given with no local default, so a caller with nothing to exclude must still pass the
        /// value the service expects.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnQuantityReturnedCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnQuantityReturnedCheck(int iSaleOrderDetailID, int iExcludeReturnOrderID, string strDealerCode) {
            // Three arguments in signature order. Swapping the two integers would compile without
            // complaint but send each under the other's element name.
            object[] results = this.Invoke("SaleReturnQuantityReturnedCheck", new object[] {
                        iSaleOrderDetailID,
                        iExcludeReturnOrderID,
                        strDealerCode});
            // The DataSet is returned as deserialized. Its tables and columns are set by the
            // service, not by this client.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload carrying all three arguments through unchanged.
        /// </summary>
        public void SaleReturnQuantityReturnedCheckAsync(int iSaleOrderDetailID, int iExcludeReturnOrderID, string strDealerCode) {
            this.SaleReturnQuantityReturnedCheckAsync(iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Nothing is validated before the request is queued, so errors in the arguments surface
        /// only later, through Error in the completion args.
        /// </summary>
        public void SaleReturnQuantityReturnedCheckAsync(int iSaleOrderDetailID, int iExcludeReturnOrderID, string strDealerCode, object userState) {
            if ((this.SaleReturnQuantityReturnedCheckOperationCompleted == null)) {
                this.SaleReturnQuantityReturnedCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnQuantityReturnedCheckOperationCompleted);
            }
            // The array order mirrors the blocking method above: detail ID, excluded return order
            // ID, dealer code.
            this.InvokeAsync("SaleReturnQuantityReturnedCheck", new object[] {
                        iSaleOrderDetailID,
                        iExcludeReturnOrderID,
                        strDealerCode}, this.SaleReturnQuantityReturnedCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the quantity check. It builds the typed args from the four
        /// InvokeCompletedEventArgs values before raising the event.
        /// </summary>
        private void OnSaleReturnQuantityReturnedCheckOperationCompleted(object arg) {
            if ((this.SaleReturnQuantityReturnedCheckCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnQuantityReturnedCheckCompleted(this, new SaleReturnQuantityReturnedCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a sale order detail ID and a dealer code and returns the service's DataSet
        /// unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnConnectionList(int iSaleOrderDetailID, string strDealerCode) {
            // The integer is boxed into the object array. Zero and negative values are not
            // filtered locally.
            object[] results = this.Invoke("SaleReturnConnectionList", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload for the connection list.
        /// </summary>
        public void SaleReturnConnectionListAsync(int iSaleOrderDetailID, string strDealerCode) {
            this.SaleReturnConnectionListAsync(iSaleOrderDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Like every Async method here it returns before any network traffic completes, so the
        /// caller gets the result only through the event.
        /// </summary>
        public void SaleReturnConnectionListAsync(int iSaleOrderDetailID, string strDealerCode, object userState) {
            if ((this.SaleReturnConnectionListOperationCompleted == null)) {
                this.SaleReturnConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnConnectionListOperationCompleted);
            }
            this.InvokeAsync("SaleReturnConnectionList", new object[] {
                        iSaleOrderDetailID,
                        strDealerCode}, this.SaleReturnConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// If no handler is attached when the call finishes, this method does nothing, even if the
        /// call failed.
        /// </summary>
        private void OnSaleReturnConnectionListOperationCompleted(object arg) {
            if ((this.SaleReturnConnectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnConnectionListCompleted(this, new SaleReturnConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a plain bool rather than a DataSet, so the reply must contain a boolean return
        /// element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnCachBackPaidCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleReturnCachBackPaidCheck(int iConnectionID, string strDealerCode) {
            // Two arguments, the connection ID first and the dealer code second, in signature
            // order.
            object[] results = this.Invoke("SaleReturnCachBackPaidCheck", new object[] {
                        iConnectionID,
                        strDealerCode});
            // Unboxing needs a non-null bool in results[0]. A missing value there throws
            // NullReferenceException rather than yielding false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload for the boolean check.
        /// </summary>
        public void SaleReturnCachBackPaidCheckAsync(int iConnectionID, string strDealerCode) {
            this.SaleReturnCachBackPaidCheckAsync(iConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// This async form avoids the unboxing exception seen in the blocking method. What arrives
        /// in Results is only placed in the typed args, not cast here.
        /// </summary>
        public void SaleReturnCachBackPaidCheckAsync(int iConnectionID, string strDealerCode, object userState) {
            if ((this.SaleReturnCachBackPaidCheckOperationCompleted == null)) {
                this.SaleReturnCachBackPaidCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnCachBackPaidCheckOperationCompleted);
            }
            this.InvokeAsync("SaleReturnCachBackPaidCheck", new object[] {
                        iConnectionID,
                        strDealerCode}, this.SaleReturnCachBackPaidCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the boolean check. Subscribers find the outcome in the typed args rather
        /// than in a return value.
        /// </summary>
        private void OnSaleReturnCachBackPaidCheckOperationCompleted(object arg) {
            if ((this.SaleReturnCachBackPaidCheckCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnCachBackPaidCheckCompleted(this, new SaleReturnCachBackPaidCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// bActiveOnly is serialized as an XML boolean. The three IDs are sent as given, with no
        /// local meaning attached to zero.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnProductList(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, string strDealerCode) {
            // Five arguments in signature order: country, site, product, active flag, dealer code.
            object[] results = this.Invoke("SaleReturnProductList", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        bActiveOnly,
                        strDealerCode});
            // Returns the deserialized DataSet without copying or filtering it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload carrying all five filters.
        /// </summary>
        public void SaleReturnProductListAsync(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, string strDealerCode) {
            this.SaleReturnProductListAsync(iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode, null);
        }
        
        /// <summary>
        /// The filters are captured into the argument array when this method runs, so changing the
        /// caller's variables afterwards has no effect on the request.
        /// </summary>
        public void SaleReturnProductListAsync(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, string strDealerCode, object userState) {
            if ((this.SaleReturnProductListOperationCompleted == null)) {
                this.SaleReturnProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnProductListOperationCompleted);
            }
            this.InvokeAsync("SaleReturnProductList", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        bActiveOnly,
                        strDealerCode}, this.SaleReturnProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the product list. It raises the event only if at least one handler is
        /// subscribed.
        /// </summary>
        private void OnSaleReturnProductListOperationCompleted(object arg) {
            if ((this.SaleReturnProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnProductListCompleted(this, new SaleReturnProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same inputs as SaleReturnProductList plus supplierID, inserted fifth. Its
        /// element name is lower-case because the parameter is, and the wrapped request depends on
        /// that spelling.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductForSaleFulfilment", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProductForSaleFulfilment(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, int supplierID, string strDealerCode) {
            // supplierID sits between bActiveOnly and strDealerCode, matching the signature.
            // Moving it would send the supplier value under another element's name.
            object[] results = this.Invoke("ListProductForSaleFulfilment", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        bActiveOnly,
                        supplierID,
                        strDealerCode});
            // Like the other DataSet stubs, a null return element gives a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload with all six arguments.
        /// </summary>
        public void ListProductForSaleFulfilmentAsync(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, int supplierID, string strDealerCode) {
            this.ListProductForSaleFulfilmentAsync(iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same six values and order as the blocking method, so both forms of the call produce the
        /// same request body.
        /// </summary>
        public void ListProductForSaleFulfilmentAsync(int iCountryID, int iSiteID, int iProductID, bool bActiveOnly, int supplierID, string strDealerCode, object userState) {
            if ((this.ListProductForSaleFulfilmentOperationCompleted == null)) {
                this.ListProductForSaleFulfilmentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProductForSaleFulfilmentOperationCompleted);
            }
            this.InvokeAsync("ListProductForSaleFulfilment", new object[] {
                        iCountryID,
                        iSiteID,
                        iProductID,
                        bActiveOnly,
                        supplierID,
                        strDealerCode}, this.ListProductForSaleFulfilmentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the fulfilment product list. It wraps the outcome in its own args type.
        /// </summary>
        private void OnListProductForSaleFulfilmentOperationCompleted(object arg) {
            if ((this.ListProductForSaleFulfilmentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListProductForSaleFulfilmentCompleted(this, new ListProductForSaleFulfilmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Thirteen filters go out in one request. DateTime is a value type, so both dates are
        /// always serialized and there is no way to leave a date out of this call.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnSearch(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode) {
            // The dates are written as XML dateTime text, and their Kind decides whether a local
            // offset, a Z or no zone is written. Callers mixing local and UTC values can therefore
            // send different instants for the same clock reading.
            object[] results = this.Invoke("SaleReturnSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        strDealerCode});
            // The search result is returned as the service built it. Paging or sorting, if any,
            // happens on the service side.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload that forwards all thirteen filters.
        /// </summary>
        public void SaleReturnSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode) {
            this.SaleReturnSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// With thirteen positional arguments, the easiest mistake is swapping two adjacent strings
        /// of the same type. The compiler cannot catch that, and the service would receive, for
        /// example, an invoice reference in the sale order field.
        /// </summary>
        public void SaleReturnSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode, object userState) {
            if ((this.SaleReturnSearchOperationCompleted == null)) {
                this.SaleReturnSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSearchOperationCompleted);
            }
            // This array must match the blocking method's parameter list exactly, including Mobile
            // and RestrictedEmployeeID, which keep their own spellings as element names.
            this.InvokeAsync("SaleReturnSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        strDealerCode}, this.SaleReturnSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the thirteen-filter search. It raises the event only if a handler is
        /// attached.
        /// </summary>
        private void OnSaleReturnSearchOperationCompleted(object arg) {
            if ((this.SaleReturnSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnSearchCompleted(this, new SaleReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends the thirteen filters of SaleReturnSearch with four flags and a channel ID,
        /// giving eighteen arguments. The flags are sent as XML booleans and change nothing inside
        /// this client.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnsSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnsSearch(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode) {
            // The five new values come after RestrictedEmployeeID and before strDealerCode, which
            // stays last here as it does in every stub in this class.
            object[] results = this.Invoke("SaleReturnsSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        bShowAll,
                        bSalesearchCall,
                        bRetailReturn,
                        iChannelID,
                        bStartWith,
                        strDealerCode});
            // The DataSet comes back as deserialized, whatever combination of flags was sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload passing all eighteen arguments through.
        /// </summary>
        public void SaleReturnsSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode) {
            this.SaleReturnsSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode, null);
        }
        
        /// <summary>
        /// The four bool flags are adjacent apart from iChannelID, so a misordered flag compiles
        /// silently and flips a different option on the service.
        /// </summary>
        public void SaleReturnsSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode, object userState) {
            if ((this.SaleReturnsSearchOperationCompleted == null)) {
                this.SaleReturnsSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnsSearchOperationCompleted);
            }
            // The array follows the signature of the blocking SaleReturnsSearch method, value for
            // value.
            this.InvokeAsync("SaleReturnsSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        bShowAll,
                        bSalesearchCall,
                        bRetailReturn,
                        iChannelID,
                        bStartWith,
                        strDealerCode}, this.SaleReturnsSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the eighteen-argument search. It forwards Results, Error, Cancelled and
        /// UserState into the typed args.
        /// </summary>
        private void OnSaleReturnsSearchOperationCompleted(object arg) {
            if ((this.SaleReturnsSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnsSearchCompleted(this, new SaleReturnsSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns raw bytes rather than a DataSet. The XmlElement attribute on the return value
        /// makes the serializer read the reply element as base64 text and decode it into a byte
        /// array, whose layout this client does not interpret.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IncompleteReturnOrderSearchforManag" +
            "er", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] IncompleteReturnOrderSearchforManager(int iSiteID, int iChannelID, int RestrictedEmployeeID, string sSaleOrderRef, string sCustomerName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // The order here differs from the search stubs: site and channel come first, then the
            // employee restriction, the reference and the name, then the date range. The array
            // follows this method's own signature.
            object[] results = this.Invoke("IncompleteReturnOrderSearchforManager", new object[] {
                        iSiteID,
                        iChannelID,
                        RestrictedEmployeeID,
                        sSaleOrderRef,
                        sCustomerName,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode});
            // A null return element gives a null array, so callers should check it before reading
            // its length.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload with all eight arguments.
        /// </summary>
        public void IncompleteReturnOrderSearchforManagerAsync(int iSiteID, int iChannelID, int RestrictedEmployeeID, string sSaleOrderRef, string sCustomerName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            this.IncompleteReturnOrderSearchforManagerAsync(iSiteID, iChannelID, RestrictedEmployeeID, sSaleOrderRef, sCustomerName, dtStartDate, dtEndDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Same argument order as the blocking method. The reordered parameters make copying an
        /// array from another search stub a likely source of mismatches.
        /// </summary>
        public void IncompleteReturnOrderSearchforManagerAsync(int iSiteID, int iChannelID, int RestrictedEmployeeID, string sSaleOrderRef, string sCustomerName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, object userState) {
            if ((this.IncompleteReturnOrderSearchforManagerOperationCompleted == null)) {
                this.IncompleteReturnOrderSearchforManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIncompleteReturnOrderSearchforManagerOperationCompleted);
            }
            this.InvokeAsync("IncompleteReturnOrderSearchforManager", new object[] {
                        iSiteID,
                        iChannelID,
                        RestrictedEmployeeID,
                        sSaleOrderRef,
                        sCustomerName,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode}, this.IncompleteReturnOrderSearchforManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the manager search. The decoded byte array, when present, sits in the
        /// Results passed to the typed args.
        /// </summary>
        private void OnIncompleteReturnOrderSearchforManagerOperationCompleted(object arg) {
            if ((this.IncompleteReturnOrderSearchforManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.IncompleteReturnOrderSearchforManagerCompleted(this, new IncompleteReturnOrderSearchforManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same thirteen arguments as SaleReturnSearch but calls the SaleReturnSearchByte
        /// operation, whose reply comes back base64-decoded into bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleReturnSearchByte(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode) {
            // The argument array is identical to SaleReturnSearch's. Only the operation name and
            // the return handling differ.
            object[] results = this.Invoke("SaleReturnSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        strDealerCode});
            // The decoded bytes are handed to the caller unchanged, and interpreting them is left
            // to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload for the byte search.
        /// </summary>
        public void SaleReturnSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode) {
            this.SaleReturnSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The async form receives the byte array through the completion args, just as the blocking
        /// form returns it.
        /// </summary>
        public void SaleReturnSearchByteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, string strDealerCode, object userState) {
            if ((this.SaleReturnSearchByteOperationCompleted == null)) {
                this.SaleReturnSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSearchByteOperationCompleted);
            }
            // The operation name here must match the blocking byte method, not SaleReturnSearch,
            // or the reply would be read as a DataSet.
            this.InvokeAsync("SaleReturnSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        strDealerCode}, this.SaleReturnSearchByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the byte search. It raises its event only when a handler is attached.
        /// </summary>
        private void OnSaleReturnSearchByteOperationCompleted(object arg) {
            if ((this.SaleReturnSearchByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnSearchByteCompleted(this, new SaleReturnSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The byte-array counterpart of SaleReturnsSearch, with the same eighteen arguments in the
        /// same order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnsSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleReturnsSearchByte(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int RestrictedEmployeeID, bool bShowAll, bool bSalesearchCall, bool bRetailReturn, int iChannelID, bool bStartWith, string strDealerCode) {
            // The call holds the calling thread for the whole round trip, including decoding of
            // the base64 payload.
            object[] results = this.Invoke("SaleReturnsSearchByte", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        RestrictedEmployeeID,
                        bShowAll,
                        bSalesearchCall,
                        bRetailReturn,
                        iChannelID,
                        bStartWith,
                        strDealerCode});
            // The cast takes the decoded array as it is and passes it to the caller without
            // further processing.
            return ((byte[])(results[0]));
        }
    }
}
