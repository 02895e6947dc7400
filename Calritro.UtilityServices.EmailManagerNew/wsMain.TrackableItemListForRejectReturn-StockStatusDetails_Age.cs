/*
 * A SOAP client proxy that calls a remote service for inventory lists, trackable item lists,
 * inventory updates and stock status reports, returning DataSets, byte arrays or nothing. Each
 * operation has three parts. A blocking method calls Invoke and casts the first result. An Async
 * pair lazily creates a per-operation SendOrPostCallback field and calls InvokeAsync. A private
 * handler unwraps the base-class completion args into typed args and raises the operation's
 * Completed event. The callback fields and Completed events are per-instance state, shared by
 * every async call of the same operation on this proxy.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion handler for the PO reserved sale orders operation. The base class posts it to
        /// the synchronization context captured when InvokeAsync ran, so subscribers run on that
        /// context without marshaling for themselves.
        /// </summary>
        private void OnTrackableItemListForPOReservedSaleOrders1OperationCompleted(object arg) {
            // With no subscriber, the outcome, including any error, is dropped without notice.
            // Attach the handler before starting the call or the result is lost.
            if ((this.TrackableItemListForPOReservedSaleOrders1Completed != null)) {
                // The base class hands its completion callback an InvokeCompletedEventArgs boxed
                // as object, so the cast restores the Results, Error, Cancelled and UserState it
                // carries.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four values are passed on unchanged. Subscribers get the raw Results array,
                // the error or cancellation flag, and the same userState object the caller gave to
                // the Async method.
                this.TrackableItemListForPOReservedSaleOrders1Completed(this, new TrackableItemListForPOReservedSaleOrders1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document/literal wrapped binding. The first argument becomes the SOAPAction header. The
        /// body is one element named after the operation in the given namespace, with one child
        /// element per parameter, named after that parameter.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForRejectReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForRejectReturn(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode) {
            // Invoke finds this method's binding metadata by the name given, then serializes the
            // array against the parameter list by position. It sends the request and blocks the
            // calling thread until the response or a fault arrives; a SOAP fault surfaces as a
            // SoapException. The array order must match the declared parameter order.
            object[] results = this.Invoke("TrackableItemListForRejectReturn", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        strDealerCode});
            // The response's return value is the first entry of results. A null entry stays null
            // through the cast, while a value of another type throws InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState. The completion event therefore gets no state object to
        /// tell overlapping calls started through this overload apart.
        /// </summary>
        public void TrackableItemListForRejectReturnAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode) {
            // The seven-argument overload does the real work; this one only supplies the missing
            // state.
            this.TrackableItemListForRejectReturnAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call without blocking and returns at once. The result or error only arrives
        /// through TrackableItemListForRejectReturnCompleted.
        /// </summary>
        public void TrackableItemListForRejectReturnAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int SaleOrderDetailID, string strDealerCode, object userState) {
            // The callback delegate is created on first use and kept in the field. Later calls
            // reuse that one delegate rather than allocating a new one each time.
            if ((this.TrackableItemListForRejectReturnOperationCompleted == null)) {
                // The delegate points at the private handler below. That handler is the only place
                // the typed completion event is raised.
                this.TrackableItemListForRejectReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForRejectReturnOperationCompleted);
            }
            // InvokeAsync captures the current synchronization context and sends the same
            // positional array as the blocking call. It then posts the callback to that context
            // with userState attached. A non-null userState must differ from those of calls still
            // in flight, because the base class keys pending calls, and CancelAsync, by it.
            this.InvokeAsync("TrackableItemListForRejectReturn", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        SaleOrderDetailID,
                        strDealerCode}, this.TrackableItemListForRejectReturnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per finished async call of this operation, whether it succeeded, failed or was
        /// cancelled.
        /// </summary>
        private void OnTrackableItemListForRejectReturnOperationCompleted(object arg) {
            // Checked each time, so subscribers added or removed between calls take effect for the
            // next completion.
            if ((this.TrackableItemListForRejectReturnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the same Results array, so the DataSet the blocking method
                // would cast from results[0] is what subscribers receive.
                this.TrackableItemListForRejectReturnCompleted(this, new TrackableItemListForRejectReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same wrapped binding with three parameters. The blocking call holds the calling thread
        /// for the whole network round trip.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryList(int SiteID, int ProductID, string strDealerCode) {
            // Elements go out in the order SiteID, ProductID, strDealerCode, named after these
            // parameters. Renaming a parameter changes the XML element the server receives.
            object[] results = this.Invoke("InventoryList", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode});
            // The DataSet is rebuilt from the response XML, so it is a new object owned by the
            // caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload; passes null userState to the full overload.
        /// </summary>
        public void InventoryListAsync(int SiteID, int ProductID, string strDealerCode) {
            this.InventoryListAsync(SiteID, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns as soon as the request is queued; InventoryListCompleted delivers the outcome.
        /// </summary>
        public void InventoryListAsync(int SiteID, int ProductID, string strDealerCode, object userState) {
            // Lazy creation as in the other Async methods; the field is reused for every
            // InventoryList call on this instance.
            if ((this.InventoryListOperationCompleted == null)) {
                this.InventoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListOperationCompleted);
            }
            // The array here must stay in the same order as the blocking method's, since both are
            // matched against the same parameter list.
            this.InvokeAsync("InventoryList", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode}, this.InventoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base-class args into InventoryListCompletedEventArgs for subscribers.
        /// </summary>
        private void OnInventoryListOperationCompleted(object arg) {
            // No subscriber means the fetched DataSet is discarded.
            if ((this.InventoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListCompleted(this, new InventoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Differs from InventoryList only in the second element, SaleOrderID instead of ProductID,
        /// and in its SOAP action and wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListBySaleOrderID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListBySaleOrderID(int SiteID, int SaleOrderID, string strDealerCode) {
            // SaleOrderID is sent as an int element in second place; the server tells it from a
            // product id only by element name.
            object[] results = this.Invoke("InventoryListBySaleOrderID", new object[] {
                        SiteID,
                        SaleOrderID,
                        strDealerCode});
            // Same cast rule: null passes through, a value of another type throws.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListBySaleOrderIDAsync(int SiteID, int SaleOrderID, string strDealerCode) {
            this.InventoryListBySaleOrderIDAsync(SiteID, SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result reaches InventoryListBySaleOrderIDCompleted.
        /// </summary>
        public void InventoryListBySaleOrderIDAsync(int SiteID, int SaleOrderID, string strDealerCode, object userState) {
            // Created once per instance, then reused by every later call of this operation.
            if ((this.InventoryListBySaleOrderIDOperationCompleted == null)) {
                this.InventoryListBySaleOrderIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListBySaleOrderIDOperationCompleted);
            }
            // The same three values in the same order as the blocking call.
            this.InvokeAsync("InventoryListBySaleOrderID", new object[] {
                        SiteID,
                        SaleOrderID,
                        strDealerCode}, this.InventoryListBySaleOrderIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Re-raises the finished call as the typed InventoryListBySaleOrderID event.
        /// </summary>
        private void OnInventoryListBySaleOrderIDOperationCompleted(object arg) {
            if ((this.InventoryListBySaleOrderIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListBySaleOrderIDCompleted(this, new InventoryListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same parameters as InventoryList. Only the action and wrapper element name
        /// route it to a different server operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListWithAudit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListWithAudit(int SiteID, int ProductID, string strDealerCode) {
            // Parameter names and order match InventoryList, so the request bodies differ only in
            // the wrapper element.
            object[] results = this.Invoke("InventoryListWithAudit", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode});
            // The result is cast from the first response value like the other list calls.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListWithAuditAsync(int SiteID, int ProductID, string strDealerCode) {
            this.InventoryListWithAuditAsync(SiteID, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the call; InventoryListWithAuditCompleted reports the outcome.
        /// </summary>
        public void InventoryListWithAuditAsync(int SiteID, int ProductID, string strDealerCode, object userState) {
            if ((this.InventoryListWithAuditOperationCompleted == null)) {
                this.InventoryListWithAuditOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListWithAuditOperationCompleted);
            }
            // The array order mirrors the blocking method's parameter list.
            this.InvokeAsync("InventoryListWithAudit", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode}, this.InventoryListWithAuditOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the audit list operation.
        /// </summary>
        private void OnInventoryListWithAuditOperationCompleted(object arg) {
            if ((this.InventoryListWithAuditCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListWithAuditCompleted(this, new InventoryListWithAuditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute declares the result element as base64Binary. The server's bytes
        /// travel as base64 text and the serializer decodes them back into a byte array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InventoryListByte(int SiteID, int ProductID, string strDealerCode) {
            // Same three parameters as InventoryList. Only the result format differs: bytes
            // instead of a DataSet.
            object[] results = this.Invoke("InventoryListByte", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode});
            // The decoded bytes are cast from the first result. Nothing here interprets them; the
            // caller decides how to read them.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListByteAsync(int SiteID, int ProductID, string strDealerCode) {
            this.InventoryListByteAsync(SiteID, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; InventoryListByteCompleted delivers the bytes.
        /// </summary>
        public void InventoryListByteAsync(int SiteID, int ProductID, string strDealerCode, object userState) {
            if ((this.InventoryListByteOperationCompleted == null)) {
                this.InventoryListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListByteOperationCompleted);
            }
            // The async request uses the same binding metadata, including the base64 result
            // element, as the blocking call.
            this.InvokeAsync("InventoryListByte", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode}, this.InventoryListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the decoded result in InventoryListByteCompletedEventArgs.
        /// </summary>
        private void OnInventoryListByteOperationCompleted(object arg) {
            if ((this.InventoryListByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListByteCompleted(this, new InventoryListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Adds mintStockTransferID as the third element, between ProductID and strDealerCode. Both
        /// its position in the array and its name matter for the wrapped request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListforSiteDispatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListforSiteDispatch(int SiteID, int ProductID, int mintStockTransferID, string strDealerCode) {
            // Four values in declared order; swapping ProductID and mintStockTransferID would
            // still serialize but send each value under the other's element.
            object[] results = this.Invoke("InventoryListforSiteDispatch", new object[] {
                        SiteID,
                        ProductID,
                        mintStockTransferID,
                        strDealerCode});
            // Cast from the first response value as elsewhere.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListforSiteDispatchAsync(int SiteID, int ProductID, int mintStockTransferID, string strDealerCode) {
            this.InventoryListforSiteDispatchAsync(SiteID, ProductID, mintStockTransferID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the dispatch list call; the outcome arrives through
        /// InventoryListforSiteDispatchCompleted.
        /// </summary>
        public void InventoryListforSiteDispatchAsync(int SiteID, int ProductID, int mintStockTransferID, string strDealerCode, object userState) {
            if ((this.InventoryListforSiteDispatchOperationCompleted == null)) {
                this.InventoryListforSiteDispatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListforSiteDispatchOperationCompleted);
            }
            // Same four-value array as the blocking method.
            this.InvokeAsync("InventoryListforSiteDispatch", new object[] {
                        SiteID,
                        ProductID,
                        mintStockTransferID,
                        strDealerCode}, this.InventoryListforSiteDispatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the site dispatch list.
        /// </summary>
        private void OnInventoryListforSiteDispatchOperationCompleted(object arg) {
            if ((this.InventoryListforSiteDispatchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListforSiteDispatchCompleted(this, new InventoryListforSiteDispatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Mirrors InventoryListByte, but its dealer parameter is named DealerCode, so its request
        /// element is DealerCode rather than strDealerCode. Changing the name changes the element
        /// the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InventoryByteList(int SiteID, int ProductID, string DealerCode) {
            // The third element is serialized under the name DealerCode, taken from this method's
            // parameter.
            object[] results = this.Invoke("InventoryByteList", new object[] {
                        SiteID,
                        ProductID,
                        DealerCode});
            // Base64 element decoded to bytes, as in InventoryListByte.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryByteListAsync(int SiteID, int ProductID, string DealerCode) {
            this.InventoryByteListAsync(SiteID, ProductID, DealerCode, null);
        }
        
        /// <summary>
        /// Queues the call; InventoryByteListCompleted receives the bytes.
        /// </summary>
        public void InventoryByteListAsync(int SiteID, int ProductID, string DealerCode, object userState) {
            if ((this.InventoryByteListOperationCompleted == null)) {
                this.InventoryByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryByteListOperationCompleted);
            }
            // The async array keeps the DealerCode value in third place.
            this.InvokeAsync("InventoryByteList", new object[] {
                        SiteID,
                        ProductID,
                        DealerCode}, this.InventoryByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the byte list operation.
        /// </summary>
        private void OnInventoryByteListOperationCompleted(object arg) {
            if ((this.InventoryByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryByteListCompleted(this, new InventoryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// isActive travels as an int element, not a boolean. Whatever integer the caller passes is
        /// sent unchanged; this proxy applies no range check.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListBySite", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListBySite(int SiteID, int ProductID, int isActive, string strDealerCode) {
            // Order is SiteID, ProductID, isActive, strDealerCode.
            object[] results = this.Invoke("InventoryListBySite", new object[] {
                        SiteID,
                        ProductID,
                        isActive,
                        strDealerCode});
            // Cast from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListBySiteAsync(int SiteID, int ProductID, int isActive, string strDealerCode) {
            this.InventoryListBySiteAsync(SiteID, ProductID, isActive, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the site list call for InventoryListBySiteCompleted.
        /// </summary>
        public void InventoryListBySiteAsync(int SiteID, int ProductID, int isActive, string strDealerCode, object userState) {
            if ((this.InventoryListBySiteOperationCompleted == null)) {
                this.InventoryListBySiteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListBySiteOperationCompleted);
            }
            // Same order as the blocking call, with isActive third.
            this.InvokeAsync("InventoryListBySite", new object[] {
                        SiteID,
                        ProductID,
                        isActive,
                        strDealerCode}, this.InventoryListBySiteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the by-site list.
        /// </summary>
        private void OnInventoryListBySiteOperationCompleted(object arg) {
            if ((this.InventoryListBySiteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListBySiteCompleted(this, new InventoryListBySiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Adds LocationID in third position, ahead of isActive. It is the five-parameter variant
        /// of InventoryListBySite.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByLocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListByLocation(int SiteID, int ProductID, int LocationID, int isActive, string strDealerCode) {
            // Five values in declared order; LocationID and isActive are both ints, so a swap
            // would not be caught at compile time.
            object[] results = this.Invoke("InventoryListByLocation", new object[] {
                        SiteID,
                        ProductID,
                        LocationID,
                        isActive,
                        strDealerCode});
            // Cast from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryListByLocationAsync(int SiteID, int ProductID, int LocationID, int isActive, string strDealerCode) {
            this.InventoryListByLocationAsync(SiteID, ProductID, LocationID, isActive, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the call; the outcome arrives through InventoryListByLocationCompleted.
        /// </summary>
        public void InventoryListByLocationAsync(int SiteID, int ProductID, int LocationID, int isActive, string strDealerCode, object userState) {
            if ((this.InventoryListByLocationOperationCompleted == null)) {
                this.InventoryListByLocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListByLocationOperationCompleted);
            }
            // Array order matches the blocking method exactly.
            this.InvokeAsync("InventoryListByLocation", new object[] {
                        SiteID,
                        ProductID,
                        LocationID,
                        isActive,
                        strDealerCode}, this.InventoryListByLocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the by-location list.
        /// </summary>
        private void OnInventoryListByLocationOperationCompleted(object arg) {
            if ((this.InventoryListByLocationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListByLocationCompleted(this, new InventoryListByLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The request and response element names are set explicitly. On the wire this is the
        /// InventoryAndAuditUpdate operation under that action, even though the method here is
        /// called InventoryUpdate.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAndAuditUpdate", RequestElementName="InventoryAndAuditUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="InventoryAndAuditUpdateResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void InventoryUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // The returned array is ignored because the operation has no return value. The call
            // still blocks until the response arrives and still throws on a fault. The name here
            // is this overload's default message name.
            this.Invoke("InventoryUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void InventoryUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.InventoryUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the update; InventoryUpdateCompleted reports only success, failure or
        /// cancellation.
        /// </summary>
        public void InventoryUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Created once and reused for every later call of this void overload.
            if ((this.InventoryUpdateOperationCompleted == null)) {
                this.InventoryUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryUpdateOperationCompleted);
            }
            // The DataSet is placed in the array by reference and serialized when the request is
            // written.
            this.InvokeAsync("InventoryUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.InventoryUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Uses plain AsyncCompletedEventArgs because there is no result to carry. Subscribers can
        /// inspect only Error, Cancelled and UserState.
        /// </summary>
        private void OnInventoryUpdateOperationCompleted(object arg) {
            if ((this.InventoryUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is not passed on, since this operation returns nothing.
                this.InventoryUpdateCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two methods here share the name InventoryUpdate. MessageName gives this one the distinct
        /// name InventoryUpdate1, which Invoke and InvokeAsync use to find it. Its action and
        /// request element are InventoryUpdate, unlike the void overload above, which goes out as
        /// InventoryAndAuditUpdate.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="InventoryUpdate1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryUpdate", RequestElementName="InventoryUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="InventoryUpdateResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("InventoryUpdateResult")]
        public System.Data.DataSet InventoryUpdate(System.Data.DataSet dsChanges, int SiteID, int ProductID, string strDealerCode) {
            // The name here must be the message name InventoryUpdate1. Passing InventoryUpdate
            // would resolve to the void overload's metadata and send a different request.
            object[] results = this.Invoke("InventoryUpdate1", new object[] {
                        dsChanges,
                        SiteID,
                        ProductID,
                        strDealerCode});
            // Only the returned DataSet holds the server's answer. dsChanges is an input
            // parameter, so the call does not write back into the caller's object.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The Async names carry the 1 suffix so they do not collide with the void overload's Async
        /// methods, event and callback field.
        /// </summary>
        public void InventoryUpdate1Async(System.Data.DataSet dsChanges, int SiteID, int ProductID, string strDealerCode) {
            this.InventoryUpdate1Async(dsChanges, SiteID, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the call; InventoryUpdate1Completed delivers the returned DataSet.
        /// </summary>
        public void InventoryUpdate1Async(System.Data.DataSet dsChanges, int SiteID, int ProductID, string strDealerCode, object userState) {
            // A separate field from InventoryUpdateOperationCompleted, so the two overloads never
            // share a callback.
            if ((this.InventoryUpdate1OperationCompleted == null)) {
                this.InventoryUpdate1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryUpdate1OperationCompleted);
            }
            // Also uses the message name InventoryUpdate1, for the same reason as the blocking
            // call.
            this.InvokeAsync("InventoryUpdate1", new object[] {
                        dsChanges,
                        SiteID,
                        ProductID,
                        strDealerCode}, this.InventoryUpdate1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Unlike the void overload, this handler passes Results on, because this operation returns
        /// a DataSet.
        /// </summary>
        private void OnInventoryUpdate1OperationCompleted(object arg) {
            if ((this.InventoryUpdate1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryUpdate1Completed(this, new InventoryUpdate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eleven parameters in a fixed order, mixing a DateTime, filter ids, two exclusion flags
        /// and the dealer code. bDisplayBreakdown comes after strDealerCode, so new arguments must
        /// go in the exact declared position.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Reordering", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockStatusDetails_Reordering(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intSupplierID, int intDepartmentID, int intProductCategoryID, bool bExcludeProductsForecatsQtyZero, bool bExcludeProductsBackOrderQtyZero, string strDealerCode, bool bDisplayBreakdown) {
            // The DateTime is written as an xs:dateTime, and its Kind decides whether a UTC marker
            // or offset is written. The two exclusion flags and bDisplayBreakdown are sent as
            // xs:boolean elements.
            object[] results = this.Invoke("StockStatusDetails_Reordering", new object[] {
                        dtDateFrom,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intSupplierID,
                        intDepartmentID,
                        intProductCategoryID,
                        bExcludeProductsForecatsQtyZero,
                        bExcludeProductsBackOrderQtyZero,
                        strDealerCode,
                        bDisplayBreakdown});
            // Cast from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eleven arguments with null userState.
        /// </summary>
        public void StockStatusDetails_ReorderingAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intSupplierID, int intDepartmentID, int intProductCategoryID, bool bExcludeProductsForecatsQtyZero, bool bExcludeProductsBackOrderQtyZero, string strDealerCode, bool bDisplayBreakdown) {
            this.StockStatusDetails_ReorderingAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown, null);
        }
        
        /// <summary>
        /// Queues the report; StockStatusDetails_ReorderingCompleted delivers the DataSet.
        /// </summary>
        public void StockStatusDetails_ReorderingAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intSupplierID, int intDepartmentID, int intProductCategoryID, bool bExcludeProductsForecatsQtyZero, bool bExcludeProductsBackOrderQtyZero, string strDealerCode, bool bDisplayBreakdown, object userState) {
            if ((this.StockStatusDetails_ReorderingOperationCompleted == null)) {
                this.StockStatusDetails_ReorderingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockStatusDetails_ReorderingOperationCompleted);
            }
            // Same eleven values in the same order as the blocking call.
            this.InvokeAsync("StockStatusDetails_Reordering", new object[] {
                        dtDateFrom,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intSupplierID,
                        intDepartmentID,
                        intProductCategoryID,
                        bExcludeProductsForecatsQtyZero,
                        bExcludeProductsBackOrderQtyZero,
                        strDealerCode,
                        bDisplayBreakdown}, this.StockStatusDetails_ReorderingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the reordering report.
        /// </summary>
        private void OnStockStatusDetails_ReorderingOperationCompleted(object arg) {
            if ((this.StockStatusDetails_ReorderingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockStatusDetails_ReorderingCompleted(this, new StockStatusDetails_ReorderingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eight parameters including intLocationID and intInStockQty; unlike the reordering call,
        /// no date is sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Valuation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockStatusDetails_Valuation(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, string strDealerCode) {
            // Order: six filter ids, intInStockQty, then strDealerCode last.
            object[] results = this.Invoke("StockStatusDetails_Valuation", new object[] {
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intLocationID,
                        intDepartmentID,
                        intProductCategoryID,
                        intInStockQty,
                        strDealerCode});
            // Cast from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void StockStatusDetails_ValuationAsync(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, string strDealerCode) {
            this.StockStatusDetails_ValuationAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the valuation report for StockStatusDetails_ValuationCompleted.
        /// </summary>
        public void StockStatusDetails_ValuationAsync(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, string strDealerCode, object userState) {
            if ((this.StockStatusDetails_ValuationOperationCompleted == null)) {
                this.StockStatusDetails_ValuationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockStatusDetails_ValuationOperationCompleted);
            }
            // Array order mirrors the blocking method's eight parameters.
            this.InvokeAsync("StockStatusDetails_Valuation", new object[] {
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intLocationID,
                        intDepartmentID,
                        intProductCategoryID,
                        intInStockQty,
                        strDealerCode}, this.StockStatusDetails_ValuationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the valuation report.
        /// </summary>
        private void OnStockStatusDetails_ValuationOperationCompleted(object arg) {
            if ((this.StockStatusDetails_ValuationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockStatusDetails_ValuationCompleted(this, new StockStatusDetails_ValuationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action string is split across two literals that join into one constant. The split is
        /// only line wrapping and does not change the action sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_ValuationForOldDa" +
            "ys", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockStatusDetails_ValuationForOldDays(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, System.DateTime dtReportDate, string strDealerCode) {
            // Same as StockStatusDetails_Valuation plus dtReportDate in eighth place, just before
            // strDealerCode.
            object[] results = this.Invoke("StockStatusDetails_ValuationForOldDays", new object[] {
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intLocationID,
                        intDepartmentID,
                        intProductCategoryID,
                        intInStockQty,
                        dtReportDate,
                        strDealerCode});
            // Cast from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with null userState.
        /// </summary>
        public void StockStatusDetails_ValuationForOldDaysAsync(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, System.DateTime dtReportDate, string strDealerCode) {
            this.StockStatusDetails_ValuationForOldDaysAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the dated valuation report for StockStatusDetails_ValuationForOldDaysCompleted.
        /// </summary>
        public void StockStatusDetails_ValuationForOldDaysAsync(int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intInStockQty, System.DateTime dtReportDate, string strDealerCode, object userState) {
            if ((this.StockStatusDetails_ValuationForOldDaysOperationCompleted == null)) {
                this.StockStatusDetails_ValuationForOldDaysOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockStatusDetails_ValuationForOldDaysOperationCompleted);
            }
            // Nine values in the same order as the blocking call, dtReportDate eighth.
            this.InvokeAsync("StockStatusDetails_ValuationForOldDays", new object[] {
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intLocationID,
                        intDepartmentID,
                        intProductCategoryID,
                        intInStockQty,
                        dtReportDate,
                        strDealerCode}, this.StockStatusDetails_ValuationForOldDaysOperationCompleted, userState);
        }
        
        /// <summary>
        /// Typed re-raise for the dated valuation report.
        /// </summary>
        private void OnStockStatusDetails_ValuationForOldDaysOperationCompleted(object arg) {
            if ((this.StockStatusDetails_ValuationForOldDaysCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockStatusDetails_ValuationForOldDaysCompleted(this, new StockStatusDetails_ValuationForOldDaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The date comes first, then seven filter ints, then strDealerCode, intSupplierID and
        /// bSupCredit. The dealer code sits before two further arguments rather than last, as in
        /// most calls here.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Age", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockStatusDetails_Age(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit) {
            // Eleven values in declared order; intSupplierID and bSupCredit follow the dealer
            // code.
            object[] results = this.Invoke("StockStatusDetails_Age", new object[] {
                        dtDateFrom,
                        intChannelID,
                        intRegionID,
                        intSiteID,
                        intLocationID,
                        intDepartmentID,
                        intProductCategoryID,
                        intTrackableItemStatus,
                        strDealerCode,
                        intSupplierID,
                        bSupCredit});
            // Cast from the first response value, with the same null and type rules as the other
            // DataSet calls.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Non-blocking form of the age report. It supplies no state object of its own.
        /// </summary>
        public void StockStatusDetails_AgeAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit) {
            // Forwards every argument unchanged, adding null as userState for the full async
            // overload.
            this.StockStatusDetails_AgeAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit, null);
        }
    }
}
