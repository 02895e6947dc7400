/*
 * Adds synchronous and event-based asynchronous SOAP calls to the partial wsMain client proxy,
 * which inherits its transport, serialization and async plumbing from SoapHttpClientProtocol. Each
 * remote operation gets the same set of members: a blocking method, an async pair that ends in
 * InvokeAsync, and a private completion handler. The blocking method packs its arguments into an
 * object array in signature order and hands it to Invoke, which serializes them as a literal,
 * wrapped SOAP request, sends it and returns the deserialized response values. The async overloads
 * create their completion delegate once, store it in a per-operation field and reuse it. When the
 * call finishes, the base class posts the completion handler back through the synchronization
 * context captured at start; the handler wraps the outcome in an operation-specific event args
 * object and raises that operation's completed event.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Blocking call that returns only once the service has answered or the request has failed.
        /// The SOAPAction and the wrapper element both come from this attribute, and with Wrapped
        /// style each argument becomes a child element named after the C# parameter. Renaming
        /// AccManagerID or strDealerCode therefore renames the element on the wire, and the service
        /// would stop matching it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomersforAccManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool GetCustomersforAccManager(int AccManagerID, string strDealerCode) {
            // Invoke finds the method's serialization metadata by this string, so it must stay
            // equal to the C# method name. The array is matched to the parameters by position, so
            // its order must follow the signature. A SOAP fault from the service comes back as a
            // SoapException, and network failures come back as a WebException; neither is caught
            // here.
            object[] results = this.Invoke("GetCustomersforAccManager", new object[] {
                        AccManagerID,
                        strDealerCode});
            // Index 0 holds the service's return value; any out or ref parameters would follow it,
            // but this operation has none. The boxed value is unboxed to bool for the caller.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes a null userState. Every call made through it therefore
        /// carries the same state, so overlapping calls cannot be told apart in the completed event
        /// or cancelled one by one.
        /// </summary>
        public void GetCustomersforAccManagerAsync(int AccManagerID, string strDealerCode) {
            this.GetCustomersforAccManagerAsync(AccManagerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the request and returns at once, without waiting for the reply. The userState is
        /// handed back unchanged in the completed event's args, and it is also the key that
        /// CancelAsync takes to cancel this particular call.
        /// </summary>
        public void GetCustomersforAccManagerAsync(int AccManagerID, string strDealerCode, object userState) {
            // The callback delegate is built on first use and kept in a field. Every later async
            // call to this operation reuses the same delegate instead of allocating a new one.
            if ((this.GetCustomersforAccManagerOperationCompleted == null)) {
                this.GetCustomersforAccManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetCustomersforAccManagerOperationCompleted);
            }
            // InvokeAsync captures the current synchronization context through an AsyncOperation.
            // On a UI thread the completion handler therefore runs back on that thread, while
            // without a context it runs on a thread-pool thread. The argument order must match the
            // synchronous method's signature.
            this.InvokeAsync("GetCustomersforAccManager", new object[] {
                        AccManagerID,
                        strDealerCode}, this.GetCustomersforAccManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion posted by the base class. The argument is always the
        /// InvokeCompletedEventArgs built by InvokeAsync, passed as object because
        /// SendOrPostCallback takes object.
        /// </summary>
        private void OnGetCustomersforAccManagerOperationCompleted(object arg) {
            // If nobody has subscribed, the outcome is dropped, and that includes any error.
            // Callers using the async path must attach the completed event before the call
            // finishes, or they will never see the result.
            if ((this.GetCustomersforAccManagerCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the typed args. Error is
                // non-null when the call threw, for example on a SOAP fault or a transport
                // failure. Results holds the deserialized return values only when the call
                // succeeded.
                this.GetCustomersforAccManagerCompletedEvent?.Invoke(this, new GetCustomersforAccManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SoapHeader attribute makes Invoke read the member named cCalritroAuthenticationValue
        /// on this proxy and send its current value as a SOAP header with this request. Among the
        /// operations here, only this one is marked this way, so it is the only one whose request
        /// carries that header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSaleWithAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerListForSaleWithAddressList(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            // The three arguments go out in this order: customer id, credit-terms flag, dealer
            // code. The array order must match the signature, and the header chosen by the
            // attribute above is added by Invoke, not by this array.
            object[] results = this.Invoke("CustomerListForSaleWithAddressList", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode});
            // The single return value is cast to DataSet. If the element received is not a
            // DataSet, the cast throws InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, so the completion cannot be correlated to this specific
        /// call.
        /// </summary>
        public void CustomerListForSaleWithAddressListAsync(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            this.CustomerListForSaleWithAddressListAsync(CustomerID, bCheckCreditTerms, DealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form of the address-list call. Invoke and InvokeAsync both honour the same
        /// header attribute, so the authentication header is sent here too.
        /// </summary>
        public void CustomerListForSaleWithAddressListAsync(int CustomerID, bool bCheckCreditTerms, string DealerCode, object userState) {
            // The delegate is created lazily, once per proxy instance.
            if ((this.CustomerListForSaleWithAddressListOperationCompleted == null)) {
                this.CustomerListForSaleWithAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListForSaleWithAddressListOperationCompleted);
            }
            // The request leaves in the background and returns immediately; the completion comes
            // back through the captured synchronization context.
            this.InvokeAsync("CustomerListForSaleWithAddressList", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode}, this.CustomerListForSaleWithAddressListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the address-list call, posted by the base class once the request
        /// ends.
        /// </summary>
        private void OnCustomerListForSaleWithAddressListOperationCompleted(object arg) {
            // With no subscriber, the returned DataSet or error is discarded.
            if ((this.CustomerListForSaleWithAddressListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args are built from the same four values for every operation; only the
                // event args type differs between operations.
                this.CustomerListForSaleWithAddressListCompletedEvent?.Invoke(this, new CustomerListForSaleWithAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four integer and string filters go to the service, and a DataSet comes back. The element
        /// names CountryID, ChannelID, iCusID and strDealerCode on the wire come from these
        /// parameter names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCv2AvsCheckLookUp", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetCv2AvsCheckLookUp(int CountryID, int ChannelID, int iCusID, string strDealerCode) {
            // Invoke blocks until the reply has been read. The string must match the method name,
            // because Invoke looks up the method's metadata with it.
            object[] results = this.Invoke("GetCv2AvsCheckLookUp", new object[] {
                        CountryID,
                        ChannelID,
                        iCusID,
                        strDealerCode});
            // The first and only result is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The overload without state passes null, so concurrent lookups share the same state
        /// value.
        /// </summary>
        public void GetCv2AvsCheckLookUpAsync(int CountryID, int ChannelID, int iCusID, string strDealerCode) {
            this.GetCv2AvsCheckLookUpAsync(CountryID, ChannelID, iCusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Each call may pass its own userState so that a single completed event handler can tell
        /// apart several lookups that are in flight at once.
        /// </summary>
        public void GetCv2AvsCheckLookUpAsync(int CountryID, int ChannelID, int iCusID, string strDealerCode, object userState) {
            // The delegate is allocated only the first time any async lookup of this operation is
            // started on this proxy instance.
            if ((this.GetCv2AvsCheckLookUpOperationCompleted == null)) {
                this.GetCv2AvsCheckLookUpOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetCv2AvsCheckLookUpOperationCompleted);
            }
            // The four arguments are ordered as in the synchronous method; a mismatch would send
            // values under the wrong element names.
            this.InvokeAsync("GetCv2AvsCheckLookUp", new object[] {
                        CountryID,
                        ChannelID,
                        iCusID,
                        strDealerCode}, this.GetCv2AvsCheckLookUpOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when the call started.
        /// </summary>
        private void OnGetCv2AvsCheckLookUpOperationCompleted(object arg) {
            // The event is checked before it is raised. The raise below uses the null-conditional
            // form as well, which also covers a subscriber that has detached in between.
            if ((this.GetCv2AvsCheckLookUpCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The Results array is handed over whole; the typed args object is what exposes
                // its first element to subscribers.
                this.GetCv2AvsCheckLookUpCompletedEvent?.Invoke(this, new GetCv2AvsCheckLookUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends site, product, item status and dealer code, and returns a DataSet. ItemStatus is
        /// sent as a plain int; this proxy places no limits on its range.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostSummaryWithGrn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockActualCostSummaryWithGrn(int SiteID, int ProductID, int ItemStatus, string strDealerCode) {
            // The argument order matches the signature, and therefore the order of the child
            // elements in the request.
            object[] results = this.Invoke("StockActualCostSummaryWithGrn", new object[] {
                        SiteID,
                        ProductID,
                        ItemStatus,
                        strDealerCode});
            // The DataSet from the response is returned to the caller as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Uses a null userState.
        /// </summary>
        public void StockActualCostSummaryWithGrnAsync(int SiteID, int ProductID, int ItemStatus, string strDealerCode) {
            this.StockActualCostSummaryWithGrnAsync(SiteID, ProductID, ItemStatus, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the request in the background; the completion arrives through
        /// StockActualCostSummaryWithGrnCompleted.
        /// </summary>
        public void StockActualCostSummaryWithGrnAsync(int SiteID, int ProductID, int ItemStatus, string strDealerCode, object userState) {
            // The delegate is built once and then reused for every later call.
            if ((this.StockActualCostSummaryWithGrnOperationCompleted == null)) {
                this.StockActualCostSummaryWithGrnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockActualCostSummaryWithGrnOperationCompleted);
            }
            // InvokeAsync returns at once; request and response are handled off the calling
            // thread.
            this.InvokeAsync("StockActualCostSummaryWithGrn", new object[] {
                        SiteID,
                        ProductID,
                        ItemStatus,
                        strDealerCode}, this.StockActualCostSummaryWithGrnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the summary call.
        /// </summary>
        private void OnStockActualCostSummaryWithGrnOperationCompleted(object arg) {
            // From this operation on, the handlers check the event for null once and then raise it
            // directly, without the null-conditional form used above.
            if ((this.StockActualCostSummaryWithGrnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers get the results, any error, the cancellation flag and the caller's
                // state in one typed args object.
                this.StockActualCostSummaryWithGrnCompleted(this, new StockActualCostSummaryWithGrnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends the summary call with a GRNID argument. Five values are sent, in signature
        /// order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostDetailWithLocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockActualCostDetailWithLocation(int SiteID, int ProductID, int GRNID, int ItemStatus, string strDealerCode) {
            // The position of GRNID in this array must match its position in the signature; it
            // sits between ProductID and ItemStatus.
            object[] results = this.Invoke("StockActualCostDetailWithLocation", new object[] {
                        SiteID,
                        ProductID,
                        GRNID,
                        ItemStatus,
                        strDealerCode});
            // Returns the deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void StockActualCostDetailWithLocationAsync(int SiteID, int ProductID, int GRNID, int ItemStatus, string strDealerCode) {
            this.StockActualCostDetailWithLocationAsync(SiteID, ProductID, GRNID, ItemStatus, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form with caller-supplied state.
        /// </summary>
        public void StockActualCostDetailWithLocationAsync(int SiteID, int ProductID, int GRNID, int ItemStatus, string strDealerCode, object userState) {
            // Created lazily and reused.
            if ((this.StockActualCostDetailWithLocationOperationCompleted == null)) {
                this.StockActualCostDetailWithLocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockActualCostDetailWithLocationOperationCompleted);
            }
            // Same five arguments and order as the synchronous call.
            this.InvokeAsync("StockActualCostDetailWithLocation", new object[] {
                        SiteID,
                        ProductID,
                        GRNID,
                        ItemStatus,
                        strDealerCode}, this.StockActualCostDetailWithLocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the detail request completes or fails.
        /// </summary>
        private void OnStockActualCostDetailWithLocationOperationCompleted(object arg) {
            // With no subscriber, the outcome is lost.
            if ((this.StockActualCostDetailWithLocationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises StockActualCostDetailWithLocationCompleted with the wrapped outcome.
                this.StockActualCostDetailWithLocationCompleted(this, new StockActualCostDetailWithLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the detail call's arguments plus a LocationID, six values in all, and returns a
        /// DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostTrackableLevelDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockActualCostTrackableLevelDetail(int SiteID, int ProductID, int GRNID, int LocationID, int ItemStatus, string strDealerCode) {
            // The six arguments are serialized in this order. LocationID comes after GRNID,
            // exactly as in the signature.
            object[] results = this.Invoke("StockActualCostTrackableLevelDetail", new object[] {
                        SiteID,
                        ProductID,
                        GRNID,
                        LocationID,
                        ItemStatus,
                        strDealerCode});
            // The single result is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void StockActualCostTrackableLevelDetailAsync(int SiteID, int ProductID, int GRNID, int LocationID, int ItemStatus, string strDealerCode) {
            this.StockActualCostTrackableLevelDetailAsync(SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of the trackable-level detail call.
        /// </summary>
        public void StockActualCostTrackableLevelDetailAsync(int SiteID, int ProductID, int GRNID, int LocationID, int ItemStatus, string strDealerCode, object userState) {
            // The delegate field is filled on the first async call only.
            if ((this.StockActualCostTrackableLevelDetailOperationCompleted == null)) {
                this.StockActualCostTrackableLevelDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockActualCostTrackableLevelDetailOperationCompleted);
            }
            // The array order must mirror the six-parameter signature.
            this.InvokeAsync("StockActualCostTrackableLevelDetail", new object[] {
                        SiteID,
                        ProductID,
                        GRNID,
                        LocationID,
                        ItemStatus,
                        strDealerCode}, this.StockActualCostTrackableLevelDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base completion into the operation's typed args.
        /// </summary>
        private void OnStockActualCostTrackableLevelDetailOperationCompleted(object arg) {
            // The event is raised only when a handler is attached.
            if ((this.StockActualCostTrackableLevelDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is set when the request failed, and Cancelled is set when the call was
                // cancelled through its userState.
                this.StockActualCostTrackableLevelDetailCompleted(this, new StockActualCostTrackableLevelDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two bool flags travel as xs:boolean elements, alongside two ints and the dealer code. A
        /// DataSet comes back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForChannelsLookUp", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchForChannelsLookUp(int iProductTypeID, bool bFromB2BConWizOrCallCenConWiz, int iNetworkID, bool bLoadManufacturerList, string strDealerCode) {
            // Five arguments, in signature order. Swapping the two bool arguments would still
            // serialize without error, but each value would then go out under the other element's
            // name.
            object[] results = this.Invoke("ProductSearchForChannelsLookUp", new object[] {
                        iProductTypeID,
                        bFromB2BConWizOrCallCenConWiz,
                        iNetworkID,
                        bLoadManufacturerList,
                        strDealerCode});
            // Returns the DataSet as built by the serializer.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as the state.
        /// </summary>
        public void ProductSearchForChannelsLookUpAsync(int iProductTypeID, bool bFromB2BConWizOrCallCenConWiz, int iNetworkID, bool bLoadManufacturerList, string strDealerCode) {
            this.ProductSearchForChannelsLookUpAsync(iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous product search with caller state.
        /// </summary>
        public void ProductSearchForChannelsLookUpAsync(int iProductTypeID, bool bFromB2BConWizOrCallCenConWiz, int iNetworkID, bool bLoadManufacturerList, string strDealerCode, object userState) {
            // Lazily created, shared delegate.
            if ((this.ProductSearchForChannelsLookUpOperationCompleted == null)) {
                this.ProductSearchForChannelsLookUpOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchForChannelsLookUpOperationCompleted);
            }
            // Arguments are ordered exactly as in the synchronous call.
            this.InvokeAsync("ProductSearchForChannelsLookUp", new object[] {
                        iProductTypeID,
                        bFromB2BConWizOrCallCenConWiz,
                        iNetworkID,
                        bLoadManufacturerList,
                        strDealerCode}, this.ProductSearchForChannelsLookUpOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the product search.
        /// </summary>
        private void OnProductSearchForChannelsLookUpOperationCompleted(object arg) {
            // Nothing is raised when there is no subscriber.
            if ((this.ProductSearchForChannelsLookUpCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the search result or the error to subscribers.
                this.ProductSearchForChannelsLookUpCompleted(this, new ProductSearchForChannelsLookUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns raw bytes, not a DataSet. The return attribute below tells the serializer that
        /// the response element holds base64 text, which it decodes into the byte array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerProofNOtherDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerProofNOtherDataLoad(int iCustomerID, int iEmployeeID, string strDealerCode) {
            // Three arguments: customer id, employee id, dealer code.
            object[] results = this.Invoke("CustomerProofNOtherDataLoad", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode});
            // The decoded bytes are returned as received; this proxy does not interpret their
            // content.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void CustomerProofNOtherDataLoadAsync(int iCustomerID, int iEmployeeID, string strDealerCode) {
            this.CustomerProofNOtherDataLoadAsync(iCustomerID, iEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous byte-array load. The base64 decoding happens before the completion is
        /// raised.
        /// </summary>
        public void CustomerProofNOtherDataLoadAsync(int iCustomerID, int iEmployeeID, string strDealerCode, object userState) {
            // The delegate is built once per proxy.
            if ((this.CustomerProofNOtherDataLoadOperationCompleted == null)) {
                this.CustomerProofNOtherDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerProofNOtherDataLoadOperationCompleted);
            }
            // The argument order must match the signature.
            this.InvokeAsync("CustomerProofNOtherDataLoad", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode}, this.CustomerProofNOtherDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the byte-array load.
        /// </summary>
        private void OnCustomerProofNOtherDataLoadOperationCompleted(object arg) {
            // Without a subscriber, the decoded bytes are discarded.
            if ((this.CustomerProofNOtherDataLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results[0] holds the decoded byte array when the call succeeded.
                this.CustomerProofNOtherDataLoadCompleted(this, new CustomerProofNOtherDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same shape as the previous operation: three arguments in, a base64-decoded byte array
        /// out, under a different SOAPAction and wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BOtherDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerB2BOtherDataLoad(int iCustomerID, int iEmployeeID, string strDealerCode) {
            // The string must equal this method's name, not the similarly named method above.
            object[] results = this.Invoke("CustomerB2BOtherDataLoad", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode});
            // Returns the decoded bytes.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void CustomerB2BOtherDataLoadAsync(int iCustomerID, int iEmployeeID, string strDealerCode) {
            this.CustomerB2BOtherDataLoadAsync(iCustomerID, iEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form; completion arrives through CustomerB2BOtherDataLoadCompleted.
        /// </summary>
        public void CustomerB2BOtherDataLoadAsync(int iCustomerID, int iEmployeeID, string strDealerCode, object userState) {
            // The delegate is created on first use.
            if ((this.CustomerB2BOtherDataLoadOperationCompleted == null)) {
                this.CustomerB2BOtherDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerB2BOtherDataLoadOperationCompleted);
            }
            // Arguments are sent in signature order.
            this.InvokeAsync("CustomerB2BOtherDataLoad", new object[] {
                        iCustomerID,
                        iEmployeeID,
                        strDealerCode}, this.CustomerB2BOtherDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler posted when the call ends.
        /// </summary>
        private void OnCustomerB2BOtherDataLoadOperationCompleted(object arg) {
            // With no listeners, the result is dropped.
            if ((this.CustomerB2BOtherDataLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome for subscribers.
                this.CustomerB2BOtherDataLoadCompleted(this, new CustomerB2BOtherDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a language id, a keyword string, an option id and the dealer code, and returns a
        /// DataSet. The keyword is passed through unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageListForGridBinding", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LanguageListForGridBinding(int LanguageID, string Keyword, int OptionID, string strDealerCode) {
            // Four arguments; Keyword sits second, as in the signature.
            object[] results = this.Invoke("LanguageListForGridBinding", new object[] {
                        LanguageID,
                        Keyword,
                        OptionID,
                        strDealerCode});
            // Returns the DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState.
        /// </summary>
        public void LanguageListForGridBindingAsync(int LanguageID, string Keyword, int OptionID, string strDealerCode) {
            this.LanguageListForGridBindingAsync(LanguageID, Keyword, OptionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous grid-binding lookup.
        /// </summary>
        public void LanguageListForGridBindingAsync(int LanguageID, string Keyword, int OptionID, string strDealerCode, object userState) {
            // The delegate is built once.
            if ((this.LanguageListForGridBindingOperationCompleted == null)) {
                this.LanguageListForGridBindingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLanguageListForGridBindingOperationCompleted);
            }
            // Ordering mirrors the synchronous method.
            this.InvokeAsync("LanguageListForGridBinding", new object[] {
                        LanguageID,
                        Keyword,
                        OptionID,
                        strDealerCode}, this.LanguageListForGridBindingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the grid-binding lookup.
        /// </summary>
        private void OnLanguageListForGridBindingOperationCompleted(object arg) {
            // Raised only when a subscriber is attached.
            if ((this.LanguageListForGridBindingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the DataSet or the error.
                this.LanguageListForGridBindingCompleted(this, new LanguageListForGridBindingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two arguments in, a DataSet out.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageListForRESXFile", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LanguageListForRESXFile(int LanguageID, string strDealerCode) {
            // LanguageID first, then the dealer code.
            object[] results = this.Invoke("LanguageListForRESXFile", new object[] {
                        LanguageID,
                        strDealerCode});
            // Returns the DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null state overload.
        /// </summary>
        public void LanguageListForRESXFileAsync(int LanguageID, string strDealerCode) {
            this.LanguageListForRESXFileAsync(LanguageID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous call with caller state.
        /// </summary>
        public void LanguageListForRESXFileAsync(int LanguageID, string strDealerCode, object userState) {
            // The delegate is created lazily.
            if ((this.LanguageListForRESXFileOperationCompleted == null)) {
                this.LanguageListForRESXFileOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLanguageListForRESXFileOperationCompleted);
            }
            // Two arguments, in signature order.
            this.InvokeAsync("LanguageListForRESXFile", new object[] {
                        LanguageID,
                        strDealerCode}, this.LanguageListForRESXFileOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the call completes.
        /// </summary>
        private void OnLanguageListForRESXFileOperationCompleted(object arg) {
            // With no subscriber, nothing happens.
            if ((this.LanguageListForRESXFileCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed completion event.
                this.LanguageListForRESXFileCompleted(this, new LanguageListForRESXFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet to the service, schema and rows serialized into the request body,
        /// and returns a bool. A large DataSet makes the request large, because nothing here limits
        /// its size.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageTranslationSaveFileUpload", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool LanguageTranslationSaveFileUpload(System.Data.DataSet dsLanguageTranslation, string strDealerCode) {
            // The DataSet goes first and the dealer code second.
            object[] results = this.Invoke("LanguageTranslationSaveFileUpload", new object[] {
                        dsLanguageTranslation,
                        strDealerCode});
            // Index 0 is the service's bool result, unboxed here.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null state overload for the upload.
        /// </summary>
        public void LanguageTranslationSaveFileUploadAsync(System.Data.DataSet dsLanguageTranslation, string strDealerCode) {
            this.LanguageTranslationSaveFileUploadAsync(dsLanguageTranslation, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous upload; the DataSet is serialized when the request is written, not when
        /// this method is called.
        /// </summary>
        public void LanguageTranslationSaveFileUploadAsync(System.Data.DataSet dsLanguageTranslation, string strDealerCode, object userState) {
            // Lazy, reused delegate.
            if ((this.LanguageTranslationSaveFileUploadOperationCompleted == null)) {
                this.LanguageTranslationSaveFileUploadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLanguageTranslationSaveFileUploadOperationCompleted);
            }
            // Arguments in signature order.
            this.InvokeAsync("LanguageTranslationSaveFileUpload", new object[] {
                        dsLanguageTranslation,
                        strDealerCode}, this.LanguageTranslationSaveFileUploadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the upload.
        /// </summary>
        private void OnLanguageTranslationSaveFileUploadOperationCompleted(object arg) {
            // With no subscriber, the bool result or error is dropped.
            if ((this.LanguageTranslationSaveFileUploadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args expose the bool result.
                this.LanguageTranslationSaveFileUploadCompleted(this, new LanguageTranslationSaveFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A table name string and the dealer code go in, and a DataSet comes back. TableName is
        /// sent as plain text.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceDataTranslationSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReferenceDataTranslationSelect(string TableName, string strDealerCode) {
            // Order: TableName, then dealer code.
            object[] results = this.Invoke("ReferenceDataTranslationSelect", new object[] {
                        TableName,
                        strDealerCode});
            // Returns the DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null state overload.
        /// </summary>
        public void ReferenceDataTranslationSelectAsync(string TableName, string strDealerCode) {
            this.ReferenceDataTranslationSelectAsync(TableName, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form with state.
        /// </summary>
        public void ReferenceDataTranslationSelectAsync(string TableName, string strDealerCode, object userState) {
            // The delegate is built once.
            if ((this.ReferenceDataTranslationSelectOperationCompleted == null)) {
                this.ReferenceDataTranslationSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReferenceDataTranslationSelectOperationCompleted);
            }
            // Arguments in signature order.
            this.InvokeAsync("ReferenceDataTranslationSelect", new object[] {
                        TableName,
                        strDealerCode}, this.ReferenceDataTranslationSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler.
        /// </summary>
        private void OnReferenceDataTranslationSelectOperationCompleted(object arg) {
            // Skipped when nobody listens.
            if ((this.ReferenceDataTranslationSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event.
                this.ReferenceDataTranslationSelectCompleted(this, new ReferenceDataTranslationSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceTableList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReferenceTableList(string strDealerCode) {
            // A one-element argument array.
            object[] results = this.Invoke("ReferenceTableList", new object[] {
                        strDealerCode});
            // Returns the DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null state overload.
        /// </summary>
        public void ReferenceTableListAsync(string strDealerCode) {
            this.ReferenceTableListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form with state.
        /// </summary>
        public void ReferenceTableListAsync(string strDealerCode, object userState) {
            // Lazy delegate creation.
            if ((this.ReferenceTableListOperationCompleted == null)) {
                this.ReferenceTableListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReferenceTableListOperationCompleted);
            }
            // Single argument.
            this.InvokeAsync("ReferenceTableList", new object[] {
                        strDealerCode}, this.ReferenceTableListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler.
        /// </summary>
        private void OnReferenceTableListOperationCompleted(object arg) {
            // Dropped without a subscriber.
            if ((this.ReferenceTableListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event.
                this.ReferenceTableListCompleted(this, new ReferenceTableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet and the dealer code and returns a bool, with the same wire shape as the
        /// translation upload but a different action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceDataTranslationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ReferenceDataTranslationSave(System.Data.DataSet dsReferenceDataInEnglish, string strDealerCode) {
            // The DataSet first, then the dealer code.
            object[] results = this.Invoke("ReferenceDataTranslationSave", new object[] {
                        dsReferenceDataInEnglish,
                        strDealerCode});
            // Unboxes the bool result.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null state overload.
        /// </summary>
        public void ReferenceDataTranslationSaveAsync(System.Data.DataSet dsReferenceDataInEnglish, string strDealerCode) {
            this.ReferenceDataTranslationSaveAsync(dsReferenceDataInEnglish, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form with state.
        /// </summary>
        public void ReferenceDataTranslationSaveAsync(System.Data.DataSet dsReferenceDataInEnglish, string strDealerCode, object userState) {
            // The delegate is built once.
            if ((this.ReferenceDataTranslationSaveOperationCompleted == null)) {
                this.ReferenceDataTranslationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReferenceDataTranslationSaveOperationCompleted);
            }
            // Arguments in signature order.
            this.InvokeAsync("ReferenceDataTranslationSave", new object[] {
                        dsReferenceDataInEnglish,
                        strDealerCode}, this.ReferenceDataTranslationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler.
        /// </summary>
        private void OnReferenceDataTranslationSaveOperationCompleted(object arg) {
            // Skipped without listeners.
            if ((this.ReferenceDataTranslationSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event.
                this.ReferenceDataTranslationSaveCompleted(this, new ReferenceDataTranslationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Seven arguments, including two DateTime values that are serialized as xs:dateTime
        /// elements. This proxy does not check that pFromDate falls before pToDate.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallBackStatusSummary", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallBackStatusSummary(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode) {
            // The seven values are packed in signature order; the two dates lead and the dealer
            // code comes last.
            object[] results = this.Invoke("CallBackStatusSummary", new object[] {
                        pFromDate,
                        pToDate,
                        pSiteID,
                        pCampaignName,
                        pProspectStatusID,
                        pCampaignGroupID,
                        strDealerCode});
            // Returns the DataSet from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the eight-parameter overload with a null userState, so calls made this way
        /// cannot be told apart or cancelled one by one.
        /// </summary>
        public void CallBackStatusSummaryAsync(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode) {
            this.CallBackStatusSummaryAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode, null);
        }
    }
}
