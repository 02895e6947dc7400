/*
 * Client-side SOAP proxy calls for one web service: most remote operations get a blocking method
 * that sends the request and casts the first result, plus a pair of Async methods that start the
 * same call in the background. The Async overload without userState forwards null to the full
 * overload. The full overload creates a SendOrPostCallback bound to an On...OperationCompleted
 * handler, once per operation, and hands it to InvokeAsync. When the call ends, that handler
 * unpacks the InvokeCompletedEventArgs and raises the matching ...Completed event with the
 * results, error, cancel flag and user state. The operation name strings, argument order and the
 * SOAP attribute values form the wire contract, so they must stay in step with the service.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts AutoDespatch without caller state by passing null as userState. With a null state
        /// the call cannot be told apart from other pending calls in the completion event, except
        /// by which event fires.
        /// </summary>
        public void AutoDespatchAsync(int SaleOrderID, string strDealerCode) {
            this.AutoDespatchAsync(SaleOrderID, strDealerCode, null);
        }
        /// <summary>
        /// Full asynchronous form: returns at once, and the outcome arrives later only through the
        /// AutoDespatchCompleted event. A non-null userState identifies this call among pending
        /// ones, so reusing a state that is still pending is rejected by the base protocol.
        /// </summary>
        public void AutoDespatchAsync(int SaleOrderID, string strDealerCode, object userState) {
            // The callback delegate is built on the first call and then reused. Later calls skip
            // the allocation, and every call for this operation shares the same completion
            // handler.
            if ((this.AutoDespatchOperationCompleted == null)) {
                this.AutoDespatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAutoDespatchOperationCompleted);
            }
            // The string must equal the service's operation name, and the array order must match
            // the operation's parameters, because the base class serializes the arguments by
            // position.
            this.InvokeAsync("AutoDespatch", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.AutoDespatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when InvokeAsync finishes, whether it succeeded, failed or was cancelled, on the
        /// synchronization context that was current when the call started. In a UI app this is
        /// normally the UI thread.
        /// </summary>
        private void OnAutoDespatchOperationCompleted(object arg) {
            // With no subscribers the outcome is dropped, and that includes any error the call
            // produced, so a failure goes unnoticed unless something is listening.
            if ((this.AutoDespatchCompleted != null)) {
                // The base class always passes InvokeCompletedEventArgs here, so the cast holds
                // for callbacks that InvokeAsync scheduled.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array, the Error, the Cancelled flag and the caller's UserState
                // are passed through unchanged. The typed event args class decides how the result
                // is exposed to handlers.
                this.AutoDespatchCompleted(this, new AutoDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The first attribute argument is the SOAPAction header value. Literal use with Wrapped
        /// parameters sends EmployeeId and strDealerCode as child elements named after the C#
        /// parameters, inside an element named for the operation, so renaming a parameter changes
        /// the XML on the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenu", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Xml.XmlNode GetMenu(int EmployeeId, string strDealerCode) {
            // Blocks the calling thread until the HTTP response arrives. SOAP faults and transport
            // failures surface as exceptions thrown from Invoke, so nothing after this line runs
            // when the call fails.
            object[] results = this.Invoke("GetMenu", new object[] {
                        EmployeeId,
                        strDealerCode});
            // Index 0 holds the operation's return value. The cast returns the response XML node
            // as is, and it yields null when the service sends no value.
            return ((System.Xml.XmlNode)(results[0]));
        }
        
        /// <summary>
        /// Short form that passes null state; the node result is read later from
        /// GetMenuCompletedEventArgs, not returned here.
        /// </summary>
        public void GetMenuAsync(int EmployeeId, string strDealerCode) {
            this.GetMenuAsync(EmployeeId, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses the same argument layout as the blocking GetMenu and differs only in how the result
        /// is delivered.
        /// </summary>
        public void GetMenuAsync(int EmployeeId, string strDealerCode, object userState) {
            // The callback is created lazily, just as for AutoDespatch, so every pending GetMenu
            // call shares one handler.
            if ((this.GetMenuOperationCompleted == null)) {
                this.GetMenuOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMenuOperationCompleted);
            }
            // The operation name here must match the one used by the blocking GetMenu, or the
            // request is sent to a different operation.
            this.InvokeAsync("GetMenu", new object[] {
                        EmployeeId,
                        strDealerCode}, this.GetMenuOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base-class callback argument into the typed GetMenu completion event.
        /// </summary>
        private void OnGetMenuOperationCompleted(object arg) {
            // Completion is silently discarded when nothing is subscribed to GetMenuCompleted.
            if ((this.GetMenuCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMenuCompleted(this, new GetMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same inputs as GetMenu but a separate service operation with its own SOAPAction; the
        /// response is deserialized into a DataSet rather than a raw XML node.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenuDataSet", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetMenuDataSet(int EmployeeId, string strDealerCode) {
            object[] results = this.Invoke("GetMenuDataSet", new object[] {
                        EmployeeId,
                        strDealerCode});
            // The deserialized DataSet is returned as is, and a missing value yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut; the DataSet arrives through GetMenuDataSetCompleted.
        /// </summary>
        public void GetMenuDataSetAsync(int EmployeeId, string strDealerCode) {
            this.GetMenuDataSetAsync(EmployeeId, strDealerCode, null);
        }
        
        /// <summary>
        /// The callback is built once and then reused; the call is queued and the method returns
        /// without waiting.
        /// </summary>
        public void GetMenuDataSetAsync(int EmployeeId, string strDealerCode, object userState) {
            if ((this.GetMenuDataSetOperationCompleted == null)) {
                this.GetMenuDataSetOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMenuDataSetOperationCompleted);
            }
            this.InvokeAsync("GetMenuDataSet", new object[] {
                        EmployeeId,
                        strDealerCode}, this.GetMenuDataSetOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GetMenuDataSetCompleted with the unpacked outcome; the event is skipped when
        /// there are no handlers.
        /// </summary>
        private void OnGetMenuDataSetOperationCompleted(object arg) {
            if ((this.GetMenuDataSetCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMenuDataSetCompleted(this, new GetMenuDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A third operation taking the same two inputs, whose response element is read as plain
        /// text.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenu1", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMenu1(int EmployeeId, string strDealerCode) {
            object[] results = this.Invoke("GetMenu1", new object[] {
                        EmployeeId,
                        strDealerCode});
            // Returns the response text, or null when the service sends no value.
            return ((string)(results[0]));
        }
        
        public void GetMenu1Async(int EmployeeId, string strDealerCode) {
            this.GetMenu1Async(EmployeeId, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts GetMenu1 in the background; a non-null userState must not match that of a call
        /// still pending.
        /// </summary>
        public void GetMenu1Async(int EmployeeId, string strDealerCode, object userState) {
            if ((this.GetMenu1OperationCompleted == null)) {
                this.GetMenu1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMenu1OperationCompleted);
            }
            this.InvokeAsync("GetMenu1", new object[] {
                        EmployeeId,
                        strDealerCode}, this.GetMenu1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the finished GetMenu1 call to its typed event, or drops it when nothing is
        /// subscribed.
        /// </summary>
        private void OnGetMenu1OperationCompleted(object arg) {
            if ((this.GetMenu1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetMenu1Completed(this, new GetMenu1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The iID and strDealerCode values are sent as elements named exactly after these
        /// parameter names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ServiceProviderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ServiceProviderList(int iID, string strDealerCode) {
            object[] results = this.Invoke("ServiceProviderList", new object[] {
                        iID,
                        strDealerCode});
            // The DataSet in the first result slot is returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ServiceProviderList.
        /// </summary>
        public void ServiceProviderListAsync(int iID, string strDealerCode) {
            this.ServiceProviderListAsync(iID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ServiceProviderList in the background; the result comes back through
        /// ServiceProviderListCompleted.
        /// </summary>
        public void ServiceProviderListAsync(int iID, string strDealerCode, object userState) {
            if ((this.ServiceProviderListOperationCompleted == null)) {
                this.ServiceProviderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnServiceProviderListOperationCompleted);
            }
            this.InvokeAsync("ServiceProviderList", new object[] {
                        iID,
                        strDealerCode}, this.ServiceProviderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the finished ServiceProviderList call to subscribers, who must check Error and
        /// Cancelled before using the result.
        /// </summary>
        private void OnServiceProviderListOperationCompleted(object arg) {
            if ((this.ServiceProviderListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ServiceProviderListCompleted(this, new ServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation takes only the dealer code, so the request wrapper holds a single child
        /// element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveServiceProviderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ActiveServiceProviderList(string strDealerCode) {
            // The array has one element to match the single parameter; adding a parameter here
            // without changing the service breaks the positional mapping.
            object[] results = this.Invoke("ActiveServiceProviderList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ActiveServiceProviderList.
        /// </summary>
        public void ActiveServiceProviderListAsync(string strDealerCode) {
            this.ActiveServiceProviderListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Single-argument background call; the callback delegate is created on first use.
        /// </summary>
        public void ActiveServiceProviderListAsync(string strDealerCode, object userState) {
            if ((this.ActiveServiceProviderListOperationCompleted == null)) {
                this.ActiveServiceProviderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActiveServiceProviderListOperationCompleted);
            }
            this.InvokeAsync("ActiveServiceProviderList", new object[] {
                        strDealerCode}, this.ActiveServiceProviderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ActiveServiceProviderListCompleted only when there are handlers attached.
        /// </summary>
        private void OnActiveServiceProviderListOperationCompleted(object arg) {
            if ((this.ActiveServiceProviderListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActiveServiceProviderListCompleted(this, new ActiveServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Product type ID and dealer code go on the wire in this order, as wrapped literal
        /// elements.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductByTypeList(int iProductTypeID, string strDealerCode) {
            object[] results = this.Invoke("ProductByTypeList", new object[] {
                        iProductTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductByTypeList.
        /// </summary>
        public void ProductByTypeListAsync(int iProductTypeID, string strDealerCode) {
            this.ProductByTypeListAsync(iProductTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ProductByTypeList in the background; the same argument order as the blocking call
        /// must be kept.
        /// </summary>
        public void ProductByTypeListAsync(int iProductTypeID, string strDealerCode, object userState) {
            if ((this.ProductByTypeListOperationCompleted == null)) {
                this.ProductByTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductByTypeListOperationCompleted);
            }
            this.InvokeAsync("ProductByTypeList", new object[] {
                        iProductTypeID,
                        strDealerCode}, this.ProductByTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the ProductByTypeList outcome to subscribers on the context captured at call
        /// start.
        /// </summary>
        private void OnProductByTypeListOperationCompleted(object arg) {
            if ((this.ProductByTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductByTypeListCompleted(this, new ProductByTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Variant of ProductByTypeList that adds NetworkID between the type ID and the dealer
        /// code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeListForNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductByTypeListForNetwork(int ProductTypeID, int NetworkID, string strDealerCode) {
            // The order here must be type ID, network ID, then dealer code; swapping the two ints
            // still compiles but sends the wrong values, since both are int.
            object[] results = this.Invoke("ProductByTypeListForNetwork", new object[] {
                        ProductTypeID,
                        NetworkID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut with the three-argument layout.
        /// </summary>
        public void ProductByTypeListForNetworkAsync(int ProductTypeID, int NetworkID, string strDealerCode) {
            this.ProductByTypeListForNetworkAsync(ProductTypeID, NetworkID, strDealerCode, null);
        }
        
        /// <summary>
        /// Keeps the same three-argument order as the blocking form when queuing the call.
        /// </summary>
        public void ProductByTypeListForNetworkAsync(int ProductTypeID, int NetworkID, string strDealerCode, object userState) {
            if ((this.ProductByTypeListForNetworkOperationCompleted == null)) {
                this.ProductByTypeListForNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductByTypeListForNetworkOperationCompleted);
            }
            this.InvokeAsync("ProductByTypeListForNetwork", new object[] {
                        ProductTypeID,
                        NetworkID,
                        strDealerCode}, this.ProductByTypeListForNetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the network-filtered product list outcome to
        /// ProductByTypeListForNetworkCompleted.
        /// </summary>
        private void OnProductByTypeListForNetworkOperationCompleted(object arg) {
            if ((this.ProductByTypeListForNetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductByTypeListForNetworkCompleted(this, new ProductByTypeListForNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute marks the response element as base64Binary, so the service's bytes
        /// travel as base64 text and are decoded back into a byte array on receipt.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProductByTypeByteList(int iProductTypeID, string strDealerCode) {
            // Same inputs as ProductByTypeList; only the response encoding differs.
            object[] results = this.Invoke("ProductByTypeByteList", new object[] {
                        iProductTypeID,
                        strDealerCode});
            // Returns the decoded bytes without interpreting them; any format inside them is left
            // for the caller to handle.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for the byte-array variant.
        /// </summary>
        public void ProductByTypeByteListAsync(int iProductTypeID, string strDealerCode) {
            this.ProductByTypeByteListAsync(iProductTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the byte-array call in the background; decoding happens before the completion
        /// handler runs.
        /// </summary>
        public void ProductByTypeByteListAsync(int iProductTypeID, string strDealerCode, object userState) {
            if ((this.ProductByTypeByteListOperationCompleted == null)) {
                this.ProductByTypeByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductByTypeByteListOperationCompleted);
            }
            this.InvokeAsync("ProductByTypeByteList", new object[] {
                        iProductTypeID,
                        strDealerCode}, this.ProductByTypeByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductByTypeByteListCompleted with the decoded results, or drops them when there
        /// are no handlers.
        /// </summary>
        private void OnProductByTypeByteListOperationCompleted(object arg) {
            if ((this.ProductByTypeByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductByTypeByteListCompleted(this, new ProductByTypeByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four inputs go out in declaration order: product, country, site, then dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceList(int iProductID, int iCountryID, int iSiteID, string strDealerCode) {
            // All three leading arguments are int, so the compiler cannot catch a misordered
            // array; the positions must match the parameter list.
            object[] results = this.Invoke("ProductPriceList", new object[] {
                        iProductID,
                        iCountryID,
                        iSiteID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductPriceList.
        /// </summary>
        public void ProductPriceListAsync(int iProductID, int iCountryID, int iSiteID, string strDealerCode) {
            this.ProductPriceListAsync(iProductID, iCountryID, iSiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues ProductPriceList with the same four-argument order as the blocking call.
        /// </summary>
        public void ProductPriceListAsync(int iProductID, int iCountryID, int iSiteID, string strDealerCode, object userState) {
            if ((this.ProductPriceListOperationCompleted == null)) {
                this.ProductPriceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceList", new object[] {
                        iProductID,
                        iCountryID,
                        iSiteID,
                        strDealerCode}, this.ProductPriceListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers ProductPriceList results through its typed event.
        /// </summary>
        private void OnProductPriceListOperationCompleted(object arg) {
            if ((this.ProductPriceListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceListCompleted(this, new ProductPriceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends ProductPriceList with application and dealer IDs, inserted before the dealer
        /// code string.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceListWithPriceBook", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceListWithPriceBook(int iProductID, int iCountryID, int iSiteID, int iApplicationID, int iDealerID, string strDealerCode) {
            // Six arguments in fixed order; five are int, so the order here is the only thing
            // keeping each value in its proper element.
            object[] results = this.Invoke("ProductPriceListWithPriceBook", new object[] {
                        iProductID,
                        iCountryID,
                        iSiteID,
                        iApplicationID,
                        iDealerID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut that forwards all six arguments unchanged.
        /// </summary>
        public void ProductPriceListWithPriceBookAsync(int iProductID, int iCountryID, int iSiteID, int iApplicationID, int iDealerID, string strDealerCode) {
            this.ProductPriceListWithPriceBookAsync(iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of the price-book lookup, with the same argument order as the blocking
        /// call.
        /// </summary>
        public void ProductPriceListWithPriceBookAsync(int iProductID, int iCountryID, int iSiteID, int iApplicationID, int iDealerID, string strDealerCode, object userState) {
            if ((this.ProductPriceListWithPriceBookOperationCompleted == null)) {
                this.ProductPriceListWithPriceBookOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceListWithPriceBookOperationCompleted);
            }
            this.InvokeAsync("ProductPriceListWithPriceBook", new object[] {
                        iProductID,
                        iCountryID,
                        iSiteID,
                        iApplicationID,
                        iDealerID,
                        strDealerCode}, this.ProductPriceListWithPriceBookOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductPriceListWithPriceBookCompleted when there are subscribers.
        /// </summary>
        private void OnProductPriceListWithPriceBookOperationCompleted(object arg) {
            if ((this.ProductPriceListWithPriceBookCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceListWithPriceBookCompleted(this, new ProductPriceListWithPriceBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a product ID and dealer code and returns the service's DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrePayTariffs", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrePayTariffs(int ProductID, string strDealerCode) {
            object[] results = this.Invoke("PrePayTariffs", new object[] {
                        ProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for PrePayTariffs.
        /// </summary>
        public void PrePayTariffsAsync(int ProductID, string strDealerCode) {
            this.PrePayTariffsAsync(ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts PrePayTariffs in the background; the reused callback routes its result to
        /// PrePayTariffsCompleted.
        /// </summary>
        public void PrePayTariffsAsync(int ProductID, string strDealerCode, object userState) {
            if ((this.PrePayTariffsOperationCompleted == null)) {
                this.PrePayTariffsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrePayTariffsOperationCompleted);
            }
            this.InvokeAsync("PrePayTariffs", new object[] {
                        ProductID,
                        strDealerCode}, this.PrePayTariffsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Unpacks the PrePayTariffs outcome and raises the typed event.
        /// </summary>
        private void OnPrePayTariffsOperationCompleted(object arg) {
            if ((this.PrePayTariffsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PrePayTariffsCompleted(this, new PrePayTariffsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// EffectiveDate is serialized as an xs:dateTime, so its Kind decides whether an offset or
        /// UTC marker is written; bFuture goes out as an xs:boolean.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceDetailList(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode) {
            // Arguments follow the declared order, with the date and flag between the IDs and the
            // dealer code.
            object[] results = this.Invoke("ProductPriceDetailList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductPriceDetailList.
        /// </summary>
        public void ProductPriceDetailListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode) {
            this.ProductPriceDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues ProductPriceDetailList with the same six-argument order.
        /// </summary>
        public void ProductPriceDetailListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode, object userState) {
            if ((this.ProductPriceDetailListOperationCompleted == null)) {
                this.ProductPriceDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceDetailListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceDetailList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode}, this.ProductPriceDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the price detail outcome to ProductPriceDetailListCompleted.
        /// </summary>
        private void OnProductPriceDetailListOperationCompleted(object arg) {
            if ((this.ProductPriceDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceDetailListCompleted(this, new ProductPriceDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Adds SerchIn, Department and bWithVat after the dealer code. The wire element names come
        /// from these parameter names, SerchIn included, so they must match the service exactly.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceWithCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceWithCommissionList(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode, string SerchIn, int Department, bool bWithVat) {
            // Nine arguments in the exact declared order, the three added ones last.
            object[] results = this.Invoke("ProductPriceWithCommissionList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode,
                        SerchIn,
                        Department,
                        bWithVat});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut that passes all nine arguments through.
        /// </summary>
        public void ProductPriceWithCommissionListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode, string SerchIn, int Department, bool bWithVat) {
            this.ProductPriceWithCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat, null);
        }
        
        /// <summary>
        /// Background form with the nine-argument layout; the order must stay identical to the
        /// blocking call.
        /// </summary>
        public void ProductPriceWithCommissionListAsync(int CountryID, int SupplierID, int ProductCategoryID, System.DateTime EffectiveDate, bool bFuture, string strDealerCode, string SerchIn, int Department, bool bWithVat, object userState) {
            if ((this.ProductPriceWithCommissionListOperationCompleted == null)) {
                this.ProductPriceWithCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceWithCommissionListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceWithCommissionList", new object[] {
                        CountryID,
                        SupplierID,
                        ProductCategoryID,
                        EffectiveDate,
                        bFuture,
                        strDealerCode,
                        SerchIn,
                        Department,
                        bWithVat}, this.ProductPriceWithCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductPriceWithCommissionListCompleted with the unpacked outcome.
        /// </summary>
        private void OnProductPriceWithCommissionListOperationCompleted(object arg) {
            if ((this.ProductPriceWithCommissionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceWithCommissionListCompleted(this, new ProductPriceWithCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up products by a single integer global ID plus dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForGlobalID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductListForGlobalID(int iGlobalProductID, string strDealerCode) {
            object[] results = this.Invoke("ProductListForGlobalID", new object[] {
                        iGlobalProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductListForGlobalID.
        /// </summary>
        public void ProductListForGlobalIDAsync(int iGlobalProductID, string strDealerCode) {
            this.ProductListForGlobalIDAsync(iGlobalProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues ProductListForGlobalID in the background, reusing one callback delegate.
        /// </summary>
        public void ProductListForGlobalIDAsync(int iGlobalProductID, string strDealerCode, object userState) {
            if ((this.ProductListForGlobalIDOperationCompleted == null)) {
                this.ProductListForGlobalIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListForGlobalIDOperationCompleted);
            }
            this.InvokeAsync("ProductListForGlobalID", new object[] {
                        iGlobalProductID,
                        strDealerCode}, this.ProductListForGlobalIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the ProductListForGlobalID outcome to its event.
        /// </summary>
        private void OnProductListForGlobalIDOperationCompleted(object arg) {
            if ((this.ProductListForGlobalIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductListForGlobalIDCompleted(this, new ProductListForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The ID list goes out as one string exactly as given; this proxy does not split or check
        /// it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForGlobalListID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductListForGlobalListID(string GlobalProductIDList, string strDealerCode) {
            // The list string is placed first, ahead of the dealer code.
            object[] results = this.Invoke("ProductListForGlobalListID", new object[] {
                        GlobalProductIDList,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for the list-based lookup.
        /// </summary>
        public void ProductListForGlobalListIDAsync(string GlobalProductIDList, string strDealerCode) {
            this.ProductListForGlobalListIDAsync(GlobalProductIDList, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of ProductListForGlobalListID with the same argument order.
        /// </summary>
        public void ProductListForGlobalListIDAsync(string GlobalProductIDList, string strDealerCode, object userState) {
            if ((this.ProductListForGlobalListIDOperationCompleted == null)) {
                this.ProductListForGlobalListIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListForGlobalListIDOperationCompleted);
            }
            this.InvokeAsync("ProductListForGlobalListID", new object[] {
                        GlobalProductIDList,
                        strDealerCode}, this.ProductListForGlobalListIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductListForGlobalListIDCompleted when there are handlers.
        /// </summary>
        private void OnProductListForGlobalListIDOperationCompleted(object arg) {
            if ((this.ProductListForGlobalListIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductListForGlobalListIDCompleted(this, new ProductListForGlobalListIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name string is spelled Syncronising to match the service; correcting the
        /// spelling here alone would send the call to an operation name the service may not expose.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForSyncronisingID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductListForSyncronisingID(int iSynchronisingID, string strDealerCode) {
            object[] results = this.Invoke("ProductListForSyncronisingID", new object[] {
                        iSynchronisingID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductListForSyncronisingID.
        /// </summary>
        public void ProductListForSyncronisingIDAsync(int iSynchronisingID, string strDealerCode) {
            this.ProductListForSyncronisingIDAsync(iSynchronisingID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the call in the background; the name string must match the blocking form exactly.
        /// </summary>
        public void ProductListForSyncronisingIDAsync(int iSynchronisingID, string strDealerCode, object userState) {
            if ((this.ProductListForSyncronisingIDOperationCompleted == null)) {
                this.ProductListForSyncronisingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListForSyncronisingIDOperationCompleted);
            }
            this.InvokeAsync("ProductListForSyncronisingID", new object[] {
                        iSynchronisingID,
                        strDealerCode}, this.ProductListForSyncronisingIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the result through ProductListForSyncronisingIDCompleted.
        /// </summary>
        private void OnProductListForSyncronisingIDOperationCompleted(object arg) {
            if ((this.ProductListForSyncronisingIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductListForSyncronisingIDCompleted(this, new ProductListForSyncronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches a product by ID together with its lookup data, returned in one DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListwithLookupData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductListwithLookupData(int iProductID, string strDealerCode) {
            // Blocks until the service responds and throws if the call fails.
            object[] results = this.Invoke("ProductListwithLookupData", new object[] {
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shortcut for ProductListwithLookupData.
        /// </summary>
        public void ProductListwithLookupDataAsync(int iProductID, string strDealerCode) {
            this.ProductListwithLookupDataAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ProductListwithLookupData in the background; its result is reported through
        /// OnProductListwithLookupDataOperationCompleted.
        /// </summary>
        public void ProductListwithLookupDataAsync(int iProductID, string strDealerCode, object userState) {
            // The delegate is created only when the field is still null, so repeated calls share
            // one handler instance.
            if ((this.ProductListwithLookupDataOperationCompleted == null)) {
                this.ProductListwithLookupDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductListwithLookupDataOperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking
            // ProductListwithLookupData.
            this.InvokeAsync("ProductListwithLookupData", new object[] {
                        iProductID,
                        strDealerCode}, this.ProductListwithLookupDataOperationCompleted, userState);
        }
    }
}
