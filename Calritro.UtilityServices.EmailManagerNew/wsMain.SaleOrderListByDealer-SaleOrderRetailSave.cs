/*
 * Client-side SOAP proxy methods that call sale-order list, save and update operations on a remote
 * web service, each in a blocking form and an event-based form. A blocking method packs its
 * arguments, in parameter order, into an object array and passes it to the inherited Invoke, which
 * sends them as document/literal wrapped XML. It then casts the first decoded result to the
 * declared return type. An async call lazily creates one SendOrPostCallback per operation and
 * passes it to InvokeAsync along with the caller's state. When the response arrives, that callback
 * wraps the raw InvokeCompletedEventArgs in an operation-specific args object and raises the
 * matching Completed event. A handler must be attached to that event before the response arrives,
 * because a completion with no subscriber is dropped.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached completion delegate for SaleOrderListByDealer. It stays null until the first
        /// async call creates it, and every later call reuses the same instance instead of
        /// allocating a new one.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderListByDealerOperationCompleted;
        
        /// <summary>
        /// Set on the first SaleOrderDetailListAsync call and reused afterwards. Keeping one field
        /// per operation makes each completion reach its own handler and event.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderDetailListOperationCompleted;
        
        /// <summary>
        /// Completion delegate for the lookup by existing detail id, created lazily like the
        /// others.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderItemListOperationCompleted;
        
        /// <summary>
        /// Completion delegate for the layaway list, built once and bound to this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderLayawayListOperationCompleted;
        
        /// <summary>
        /// Completion delegate for the byte-array save, kept apart from the DataSet save's delegate
        /// because each raises a different event.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSaveByteOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderSaveOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderSaveWithWorkstationOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderSaveWithTransactionOperationCompleted;
        
        /// <summary>
        /// The two dealer-return save operations each have their own delegate, since they return
        /// through different events even though both yield byte arrays.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerReturnSaleOrderSaveWithTransactionOperationCompleted;
        
        private System.Threading.SendOrPostCallback DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdatePOReferenceOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderItemUpdateOperationCompleted;
        
        /// <summary>
        /// Completion delegate for the retail save, the operation with the longest parameter list
        /// in this class.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderRetailSaveOperationCompleted;
        
        /// <summary>
        /// The action string and request/response namespaces must match the service description
        /// exactly. With Literal use and Wrapped style, the arguments become child elements of one
        /// wrapper element named after the operation, and each element is named after its C#
        /// parameter. Renaming a parameter here therefore changes the XML that is sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderListByDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderListByDealer(int iSaleOrderID, int iDealerID, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode) {
            // Invoke looks up this method's SOAP metadata by the name string, so the string must
            // stay equal to the method name. Values are matched to parameters by position, so the
            // array order must follow the signature. A fault returned by the server surfaces from
            // this call as a SoapException.
            object[] results = this.Invoke("SaleOrderListByDealer", new object[] {
                        iSaleOrderID,
                        iDealerID,
                        StartDate,
                        EndDate,
                        strDealerCode});
            // The first result is the returned DataSet. A reference cast passes a null result
            // through unchanged instead of throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that starts the call with a null user state. The completion handler
        /// then sees a null UserState and cannot tell this call apart from other calls started
        /// without a state.
        /// </summary>
        public void SaleOrderListByDealerAsync(int iSaleOrderID, int iDealerID, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode) {
            // Forwards every argument unchanged, so both overloads share one implementation and
            // one callback.
            this.SaleOrderListByDealerAsync(iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns immediately, and the response arrives later through
        /// SaleOrderListByDealerCompleted. userState comes back unchanged in the event args, which
        /// lets one handler distinguish calls that overlap.
        /// </summary>
        public void SaleOrderListByDealerAsync(int iSaleOrderID, int iDealerID, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode, object userState) {
            // The null check makes the delegate creation happen only once per proxy instance.
            if ((this.SaleOrderListByDealerOperationCompleted == null)) {
                // The delegate is bound to this instance's completion method, so the event is
                // raised on the same proxy that started the call.
                this.SaleOrderListByDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderListByDealerOperationCompleted);
            }
            // InvokeAsync sends the request in the background. It posts the callback through the
            // synchronization context captured when the operation is created, so in a UI
            // application the event fires on the thread that started the call. The argument order
            // here must match the blocking call's order.
            this.InvokeAsync("SaleOrderListByDealer", new object[] {
                        iSaleOrderID,
                        iDealerID,
                        StartDate,
                        EndDate,
                        strDealerCode}, this.SaleOrderListByDealerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each completed async call. arg carries the outcome of the request:
        /// results, error, cancellation flag and user state.
        /// </summary>
        private void OnSaleOrderListByDealerOperationCompleted(object arg) {
            // If nothing is subscribed when the response arrives, the result, any error and the
            // cancellation status are all discarded without notice.
            if ((this.SaleOrderListByDealerCompleted != null)) {
                // InvokeAsync hands this callback an InvokeCompletedEventArgs, which is why the
                // object parameter can be cast directly.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The four pieces of the outcome are copied into the typed args, and the event is
                // raised with this proxy as the sender.
                this.SaleOrderListByDealerCompleted(this, new SaleOrderListByDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same binding settings as the other operations. Only the action string and the wrapper
        /// element name differ.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDetailList(int iSaleOrderID, string strDealerCode) {
            // Two arguments, the order id and the dealer code, sent as elements in that order.
            object[] results = this.Invoke("SaleOrderDetailList", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // The DataSet is decoded from the response body before this cast runs, so the caller
            // receives a fresh object that is not shared with the proxy.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderDetailListAsync(int iSaleOrderID, string strDealerCode) {
            // The null state passes through to the five-argument overload.
            this.SaleOrderDetailListAsync(iSaleOrderID, strDealerCode, null);
        }
        
        public void SaleOrderDetailListAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // Lazy creation keeps a proxy that never calls this operation asynchronously from ever
            // allocating its delegate.
            if ((this.SaleOrderDetailListOperationCompleted == null)) {
                this.SaleOrderDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDetailListOperationCompleted);
            }
            // Starts the request and returns without waiting. Its outcome is reported only through
            // SaleOrderDetailListCompleted.
            this.InvokeAsync("SaleOrderDetailList", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleOrderDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Translates the generic completion into the detail-list event.
        /// </summary>
        private void OnSaleOrderDetailListOperationCompleted(object arg) {
            // With no handler attached, a failed request goes unreported.
            if ((this.SaleOrderDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed through as received, so handlers should check
                // them before reading any result.
                this.SaleOrderDetailListCompleted(this, new SaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action string carries the operation name exactly as the service publishes it,
        /// abbreviations included.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemViaExSaleOrderDtlIDList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderItemViaExSaleOrderDtlIDList(int iSaleOrderID, int ExistingSaleOrderDetailID, string strDealerCode) {
            // Three arguments are sent: the order id, the existing detail id, and the dealer code.
            // Swapping the two integer ids here would send each under the other's element name
            // without any error.
            object[] results = this.Invoke("SaleOrderItemViaExSaleOrderDtlIDList", new object[] {
                        iSaleOrderID,
                        ExistingSaleOrderDetailID,
                        strDealerCode});
            // The result is cast exactly like the other list operations.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderItemViaExSaleOrderDtlIDListAsync(int iSaleOrderID, int ExistingSaleOrderDetailID, string strDealerCode) {
            // Forwards to the overload that takes a state, passing null.
            this.SaleOrderItemViaExSaleOrderDtlIDListAsync(iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode, null);
        }
        
        public void SaleOrderItemViaExSaleOrderDtlIDListAsync(int iSaleOrderID, int ExistingSaleOrderDetailID, string strDealerCode, object userState) {
            // Created once, reused by every later call on this proxy.
            if ((this.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted == null)) {
                this.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderItemViaExSaleOrderDtlIDListOperationCompleted);
            }
            // The argument order here must stay identical to the blocking call's order.
            this.InvokeAsync("SaleOrderItemViaExSaleOrderDtlIDList", new object[] {
                        iSaleOrderID,
                        ExistingSaleOrderDetailID,
                        strDealerCode}, this.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the existing-detail lookup.
        /// </summary>
        private void OnSaleOrderItemViaExSaleOrderDtlIDListOperationCompleted(object arg) {
            if ((this.SaleOrderItemViaExSaleOrderDtlIDListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the operation-specific args and raises
                // SaleOrderItemViaExSaleOrderDtlIDListCompleted.
                this.SaleOrderItemViaExSaleOrderDtlIDListCompleted(this, new SaleOrderItemViaExSaleOrderDtlIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same shape as SaleOrderDetailList but a separate operation, so it has its own action
        /// string and wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderItemList(int iSaleOrderID, string strDealerCode) {
            // Sends the order id and dealer code.
            object[] results = this.Invoke("SaleOrderItemList", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // Cast to DataSet. A null result passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderItemListAsync(int iSaleOrderID, string strDealerCode) {
            // Null user state.
            this.SaleOrderItemListAsync(iSaleOrderID, strDealerCode, null);
        }
        
        public void SaleOrderItemListAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // Creates and caches the delegate on first use.
            if ((this.SaleOrderItemListOperationCompleted == null)) {
                this.SaleOrderItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderItemListOperationCompleted);
            }
            // Background request whose outcome comes back through SaleOrderItemListCompleted.
            this.InvokeAsync("SaleOrderItemList", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleOrderItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the generic outcome into the item-list event.
        /// </summary>
        private void OnSaleOrderItemListOperationCompleted(object arg) {
            if ((this.SaleOrderItemListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raised only when a handler is attached at completion time.
                this.SaleOrderItemListCompleted(this, new SaleOrderItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Layaway listing is addressed by site id instead of order id.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderLayawayList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderLayawayList(int SiteID, string strDealerCode) {
            // The site id goes first, then the dealer code, matching the parameter order.
            object[] results = this.Invoke("SaleOrderLayawayList", new object[] {
                        SiteID,
                        strDealerCode});
            // The returned DataSet holds whatever tables the service sends back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderLayawayListAsync(int SiteID, string strDealerCode) {
            // Starts the async call without a caller state.
            this.SaleOrderLayawayListAsync(SiteID, strDealerCode, null);
        }
        
        public void SaleOrderLayawayListAsync(int SiteID, string strDealerCode, object userState) {
            // Creates the callback once per proxy.
            if ((this.SaleOrderLayawayListOperationCompleted == null)) {
                this.SaleOrderLayawayListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderLayawayListOperationCompleted);
            }
            // Sends the site id and dealer code in the background.
            this.InvokeAsync("SaleOrderLayawayList", new object[] {
                        SiteID,
                        strDealerCode}, this.SaleOrderLayawayListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the layaway list.
        /// </summary>
        private void OnSaleOrderLayawayListOperationCompleted(object arg) {
            if ((this.SaleOrderLayawayListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome for SaleOrderLayawayListCompleted.
                this.SaleOrderLayawayListCompleted(this, new SaleOrderLayawayListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The byte-array parameter is marked as base64Binary, so its bytes are sent as base64
        /// text. For example, 3 bytes become 4 characters and 10 bytes become 16, since every
        /// started group of 3 bytes produces 4 characters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsChangesByt, int SiteID, bool bCalculateStaffCommission, string strDealerCode) {
            // Four arguments are sent: the raw bytes, the site id, the commission flag and the
            // dealer code, in signature order.
            object[] results = this.Invoke("SaleOrderSaveByte", new object[] {
                        dsChangesByt,
                        SiteID,
                        bCalculateStaffCommission,
                        strDealerCode});
            // Although the input is raw bytes, the reply is decoded as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderSaveByteAsync(byte[] dsChangesByt, int SiteID, bool bCalculateStaffCommission, string strDealerCode) {
            // Null state passes through to the full overload.
            this.SaleOrderSaveByteAsync(dsChangesByt, SiteID, bCalculateStaffCommission, strDealerCode, null);
        }
        
        public void SaleOrderSaveByteAsync(byte[] dsChangesByt, int SiteID, bool bCalculateStaffCommission, string strDealerCode, object userState) {
            // The delegate is cached after the first call.
            if ((this.SaleOrderSaveByteOperationCompleted == null)) {
                this.SaleOrderSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSaveByteOperationCompleted);
            }
            // The byte array is encoded to base64 when the request is written, not at this call.
            this.InvokeAsync("SaleOrderSaveByte", new object[] {
                        dsChangesByt,
                        SiteID,
                        bCalculateStaffCommission,
                        strDealerCode}, this.SaleOrderSaveByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the byte-array save.
        /// </summary>
        private void OnSaleOrderSaveByteOperationCompleted(object arg) {
            if ((this.SaleOrderSaveByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderSaveByteCompleted with the outcome and the caller's state.
                this.SaleOrderSaveByteCompleted(this, new SaleOrderSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// DataSet form of the save, identical to SaleOrderSaveByte except for the first
        /// parameter's type.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSave(System.Data.DataSet dsChanges, int SiteID, bool bCalculateStaffCommission, string strDealerCode) {
            // A DataSet argument is written with its schema and as a DiffGram. As a result, the
            // row states and original values of changed rows travel with the request.
            object[] results = this.Invoke("SaleOrderSave", new object[] {
                        dsChanges,
                        SiteID,
                        bCalculateStaffCommission,
                        strDealerCode});
            // The service's reply is returned as a separate DataSet. The caller's dsChanges
            // instance is not updated by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderSaveAsync(System.Data.DataSet dsChanges, int SiteID, bool bCalculateStaffCommission, string strDealerCode) {
            // No caller state.
            this.SaleOrderSaveAsync(dsChanges, SiteID, bCalculateStaffCommission, strDealerCode, null);
        }
        
        public void SaleOrderSaveAsync(System.Data.DataSet dsChanges, int SiteID, bool bCalculateStaffCommission, string strDealerCode, object userState) {
            // Lazy one-time delegate creation.
            if ((this.SaleOrderSaveOperationCompleted == null)) {
                this.SaleOrderSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSaveOperationCompleted);
            }
            // Same four values as the blocking save, in the same order.
            this.InvokeAsync("SaleOrderSave", new object[] {
                        dsChanges,
                        SiteID,
                        bCalculateStaffCommission,
                        strDealerCode}, this.SaleOrderSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the DataSet save.
        /// </summary>
        private void OnSaleOrderSaveOperationCompleted(object arg) {
            if ((this.SaleOrderSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderSaveCompleted with the caller's state.
                this.SaleOrderSaveCompleted(this, new SaleOrderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This save takes a workstation id where SaleOrderSave takes the commission flag, so the
        /// two operations are not interchangeable.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveWithWorkstation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSaveWithWorkstation(System.Data.DataSet dsChanges, int SiteID, int WorkstationID, string strDealerCode) {
            // The workstation id occupies the third slot, matching its position in the signature.
            object[] results = this.Invoke("SaleOrderSaveWithWorkstation", new object[] {
                        dsChanges,
                        SiteID,
                        WorkstationID,
                        strDealerCode});
            // The result is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderSaveWithWorkstationAsync(System.Data.DataSet dsChanges, int SiteID, int WorkstationID, string strDealerCode) {
            // Forwards with a null state.
            this.SaleOrderSaveWithWorkstationAsync(dsChanges, SiteID, WorkstationID, strDealerCode, null);
        }
        
        public void SaleOrderSaveWithWorkstationAsync(System.Data.DataSet dsChanges, int SiteID, int WorkstationID, string strDealerCode, object userState) {
            // Created on first use.
            if ((this.SaleOrderSaveWithWorkstationOperationCompleted == null)) {
                this.SaleOrderSaveWithWorkstationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSaveWithWorkstationOperationCompleted);
            }
            // Background request that completes through SaleOrderSaveWithWorkstationCompleted.
            this.InvokeAsync("SaleOrderSaveWithWorkstation", new object[] {
                        dsChanges,
                        SiteID,
                        WorkstationID,
                        strDealerCode}, this.SaleOrderSaveWithWorkstationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the workstation save.
        /// </summary>
        private void OnSaleOrderSaveWithWorkstationOperationCompleted(object arg) {
            if ((this.SaleOrderSaveWithWorkstationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers receive the error, cancellation flag and user state alongside the
                // results.
                this.SaleOrderSaveWithWorkstationCompleted(this, new SaleOrderSaveWithWorkstationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Three-argument save operation with its own action string.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSaveWithTransaction(System.Data.DataSet dsChanges, int SiteID, string strDealerCode) {
            // Sends the changes, site id and dealer code.
            object[] results = this.Invoke("SaleOrderSaveWithTransaction", new object[] {
                        dsChanges,
                        SiteID,
                        strDealerCode});
            // The returned DataSet is decoded from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderSaveWithTransactionAsync(System.Data.DataSet dsChanges, int SiteID, string strDealerCode) {
            // Null user state.
            this.SaleOrderSaveWithTransactionAsync(dsChanges, SiteID, strDealerCode, null);
        }
        
        public void SaleOrderSaveWithTransactionAsync(System.Data.DataSet dsChanges, int SiteID, string strDealerCode, object userState) {
            // One delegate per proxy for this operation.
            if ((this.SaleOrderSaveWithTransactionOperationCompleted == null)) {
                this.SaleOrderSaveWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSaveWithTransactionOperationCompleted);
            }
            // Same three values as the blocking form.
            this.InvokeAsync("SaleOrderSaveWithTransaction", new object[] {
                        dsChanges,
                        SiteID,
                        strDealerCode}, this.SaleOrderSaveWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the transactional save.
        /// </summary>
        private void OnSaleOrderSaveWithTransactionOperationCompleted(object arg) {
            if ((this.SaleOrderSaveWithTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderSaveWithTransactionCompleted.
                this.SaleOrderSaveWithTransactionCompleted(this, new SaleOrderSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return value is marked as base64Binary, so the response element's base64 text is
        /// decoded into a byte array. The request still sends the changes as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSaleOrderSaveWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerReturnSaleOrderSaveWithTransaction(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode) {
            // Seven arguments in signature order. The three integers and two booleans are each
            // positional, so reordering them here without changing the signature would send values
            // under the wrong element names.
            object[] results = this.Invoke("DealerReturnSaleOrderSaveWithTransaction", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        CompleteOrder,
                        GetInvoiceData,
                        WorkstationID,
                        strDealerCode});
            // The first result is the decoded byte array. Its contents are returned as received,
            // without interpretation.
            return ((byte[])(results[0]));
        }
        
        public void DealerReturnSaleOrderSaveWithTransactionAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode) {
            // Forwards all seven arguments plus a null state.
            this.DealerReturnSaleOrderSaveWithTransactionAsync(dsChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode, null);
        }
        
        public void DealerReturnSaleOrderSaveWithTransactionAsync(System.Data.DataSet dsChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode, object userState) {
            // Lazily created delegate for the dealer-return save.
            if ((this.DealerReturnSaleOrderSaveWithTransactionOperationCompleted == null)) {
                this.DealerReturnSaleOrderSaveWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnSaleOrderSaveWithTransactionOperationCompleted);
            }
            // Same seven values in the same order as the blocking call.
            this.InvokeAsync("DealerReturnSaleOrderSaveWithTransaction", new object[] {
                        dsChanges,
                        SiteID,
                        EmployeeID,
                        CompleteOrder,
                        GetInvoiceData,
                        WorkstationID,
                        strDealerCode}, this.DealerReturnSaleOrderSaveWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the dealer-return save.
        /// </summary>
        private void OnDealerReturnSaleOrderSaveWithTransactionOperationCompleted(object arg) {
            if ((this.DealerReturnSaleOrderSaveWithTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the raw outcome, including any error, to
                // DealerReturnSaleOrderSaveWithTransactionCompleted.
                this.DealerReturnSaleOrderSaveWithTransactionCompleted(this, new DealerReturnSaleOrderSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The two string literals are joined at compile time, so the action ends with the
        /// operation name. Both the input parameter and the return value are base64-encoded byte
        /// arrays.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSaleOrderSaveWithTransactionByte" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerReturnSaleOrderSaveWithTransactionByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsByteChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode) {
            // The bytes go first, followed by the same six values the DataSet variant sends.
            object[] results = this.Invoke("DealerReturnSaleOrderSaveWithTransactionByte", new object[] {
                        dsByteChanges,
                        SiteID,
                        EmployeeID,
                        CompleteOrder,
                        GetInvoiceData,
                        WorkstationID,
                        strDealerCode});
            // The byte array is decoded from the base64 response text.
            return ((byte[])(results[0]));
        }
        
        public void DealerReturnSaleOrderSaveWithTransactionByteAsync(byte[] dsByteChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode) {
            // Null state passes through.
            this.DealerReturnSaleOrderSaveWithTransactionByteAsync(dsByteChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode, null);
        }
        
        public void DealerReturnSaleOrderSaveWithTransactionByteAsync(byte[] dsByteChanges, int SiteID, int EmployeeID, bool CompleteOrder, bool GetInvoiceData, int WorkstationID, string strDealerCode, object userState) {
            // Created once, then reused.
            if ((this.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted == null)) {
                this.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnSaleOrderSaveWithTransactionByteOperationCompleted);
            }
            // The base64 encoding of dsByteChanges happens when the request body is written.
            this.InvokeAsync("DealerReturnSaleOrderSaveWithTransactionByte", new object[] {
                        dsByteChanges,
                        SiteID,
                        EmployeeID,
                        CompleteOrder,
                        GetInvoiceData,
                        WorkstationID,
                        strDealerCode}, this.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the byte-array dealer return.
        /// </summary>
        private void OnDealerReturnSaleOrderSaveWithTransactionByteOperationCompleted(object arg) {
            if ((this.DealerReturnSaleOrderSaveWithTransactionByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DealerReturnSaleOrderSaveWithTransactionByteCompleted.
                this.DealerReturnSaleOrderSaveWithTransactionByteCompleted(this, new DealerReturnSaleOrderSaveWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The only operation here whose reply is a boolean. Its parameters also use different
        /// names from the other methods, and those names become the element names on the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdatePOReference", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool UpdatePOReference(int SaleOrderID, string POReference, int UpdatedEmployeeID, string DealerCode) {
            // Sends the order id, the reference text, the employee id and the dealer code.
            object[] results = this.Invoke("UpdatePOReference", new object[] {
                        SaleOrderID,
                        POReference,
                        UpdatedEmployeeID,
                        DealerCode});
            // Unboxing to bool requires the first result to be a boxed boolean. Unlike the DataSet
            // casts, a null value here would throw a NullReferenceException.
            return ((bool)(results[0]));
        }
        
        public void UpdatePOReferenceAsync(int SaleOrderID, string POReference, int UpdatedEmployeeID, string DealerCode) {
            // Forwards with a null state.
            this.UpdatePOReferenceAsync(SaleOrderID, POReference, UpdatedEmployeeID, DealerCode, null);
        }
        
        public void UpdatePOReferenceAsync(int SaleOrderID, string POReference, int UpdatedEmployeeID, string DealerCode, object userState) {
            // Lazy delegate creation.
            if ((this.UpdatePOReferenceOperationCompleted == null)) {
                this.UpdatePOReferenceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdatePOReferenceOperationCompleted);
            }
            // Four values, ordered as in the blocking call.
            this.InvokeAsync("UpdatePOReference", new object[] {
                        SaleOrderID,
                        POReference,
                        UpdatedEmployeeID,
                        DealerCode}, this.UpdatePOReferenceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the reference update.
        /// </summary>
        private void OnUpdatePOReferenceOperationCompleted(object arg) {
            if ((this.UpdatePOReferenceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises UpdatePOReferenceCompleted with the outcome.
                this.UpdatePOReferenceCompleted(this, new UpdatePOReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Item-level update that takes the same three parameter types as
        /// SaleOrderSaveWithTransaction but calls a different action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderItemUpdate(System.Data.DataSet dsChanges, int SiteID, string strDealerCode) {
            // Sends the changes DataSet, the site id and the dealer code.
            object[] results = this.Invoke("SaleOrderItemUpdate", new object[] {
                        dsChanges,
                        SiteID,
                        strDealerCode});
            // Returns the service's DataSet reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderItemUpdateAsync(System.Data.DataSet dsChanges, int SiteID, string strDealerCode) {
            // Null user state.
            this.SaleOrderItemUpdateAsync(dsChanges, SiteID, strDealerCode, null);
        }
        
        public void SaleOrderItemUpdateAsync(System.Data.DataSet dsChanges, int SiteID, string strDealerCode, object userState) {
            // Created on first use.
            if ((this.SaleOrderItemUpdateOperationCompleted == null)) {
                this.SaleOrderItemUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderItemUpdateOperationCompleted);
            }
            // Same three values as the blocking update.
            this.InvokeAsync("SaleOrderItemUpdate", new object[] {
                        dsChanges,
                        SiteID,
                        strDealerCode}, this.SaleOrderItemUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the item update.
        /// </summary>
        private void OnSaleOrderItemUpdateOperationCompleted(object arg) {
            if ((this.SaleOrderItemUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderItemUpdateCompleted.
                this.SaleOrderItemUpdateCompleted(this, new SaleOrderItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation has the longest parameter list here: two DataSets, four booleans, four
        /// integers and the dealer code. Each is sent as an element named after its parameter.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderRetailSave(System.Data.DataSet dsChanges, System.Data.DataSet dsInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Eleven values listed in signature order. For example, swapping iLoginSiteID and
            // iLoginEmployeeID here would send each under the other's element name, and no error
            // would be raised.
            object[] results = this.Invoke("SaleOrderRetailSave", new object[] {
                        dsChanges,
                        dsInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode});
            // The result is cast to DataSet. A null reply passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaleOrderRetailSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Forwards all eleven arguments plus a null state.
            this.SaleOrderRetailSaveAsync(dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, null);
        }
        
        public void SaleOrderRetailSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, object userState) {
            // One cached delegate per proxy for the retail save.
            if ((this.SaleOrderRetailSaveOperationCompleted == null)) {
                this.SaleOrderRetailSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderRetailSaveOperationCompleted);
            }
            // The eleven-value order here must match both the signature and the blocking call.
            this.InvokeAsync("SaleOrderRetailSave", new object[] {
                        dsChanges,
                        dsInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode}, this.SaleOrderRetailSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion routing for the retail save.
        /// </summary>
        private void OnSaleOrderRetailSaveOperationCompleted(object arg) {
            // When no handler is attached, the outcome of the save is not reported anywhere.
            if ((this.SaleOrderRetailSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleOrderRetailSaveCompleted with this proxy as the sender and the
                // caller's state.
                this.SaleOrderRetailSaveCompleted(this, new SaleOrderRetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
