#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// In document/literal wrapped style, the first string is sent as the SOAPAction header,
        /// and the parameters become child elements of a wrapper element named after the operation
        /// in the request namespace. Those elements take the C# parameter names, so renaming a
        /// parameter such as strDealerCode changes the message the service receives, even though
        /// the C# callers still compile.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryProductDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeliveryProductDetails(int DeliveryMethodID, int SiteID, int PriceTypeID, string strDealerCode) {
            // The base class finds this method's SOAP metadata by the name string, so the string
            // must equal the C# method name exactly. The array must list the arguments in
            // parameter order: a call with (3, 7, 1, code) sends DeliveryMethodID 3, SiteID 7,
            // PriceTypeID 1 and then the code. Invoke blocks until the response arrives, and a
            // SOAP fault from the service is thrown here as an exception.
            object[] results = this.Invoke("DeliveryProductDetails", new object[] {
                        DeliveryMethodID,
                        SiteID,
                        PriceTypeID,
                        strDealerCode});
            // Index 0 of the results holds the deserialized return value, and any later entries
            // would hold out parameters, which this operation has none of. If the response carries
            // no result element, the cast yields a null DataSet rather than throwing, so callers
            // should check for null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the overload below with a null userState, so the Completed event for this
        /// call carries null in its UserState.
        /// </summary>
        public void DeliveryProductDetailsAsync(int DeliveryMethodID, int SiteID, int PriceTypeID, string strDealerCode) {
            this.DeliveryProductDetailsAsync(DeliveryMethodID, SiteID, PriceTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState passed here comes back unchanged in the event args, which is how a caller
        /// tells apart several outstanding calls of this operation that share the same Completed
        /// event.
        /// </summary>
        public void DeliveryProductDetailsAsync(int DeliveryMethodID, int SiteID, int PriceTypeID, string strDealerCode, object userState) {
            // The callback is built once per proxy instance and then reused for every later async
            // call of this operation. Because it only forwards to the private handler, sharing it
            // between calls is harmless.
            if ((this.DeliveryProductDetailsOperationCompleted == null)) {
                this.DeliveryProductDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryProductDetailsOperationCompleted);
            }
            // InvokeAsync returns at once without waiting for the response. Once the call
            // finishes, the base class posts the stored callback through the synchronization
            // context that was current when InvokeAsync was called, which on a UI thread brings
            // the completion back to that thread.
            this.InvokeAsync("DeliveryProductDetails", new object[] {
                        DeliveryMethodID,
                        SiteID,
                        PriceTypeID,
                        strDealerCode}, this.DeliveryProductDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when an async DeliveryProductDetails call finishes. The argument is the base
        /// class's InvokeCompletedEventArgs, whose Results array is laid out like the synchronous
        /// path, with the DataSet at index 0.
        /// </summary>
        private void OnDeliveryProductDetailsOperationCompleted(object arg) {
            // When no handler is subscribed, the outcome, including any Error, is dropped without
            // notice. That is why the event has to be subscribed before the async call starts.
            if ((this.DeliveryProductDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied unchanged into the
                // operation-specific args. The sender is this proxy, so one handler can serve
                // several proxy instances.
                this.DeliveryProductDetailsCompleted(this, new DeliveryProductDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same wrapped literal binding as the other operations. Here the four parameter names
        /// DeliveryMethodID, ProductID, SupplierID and strDealerCode become the request's element
        /// names, in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CourierLink", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CourierLink(int DeliveryMethodID, int ProductID, int SupplierID, string strDealerCode) {
            // Three of the four arguments are int, so swapping two of them in a caller still
            // compiles and silently sends the wrong IDs. Only the order in this array and in the
            // signature decides which element each value fills.
            object[] results = this.Invoke("CourierLink", new object[] {
                        DeliveryMethodID,
                        ProductID,
                        SupplierID,
                        strDealerCode});
            // The return value sits at index 0. An absent result element gives null here rather
            // than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Supplies a null userState to the full overload.
        /// </summary>
        public void CourierLinkAsync(int DeliveryMethodID, int ProductID, int SupplierID, string strDealerCode) {
            this.CourierLinkAsync(DeliveryMethodID, ProductID, SupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Several CourierLink calls can be pending at once; their completions reach the same event
        /// and can be told apart only by the userState each call passed in.
        /// </summary>
        public void CourierLinkAsync(int DeliveryMethodID, int ProductID, int SupplierID, string strDealerCode, object userState) {
            // The callback field is filled on the first async CourierLink call and kept for the
            // proxy's lifetime.
            if ((this.CourierLinkOperationCompleted == null)) {
                this.CourierLinkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCourierLinkOperationCompleted);
            }
            // Starts the request without blocking. The name string must match the C# method name,
            // just as in the synchronous path.
            this.InvokeAsync("CourierLink", new object[] {
                        DeliveryMethodID,
                        ProductID,
                        SupplierID,
                        strDealerCode}, this.CourierLinkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CourierLink; the cast assumes the base class always passes
        /// InvokeCompletedEventArgs as the argument.
        /// </summary>
        private void OnCourierLinkOperationCompleted(object arg) {
            // Without a subscriber the result and any error are discarded.
            if ((this.CourierLinkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CourierLinkCompleted(this, new CourierLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two-argument operation whose wrapper element holds DeliveryMethodID followed by
        /// strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeliveryMethodsList(int DeliveryMethodID, string strDealerCode) {
            // The array holds the two arguments in signature order, and the name string must stay
            // identical to the method name so that Invoke can find this method's attributes.
            object[] results = this.Invoke("DeliveryMethodsList", new object[] {
                        DeliveryMethodID,
                        strDealerCode});
            // Casts the single return value; a missing result element turns into null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DeliveryMethodsListAsync(int DeliveryMethodID, string strDealerCode) {
            this.DeliveryMethodsListAsync(DeliveryMethodID, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState is returned through the Completed event so the caller can match each
        /// result to the call that started it.
        /// </summary>
        public void DeliveryMethodsListAsync(int DeliveryMethodID, string strDealerCode, object userState) {
            // Lazy one-time creation of this operation's completion callback.
            if ((this.DeliveryMethodsListOperationCompleted == null)) {
                this.DeliveryMethodsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryMethodsListOperationCompleted);
            }
            // Non-blocking call; the result arrives only through the Completed event.
            this.InvokeAsync("DeliveryMethodsList", new object[] {
                        DeliveryMethodID,
                        strDealerCode}, this.DeliveryMethodsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Unpacks the base class's completion data for DeliveryMethodsList.
        /// </summary>
        private void OnDeliveryMethodsListOperationCompleted(object arg) {
            // No subscriber means the outcome is silently lost.
            if ((this.DeliveryMethodsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliveryMethodsListCompleted(this, new DeliveryMethodsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The request carries three elements, DeliveryMethodID, WorkStationID and strDealerCode,
        /// named after the parameters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodWithLabelPrinterList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeliveryMethodWithLabelPrinterList(int DeliveryMethodID, int WorkStationID, string strDealerCode) {
            // The positional order of the two ints matters: passing WorkStationID where
            // DeliveryMethodID belongs compiles without warning and sends swapped values.
            object[] results = this.Invoke("DeliveryMethodWithLabelPrinterList", new object[] {
                        DeliveryMethodID,
                        WorkStationID,
                        strDealerCode});
            // The DataSet at index 0 is the operation's result; it is null when the response has
            // no result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void DeliveryMethodWithLabelPrinterListAsync(int DeliveryMethodID, int WorkStationID, string strDealerCode) {
            this.DeliveryMethodWithLabelPrinterListAsync(DeliveryMethodID, WorkStationID, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState lets concurrent calls of this operation be distinguished in the shared
        /// event.
        /// </summary>
        public void DeliveryMethodWithLabelPrinterListAsync(int DeliveryMethodID, int WorkStationID, string strDealerCode, object userState) {
            // The callback is created once and then reused.
            if ((this.DeliveryMethodWithLabelPrinterListOperationCompleted == null)) {
                this.DeliveryMethodWithLabelPrinterListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryMethodWithLabelPrinterListOperationCompleted);
            }
            // Starts the request and returns immediately.
            this.InvokeAsync("DeliveryMethodWithLabelPrinterList", new object[] {
                        DeliveryMethodID,
                        WorkStationID,
                        strDealerCode}, this.DeliveryMethodWithLabelPrinterListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards a finished DeliveryMethodWithLabelPrinterList call to its event.
        /// </summary>
        private void OnDeliveryMethodWithLabelPrinterListOperationCompleted(object arg) {
            // Skips raising the event when no handler is attached, so the result is dropped.
            if ((this.DeliveryMethodWithLabelPrinterListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliveryMethodWithLabelPrinterListCompleted(this, new DeliveryMethodWithLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name keeps this exact spelling in the SOAPAction and in the wrapper
        /// element. The proxy name, the Invoke string and the attribute must all agree with one
        /// another.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsListForSaleFullfiment", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeliveryMethodsListForSaleFullfiment(int DeliveryMethodID, int SupplierID, string strDealerCode) {
            // The name string is spelled exactly like the C# method, because Invoke matches on it
            // to find the SOAP metadata.
            object[] results = this.Invoke("DeliveryMethodsListForSaleFullfiment", new object[] {
                        DeliveryMethodID,
                        SupplierID,
                        strDealerCode});
            // Returns the deserialized DataSet from index 0, or null if the response holds no
            // result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DeliveryMethodsListForSaleFullfimentAsync(int DeliveryMethodID, int SupplierID, string strDealerCode) {
            this.DeliveryMethodsListForSaleFullfimentAsync(DeliveryMethodID, SupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same async pattern as the other operations, with its own callback field and Completed
        /// event.
        /// </summary>
        public void DeliveryMethodsListForSaleFullfimentAsync(int DeliveryMethodID, int SupplierID, string strDealerCode, object userState) {
            // The callback is built on first use.
            if ((this.DeliveryMethodsListForSaleFullfimentOperationCompleted == null)) {
                this.DeliveryMethodsListForSaleFullfimentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryMethodsListForSaleFullfimentOperationCompleted);
            }
            // The three arguments go out in signature order: DeliveryMethodID, SupplierID,
            // strDealerCode.
            this.InvokeAsync("DeliveryMethodsListForSaleFullfiment", new object[] {
                        DeliveryMethodID,
                        SupplierID,
                        strDealerCode}, this.DeliveryMethodsListForSaleFullfimentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DeliveryMethodsListForSaleFullfiment.
        /// </summary>
        private void OnDeliveryMethodsListForSaleFullfimentOperationCompleted(object arg) {
            // The outcome is discarded when nobody subscribes.
            if ((this.DeliveryMethodsListForSaleFullfimentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliveryMethodsListForSaleFullfimentCompleted(this, new DeliveryMethodsListForSaleFullfimentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet as a parameter; the XmlSerializer writes it through the DataSet's
        /// own IXmlSerializable support inside the ds element, then writes strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeliveryMethodsSave(System.Data.DataSet ds, string strDealerCode) {
            // The DataSet is serialized when the request is written, so changes made to ds after
            // this call returns play no part in this request.
            object[] results = this.Invoke("DeliveryMethodsSave", new object[] {
                        ds,
                        strDealerCode});
            // The service answers with a DataSet of its own. It comes from the response message,
            // and a null result element gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload for saving.
        /// </summary>
        public void DeliveryMethodsSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            this.DeliveryMethodsSaveAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// The ds passed here is serialized only once the request is written, so the caller should
        /// not change it until the Completed event fires.
        /// </summary>
        public void DeliveryMethodsSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // The callback is created lazily and kept.
            if ((this.DeliveryMethodsSaveOperationCompleted == null)) {
                this.DeliveryMethodsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryMethodsSaveOperationCompleted);
            }
            // Starts the save request without waiting for the response.
            this.InvokeAsync("DeliveryMethodsSave", new object[] {
                        ds,
                        strDealerCode}, this.DeliveryMethodsSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DeliveryMethodsSave; errors from the service arrive in Error
        /// instead of being thrown.
        /// </summary>
        private void OnDeliveryMethodsSaveOperationCompleted(object arg) {
            // An unsubscribed event means a failed save goes unnoticed.
            if ((this.DeliveryMethodsSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliveryMethodsSaveCompleted(this, new DeliveryMethodsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Three request elements: iEmployeeID, StockSiteID and strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ManagerList(int iEmployeeID, int StockSiteID, string strDealerCode) {
            // Arguments in signature order; the name string must match the method name.
            object[] results = this.Invoke("ManagerList", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        strDealerCode});
            // Return value at index 0, or null if the response has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ManagerListAsync(int iEmployeeID, int StockSiteID, string strDealerCode) {
            this.ManagerListAsync(iEmployeeID, StockSiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState travels back in the event args so each result can be matched to its call.
        /// </summary>
        public void ManagerListAsync(int iEmployeeID, int StockSiteID, string strDealerCode, object userState) {
            // One callback per proxy, created on the first async ManagerList call.
            if ((this.ManagerListOperationCompleted == null)) {
                this.ManagerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManagerListOperationCompleted);
            }
            // Non-blocking request.
            this.InvokeAsync("ManagerList", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        strDealerCode}, this.ManagerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ManagerList.
        /// </summary>
        private void OnManagerListOperationCompleted(object arg) {
            // Without a subscriber the result is dropped.
            if ((this.ManagerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ManagerListCompleted(this, new ManagerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Like ManagerList, with iCompanyDepartmentFunctionID added as a third element before
        /// strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerListForEffectedStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ManagerListForEffectedStatus(int iEmployeeID, int StockSiteID, int iCompanyDepartmentFunctionID, string strDealerCode) {
            // The four arguments keep signature order; the three adjacent ints swap silently if a
            // caller mixes them up.
            object[] results = this.Invoke("ManagerListForEffectedStatus", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        iCompanyDepartmentFunctionID,
                        strDealerCode});
            // Casts the single return value, which is null if absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ManagerListForEffectedStatusAsync(int iEmployeeID, int StockSiteID, int iCompanyDepartmentFunctionID, string strDealerCode) {
            this.ManagerListForEffectedStatusAsync(iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form; the result arrives through ManagerListForEffectedStatusCompleted.
        /// </summary>
        public void ManagerListForEffectedStatusAsync(int iEmployeeID, int StockSiteID, int iCompanyDepartmentFunctionID, string strDealerCode, object userState) {
            // The callback is created once and reused.
            if ((this.ManagerListForEffectedStatusOperationCompleted == null)) {
                this.ManagerListForEffectedStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManagerListForEffectedStatusOperationCompleted);
            }
            // Starts the call and returns at once.
            this.InvokeAsync("ManagerListForEffectedStatus", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        iCompanyDepartmentFunctionID,
                        strDealerCode}, this.ManagerListForEffectedStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion data to the operation's event.
        /// </summary>
        private void OnManagerListForEffectedStatusOperationCompleted(object arg) {
            // No handler means the outcome is lost.
            if ((this.ManagerListForEffectedStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ManagerListForEffectedStatusCompleted(this, new ManagerListForEffectedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The result is typed as base64Binary, so the text of the response element is
        /// base64-decoded into a byte array instead of being read as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerLookUpList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ManagerLookUpList(string strDealerCode) {
            // The only argument is the dealer code, wrapped in one element.
            object[] results = this.Invoke("ManagerLookUpList", new object[] {
                        strDealerCode});
            // The decoded bytes come back as-is. Turning them into anything usable is left to the
            // caller, and a missing element yields null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ManagerLookUpListAsync(string strDealerCode) {
            this.ManagerLookUpListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// The async result is the same byte array, available through the event args.
        /// </summary>
        public void ManagerLookUpListAsync(string strDealerCode, object userState) {
            // Lazy one-time callback creation.
            if ((this.ManagerLookUpListOperationCompleted == null)) {
                this.ManagerLookUpListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManagerLookUpListOperationCompleted);
            }
            // Starts the request without blocking.
            this.InvokeAsync("ManagerLookUpList", new object[] {
                        strDealerCode}, this.ManagerLookUpListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ManagerLookUpList.
        /// </summary>
        private void OnManagerLookUpListOperationCompleted(object arg) {
            // Drops the result when the event has no subscriber.
            if ((this.ManagerLookUpListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ManagerLookUpListCompleted(this, new ManagerLookUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a string array, which is serialized as a sequence of string elements inside
        /// strLoadLookupList, and returns an untyped object array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerListManagerLookUpListLoadLookupListSite", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object[] ManagerListManagerLookUpListLoadLookupListSite(int iEmployeeID, int StockSiteID, string[] strLoadLookupList, string strDealerCode) {
            // The array argument is passed as one entry, not spread out, so the service receives
            // four parameters in signature order.
            object[] results = this.Invoke("ManagerListManagerLookUpListLoadLookupListSite", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        strLoadLookupList,
                        strDealerCode});
            // The return value is itself an array, cast from index 0. Its elements keep whatever
            // types the XmlSerializer produced, so callers must test each one before casting.
            return ((object[])(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ManagerListManagerLookUpListLoadLookupListSiteAsync(int iEmployeeID, int StockSiteID, string[] strLoadLookupList, string strDealerCode) {
            this.ManagerListManagerLookUpListLoadLookupListSiteAsync(iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form with the same four arguments and a userState.
        /// </summary>
        public void ManagerListManagerLookUpListLoadLookupListSiteAsync(int iEmployeeID, int StockSiteID, string[] strLoadLookupList, string strDealerCode, object userState) {
            // The callback is built on first use.
            if ((this.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted == null)) {
                this.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManagerListManagerLookUpListLoadLookupListSiteOperationCompleted);
            }
            // Non-blocking call with the string array passed as a single argument.
            this.InvokeAsync("ManagerListManagerLookUpListLoadLookupListSite", new object[] {
                        iEmployeeID,
                        StockSiteID,
                        strLoadLookupList,
                        strDealerCode}, this.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ManagerListManagerLookUpListLoadLookupListSite.
        /// </summary>
        private void OnManagerListManagerLookUpListLoadLookupListSiteOperationCompleted(object arg) {
            // With no subscriber the returned array is discarded.
            if ((this.ManagerListManagerLookUpListLoadLookupListSiteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ManagerListManagerLookUpListLoadLookupListSiteCompleted(this, new ManagerListManagerLookUpListLoadLookupListSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The C# method is named LatestDealList, but the wire operation, the request wrapper and
        /// the SOAPAction all use LatestDealList01, and the response wrapper is
        /// LatestDealList01Response. The attribute alone maps one name to the other.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList01", RequestElementName="LatestDealList01", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="LatestDealList01Response", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("LatestDealList01Result")]
        public System.Data.DataSet LatestDealList(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals) {
            // Invoke takes the C# name, not LatestDealList01, because it looks up this method's
            // attributes by that name. All twelve arguments follow signature order, and the five
            // bools are positional, so swapping two of them compiles silently.
            object[] results = this.Invoke("LatestDealList", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        FreeDeals});
            // Returns the DataSet read from the LatestDealList01Result element named by the return
            // attribute, or null if that element is absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all twelve arguments with a null userState.
        /// </summary>
        public void LatestDealListAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals) {
            this.LatestDealListAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, null);
        }
        
        /// <summary>
        /// Same twelve arguments plus a userState that comes back in the event args.
        /// </summary>
        public void LatestDealListAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, int iSupplierID, bool AllownonStaffCommission, bool FreeDeals, object userState) {
            // One callback per proxy, created lazily.
            if ((this.LatestDealListOperationCompleted == null)) {
                this.LatestDealListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealListOperationCompleted);
            }
            // The C# name is used here too; the attribute still supplies the LatestDealList01 wire
            // names.
            this.InvokeAsync("LatestDealList", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        iSupplierID,
                        AllownonStaffCommission,
                        FreeDeals}, this.LatestDealListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for LatestDealList.
        /// </summary>
        private void OnLatestDealListOperationCompleted(object arg) {
            // The result is dropped when no handler is attached.
            if ((this.LatestDealListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LatestDealListCompleted(this, new LatestDealListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Nine parameters, similar to LatestDealList but without fromSetUp,
        /// AllownonStaffCommission and FreeDeals. Here iSupplierID comes last, after
        /// UseDealerPriceToCost.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealListForSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LatestDealListForSupplier(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, int iSupplierID) {
            // Arguments are sent in the order listed, which must stay identical to the signature.
            object[] results = this.Invoke("LatestDealListForSupplier", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        iSupplierID});
            // The DataSet result is taken from index 0; it is null if the response has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void LatestDealListForSupplierAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, int iSupplierID) {
            this.LatestDealListForSupplierAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID, null);
        }
        
        /// <summary>
        /// Async form with the same nine arguments.
        /// </summary>
        public void LatestDealListForSupplierAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, int iSupplierID, object userState) {
            // The callback is created once.
            if ((this.LatestDealListForSupplierOperationCompleted == null)) {
                this.LatestDealListForSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestDealListForSupplierOperationCompleted);
            }
            // Starts the request without waiting.
            this.InvokeAsync("LatestDealListForSupplier", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        iSupplierID}, this.LatestDealListForSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for LatestDealListForSupplier.
        /// </summary>
        private void OnLatestDealListForSupplierOperationCompleted(object arg) {
            // No subscriber means the outcome is lost.
            if ((this.LatestDealListForSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LatestDealListForSupplierCompleted(this, new LatestDealListForSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Ten parameters: the LatestDealList set without iSupplierID and AllownonStaffCommission,
        /// keeping fromSetUp and FreeDeals in that order at the end.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealDetail(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, bool FreeDeals) {
            // Positional order matters for the four trailing bools: Active, UseDealerPriceToCost,
            // fromSetUp, FreeDeals.
            object[] results = this.Invoke("DealDetail", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        FreeDeals});
            // Returns the DataSet at index 0, or null when it is missing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DealDetailAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, bool FreeDeals) {
            this.DealDetailAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals, null);
        }
        
        /// <summary>
        /// Async form; the result arrives through DealDetailCompleted.
        /// </summary>
        public void DealDetailAsync(string strDealerCode, int DealID, int NetworkID, int ChannelID, int DealChannelID, string ChannelIDList, bool Active, bool UseDealerPriceToCost, bool fromSetUp, bool FreeDeals, object userState) {
            // The callback is built on first use.
            if ((this.DealDetailOperationCompleted == null)) {
                this.DealDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealDetailOperationCompleted);
            }
            // Non-blocking request with the ten arguments in order.
            this.InvokeAsync("DealDetail", new object[] {
                        strDealerCode,
                        DealID,
                        NetworkID,
                        ChannelID,
                        DealChannelID,
                        ChannelIDList,
                        Active,
                        UseDealerPriceToCost,
                        fromSetUp,
                        FreeDeals}, this.DealDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DealDetail.
        /// </summary>
        private void OnDealDetailOperationCompleted(object arg) {
            // Without a subscriber the result is discarded.
            if ((this.DealDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealDetailCompleted(this, new DealDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two request elements: strDealerCode first, then DealID. This is the reverse of the
        /// delivery operations, which put the code last.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealList(string strDealerCode, int DealID) {
            // The dealer code leads the argument array here, matching the signature.
            object[] results = this.Invoke("DealList", new object[] {
                        strDealerCode,
                        DealID});
            // Returns the DataSet at index 0, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void DealListAsync(string strDealerCode, int DealID) {
            this.DealListAsync(strDealerCode, DealID, null);
        }
        
        /// <summary>
        /// The userState identifies the call in the DealListCompleted event.
        /// </summary>
        public void DealListAsync(string strDealerCode, int DealID, object userState) {
            // The callback is created lazily and then reused.
            if ((this.DealListOperationCompleted == null)) {
                this.DealListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealListOperationCompleted);
            }
            // Starts the call without blocking.
            this.InvokeAsync("DealList", new object[] {
                        strDealerCode,
                        DealID}, this.DealListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DealList.
        /// </summary>
        private void OnDealListOperationCompleted(object arg) {
            // The outcome is dropped when nobody listens.
            if ((this.DealListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealListCompleted(this, new DealListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two request elements, strDealerCode then DealItemID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealItemList(string strDealerCode, int DealItemID) {
            // Arguments in signature order, with the dealer code first.
            object[] results = this.Invoke("DealItemList", new object[] {
                        strDealerCode,
                        DealItemID});
            // Casts the returned DataSet, which may be null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DealItemListAsync(string strDealerCode, int DealItemID) {
            this.DealItemListAsync(strDealerCode, DealItemID, null);
        }
        
        /// <summary>
        /// Async form returning through DealItemListCompleted.
        /// </summary>
        public void DealItemListAsync(string strDealerCode, int DealItemID, object userState) {
            // The callback is built once per proxy.
            if ((this.DealItemListOperationCompleted == null)) {
                this.DealItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealItemListOperationCompleted);
            }
            // Non-blocking request.
            this.InvokeAsync("DealItemList", new object[] {
                        strDealerCode,
                        DealItemID}, this.DealItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DealItemList.
        /// </summary>
        private void OnDealItemListOperationCompleted(object arg) {
            // No subscriber means the result is lost.
            if ((this.DealItemListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealItemListCompleted(this, new DealItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two request elements, strDealerCode then DealChannelID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealChannelList(string strDealerCode, int DealChannelID) {
            // The dealer code comes first, as in the signature; the name string matches the method
            // name.
            object[] results = this.Invoke("DealChannelList", new object[] {
                        strDealerCode,
                        DealChannelID});
            // Returns the DataSet from index 0, or null if the response holds none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DealChannelListAsync(string strDealerCode, int DealChannelID) {
            this.DealChannelListAsync(strDealerCode, DealChannelID, null);
        }
        
        /// <summary>
        /// The userState comes back with the completion so concurrent DealChannelList calls can be
        /// told apart.
        /// </summary>
        public void DealChannelListAsync(string strDealerCode, int DealChannelID, object userState) {
            // Creates the completion callback on the first async call and keeps it for later ones.
            if ((this.DealChannelListOperationCompleted == null)) {
                this.DealChannelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealChannelListOperationCompleted);
            }
            // Starts the request and returns at once; the result is delivered through the stored
            // callback.
            this.InvokeAsync("DealChannelList", new object[] {
                        strDealerCode,
                        DealChannelID}, this.DealChannelListOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
