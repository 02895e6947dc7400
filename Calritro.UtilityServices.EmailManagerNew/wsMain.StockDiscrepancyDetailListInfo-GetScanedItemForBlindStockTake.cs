/*
 * A SOAP client proxy for stock-discrepancy and blind stock-take operations, in which every shown
 * call sends its arguments to a remote web method and gets a DataSet back. Each synchronous method
 * packs its parameters, in declaration order, into an object array for Invoke, which blocks until
 * the response arrives, and then casts the first result to DataSet. The async methods go a
 * different way: a short overload adds a null user state, and a full overload lazily creates a
 * SendOrPostCallback kept in a per-operation field and starts InvokeAsync. When the call finishes,
 * that callback turns the InvokeCompletedEventArgs into operation-specific event args and raises
 * the matching Completed event, if anyone has subscribed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for StockDiscrepancyListInfo, posted back through the
        /// SendOrPostCallback that InvokeAsync received, so it runs on the synchronization context
        /// captured when the async call started rather than on a network thread.
        /// </summary>
        private void OnStockDiscrepancyListInfoOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped, an error included, and nothing is thrown
            // to the code that started the call.
            if ((this.StockDiscrepancyListInfoCompleted != null)) {
                // InvokeAsync posts an InvokeCompletedEventArgs, so this cast holds for calls
                // started through it; any other argument type would raise InvalidCastException
                // here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are handed on as received, so
                // subscribers must check Error and Cancelled before reading the result, because
                // Results need not hold a DataSet after a failure.
                this.StockDiscrepancyListInfoCompleted(this, new StockDiscrepancyListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyDetailListInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDiscrepancyDetailListInfo(int StockDiscrepancyID, bool IsResolved, string strDealerCode) {
            // Invoke blocks the calling thread until the response is read and throws on a SOAP
            // fault or transport failure. Arguments are serialized by position, so this array must
            // keep the parameter order: for example (7, false, "D01") becomes
            // StockDiscrepancyID=7, IsResolved=false, strDealerCode="D01".
            object[] results = this.Invoke("StockDiscrepancyDetailListInfo", new object[] {
                        StockDiscrepancyID,
                        IsResolved,
                        strDealerCode});
            // results[0] holds the web method's return value. A null there gives a null DataSet
            // rather than an exception, so callers must handle null, while a value of another type
            // would make the cast throw.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockDiscrepancyDetailListInfoAsync(int StockDiscrepancyID, bool IsResolved, string strDealerCode) {
            // Forwards with a null user state, so the completion args carry UserState null and a
            // handler cannot tell two overlapping calls made through this overload apart by state.
            this.StockDiscrepancyDetailListInfoAsync(StockDiscrepancyID, IsResolved, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockDiscrepancyDetailListInfoAsync(int StockDiscrepancyID, bool IsResolved, string strDealerCode, object userState) {
            // The delegate is built only on the first async call of this operation and then
            // reused, so later calls skip the allocation and all completions go to the same
            // handler method.
            if ((this.StockDiscrepancyDetailListInfoOperationCompleted == null)) {
                this.StockDiscrepancyDetailListInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDiscrepancyDetailListInfoOperationCompleted);
            }
            // Returns at once without a result; the DataSet arrives later through
            // OnStockDiscrepancyDetailListInfoOperationCompleted, with userState passed through so
            // the handler can match the completion to its request.
            this.InvokeAsync("StockDiscrepancyDetailListInfo", new object[] {
                        StockDiscrepancyID,
                        IsResolved,
                        strDealerCode}, this.StockDiscrepancyDetailListInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Bridges the finished StockDiscrepancyDetailListInfo call to its public event; the cached
        /// callback field points here, so renaming or removing it breaks every async call of this
        /// operation.
        /// </summary>
        private void OnStockDiscrepancyDetailListInfoOperationCompleted(object arg) {
            // Skipping the raise when no handler is attached avoids a NullReferenceException on
            // the event invocation.
            if ((this.StockDiscrepancyDetailListInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion data in
                // StockDiscrepancyDetailListInfoCompletedEventArgs, the typed args for this
                // operation, and raises the event with this proxy as sender.
                this.StockDiscrepancyDetailListInfoCompleted(this, new StockDiscrepancyDetailListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDiscrepancyDetailList(int StockDiscrepancyID, string strDealerCode) {
            // Same blocking pattern with two arguments; the order StockDiscrepancyID then
            // strDealerCode must match the method signature, for example (12, "D01") sends ID 12
            // for dealer "D01".
            object[] results = this.Invoke("StockDiscrepancyDetailList", new object[] {
                        StockDiscrepancyID,
                        strDealerCode});
            // A null first result passes through as a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockDiscrepancyDetailListAsync(int StockDiscrepancyID, string strDealerCode) {
            // Adds a null user state and delegates, so this overload and the four-argument one
            // share one code path.
            this.StockDiscrepancyDetailListAsync(StockDiscrepancyID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockDiscrepancyDetailListAsync(int StockDiscrepancyID, string strDealerCode, object userState) {
            // The null check makes the cached callback a one-time setup; it stays in the field for
            // the proxy's lifetime.
            if ((this.StockDiscrepancyDetailListOperationCompleted == null)) {
                this.StockDiscrepancyDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDiscrepancyDetailListOperationCompleted);
            }
            // The argument array mirrors the synchronous call exactly, so the service sees the
            // same request shape whichever path is used.
            this.InvokeAsync("StockDiscrepancyDetailList", new object[] {
                        StockDiscrepancyID,
                        strDealerCode}, this.StockDiscrepancyDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for StockDiscrepancyDetailList; it only forwards data and has no
        /// logic of its own.
        /// </summary>
        private void OnStockDiscrepancyDetailListOperationCompleted(object arg) {
            // No subscriber means the result is discarded.
            if ((this.StockDiscrepancyDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results carries the deserialized return values in the same layout Invoke
                // returns, so the typed args can expose the DataSet from it.
                this.StockDiscrepancyDetailListCompleted(this, new StockDiscrepancyDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDiscrepancySave(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode) {
            // Sends two whole DataSets plus the dealer code; each DataSet is serialized into the
            // SOAP body, so message size grows with the rows they contain. The order is dsHeader,
            // dsDetail, strDealerCode.
            object[] results = this.Invoke("StockDiscrepancySave", new object[] {
                        dsHeader,
                        dsDetail,
                        strDealerCode});
            // The service's reply DataSet comes back as the first result; the shown code does not
            // merge it into the DataSets that were sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockDiscrepancySaveAsync(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode) {
            // Convenience overload that sets userState to null.
            this.StockDiscrepancySaveAsync(dsHeader, dsDetail, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockDiscrepancySaveAsync(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode, object userState) {
            // Lazily creates and caches the StockDiscrepancySave callback.
            if ((this.StockDiscrepancySaveOperationCompleted == null)) {
                this.StockDiscrepancySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDiscrepancySaveOperationCompleted);
            }
            // Starts the save without blocking; the caller learns the outcome only through
            // StockDiscrepancySaveCompleted.
            this.InvokeAsync("StockDiscrepancySave", new object[] {
                        dsHeader,
                        dsDetail,
                        strDealerCode}, this.StockDiscrepancySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockDiscrepancySaveCompleted if it has handlers.
        /// </summary>
        private void OnStockDiscrepancySaveOperationCompleted(object arg) {
            if ((this.StockDiscrepancySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Errors from the remote save surface here in Error rather than as an exception,
                // so subscribers must check it.
                this.StockDiscrepancySaveCompleted(this, new StockDiscrepancySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveTrackableItemsForDiscrepancy", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveTrackableItemsForDiscrepancy(System.Data.DataSet DsItem, System.Data.DataSet DsNumber, System.Data.DataSet DsInventory, string strDealerCode) {
            // Four arguments in the order DsItem, DsNumber, DsInventory, strDealerCode; swapping
            // two DataSets would still compile, since they share a type, but would send them under
            // the wrong parameter names.
            object[] results = this.Invoke("SaveTrackableItemsForDiscrepancy", new object[] {
                        DsItem,
                        DsNumber,
                        DsInventory,
                        strDealerCode});
            // The first result is cast to DataSet, as in the other synchronous calls.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveTrackableItemsForDiscrepancyAsync(System.Data.DataSet DsItem, System.Data.DataSet DsNumber, System.Data.DataSet DsInventory, string strDealerCode) {
            // Forwards with a null user state.
            this.SaveTrackableItemsForDiscrepancyAsync(DsItem, DsNumber, DsInventory, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveTrackableItemsForDiscrepancyAsync(System.Data.DataSet DsItem, System.Data.DataSet DsNumber, System.Data.DataSet DsInventory, string strDealerCode, object userState) {
            // The callback is created once per proxy instance for this operation.
            if ((this.SaveTrackableItemsForDiscrepancyOperationCompleted == null)) {
                this.SaveTrackableItemsForDiscrepancyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveTrackableItemsForDiscrepancyOperationCompleted);
            }
            // Same argument order as the synchronous call, passed positionally to InvokeAsync.
            this.InvokeAsync("SaveTrackableItemsForDiscrepancy", new object[] {
                        DsItem,
                        DsNumber,
                        DsInventory,
                        strDealerCode}, this.SaveTrackableItemsForDiscrepancyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for SaveTrackableItemsForDiscrepancy.
        /// </summary>
        private void OnSaveTrackableItemsForDiscrepancyOperationCompleted(object arg) {
            if ((this.SaveTrackableItemsForDiscrepancyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the operation-specific args from the raw completion data and raises the
                // event.
                this.SaveTrackableItemsForDiscrepancyCompleted(this, new SaveTrackableItemsForDiscrepancyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolve", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolve(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, string strDealerCode) {
            // Three arguments in the order dsDiscrepancy, dsInventory, strDealerCode; both
            // DataSets travel in full inside the request.
            object[] results = this.Invoke("DiscrepancyResolve", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        strDealerCode});
            // The reply DataSet is returned to the caller, or null if the first result was null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscrepancyResolveAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, string strDealerCode) {
            // Delegates with a null user state.
            this.DiscrepancyResolveAsync(dsDiscrepancy, dsInventory, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscrepancyResolveAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, string strDealerCode, object userState) {
            // Lazily creates the DiscrepancyResolve callback the first time it is needed.
            if ((this.DiscrepancyResolveOperationCompleted == null)) {
                this.DiscrepancyResolveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolveOperationCompleted);
            }
            // Non-blocking counterpart of DiscrepancyResolve; the outcome arrives through
            // DiscrepancyResolveCompleted.
            this.InvokeAsync("DiscrepancyResolve", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        strDealerCode}, this.DiscrepancyResolveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DiscrepancyResolveCompleted when subscribed; otherwise the result is lost.
        /// </summary>
        private void OnDiscrepancyResolveOperationCompleted(object arg) {
            if ((this.DiscrepancyResolveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState go on unchanged beside Results.
                this.DiscrepancyResolveCompleted(this, new DiscrepancyResolveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithTrackableItem", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolveWithTrackableItem(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode) {
            // Five arguments: dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem,
            // strDealerCode. The six-parameter overload below puts dsInventoryAudit third, so the
            // positions in the two arrays are not interchangeable.
            object[] results = this.Invoke("DiscrepancyResolveWithTrackableItem", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsDiscrepancyDtl,
                        dsTrackableItem,
                        strDealerCode});
            // The first result is the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItemAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode) {
            // Forwards the five arguments with a null user state.
            this.DiscrepancyResolveWithTrackableItemAsync(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItemAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode, object userState) {
            // The callback is cached after the first use.
            if ((this.DiscrepancyResolveWithTrackableItemOperationCompleted == null)) {
                this.DiscrepancyResolveWithTrackableItemOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolveWithTrackableItemOperationCompleted);
            }
            // The array order matches the five-argument synchronous call.
            this.InvokeAsync("DiscrepancyResolveWithTrackableItem", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsDiscrepancyDtl,
                        dsTrackableItem,
                        strDealerCode}, this.DiscrepancyResolveWithTrackableItemOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for the five-argument DiscrepancyResolveWithTrackableItem.
        /// </summary>
        private void OnDiscrepancyResolveWithTrackableItemOperationCompleted(object arg) {
            if ((this.DiscrepancyResolveWithTrackableItemCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses DiscrepancyResolveWithTrackableItemCompletedEventArgs, which is distinct
                // from the args of the "1" variant further down.
                this.DiscrepancyResolveWithTrackableItemCompleted(this, new DiscrepancyResolveWithTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithTrackableItemCompressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolveWithTrackableItemCompressed(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytTrackableItem, string strDealerCode) {
            // bytTrackableItem is marked base64Binary, so the raw bytes travel as base64 text in
            // the SOAP body and grow by about a third, for example 300 bytes becoming 400
            // characters. The proxy does not transform the bytes, so their content must already be
            // in the form the service expects.
            object[] results = this.Invoke("DiscrepancyResolveWithTrackableItemCompressed", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsDiscrepancyDtl,
                        bytTrackableItem,
                        strDealerCode});
            // As elsewhere, the DataSet reply comes from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItemCompressedAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, byte[] bytTrackableItem, string strDealerCode) {
            // Adds a null user state and passes the byte array through untouched.
            this.DiscrepancyResolveWithTrackableItemCompressedAsync(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, bytTrackableItem, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItemCompressedAsync(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsDiscrepancyDtl, byte[] bytTrackableItem, string strDealerCode, object userState) {
            // Lazily creates the callback for the compressed variant.
            if ((this.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted == null)) {
                this.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolveWithTrackableItemCompressedOperationCompleted);
            }
            // Sends the same five values as the synchronous call, the byte array in fourth
            // position.
            this.InvokeAsync("DiscrepancyResolveWithTrackableItemCompressed", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsDiscrepancyDtl,
                        bytTrackableItem,
                        strDealerCode}, this.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DiscrepancyResolveWithTrackableItemCompressedCompleted if it has subscribers.
        /// </summary>
        private void OnDiscrepancyResolveWithTrackableItemCompressedOperationCompleted(object arg) {
            if ((this.DiscrepancyResolveWithTrackableItemCompressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the completion data to the typed args for the compressed call.
                this.DiscrepancyResolveWithTrackableItemCompressedCompleted(this, new DiscrepancyResolveWithTrackableItemCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithInventoryAudit", RequestElementName="DiscrepancyResolveWithInventoryAudit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="DiscrepancyResolveWithInventoryAuditResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("DiscrepancyResolveWithInventoryAuditResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="DiscrepancyResolveWithTrackableItem1")]
        public System.Data.DataSet DiscrepancyResolveWithTrackableItem(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode) {
            // Two overloads share the C# name, so this one is dispatched by its MessageName
            // "DiscrepancyResolveWithTrackableItem1". On the wire it still uses the
            // DiscrepancyResolveWithInventoryAudit action and element names, and reads its result
            // from DiscrepancyResolveWithInventoryAuditResult. The argument order puts
            // dsInventoryAudit third.
            object[] results = this.Invoke("DiscrepancyResolveWithTrackableItem1", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsInventoryAudit,
                        dsDiscrepancyDtl,
                        dsTrackableItem,
                        strDealerCode});
            // The returned DataSet is unwrapped from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItem1Async(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode) {
            // The async form takes the "1" suffix and its own event, so completions of the two
            // overloads never share a handler.
            this.DiscrepancyResolveWithTrackableItem1Async(dsDiscrepancy, dsInventory, dsInventoryAudit, dsDiscrepancyDtl, dsTrackableItem, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscrepancyResolveWithTrackableItem1Async(System.Data.DataSet dsDiscrepancy, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, System.Data.DataSet dsDiscrepancyDtl, System.Data.DataSet dsTrackableItem, string strDealerCode, object userState) {
            // Creates the callback for the "1" variant once per proxy.
            if ((this.DiscrepancyResolveWithTrackableItem1OperationCompleted == null)) {
                this.DiscrepancyResolveWithTrackableItem1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolveWithTrackableItem1OperationCompleted);
            }
            // The operation name passed here must stay the MessageName, matching the synchronous
            // call, or the request metadata would not be found.
            this.InvokeAsync("DiscrepancyResolveWithTrackableItem1", new object[] {
                        dsDiscrepancy,
                        dsInventory,
                        dsInventoryAudit,
                        dsDiscrepancyDtl,
                        dsTrackableItem,
                        strDealerCode}, this.DiscrepancyResolveWithTrackableItem1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion bridge for the inventory-audit variant.
        /// </summary>
        private void OnDiscrepancyResolveWithTrackableItem1OperationCompleted(object arg) {
            if ((this.DiscrepancyResolveWithTrackableItem1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DiscrepancyResolveWithTrackableItem1Completed with its own typed args.
                this.DiscrepancyResolveWithTrackableItem1Completed(this, new DiscrepancyResolveWithTrackableItem1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeListForBindStockTake", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeListForBindStockTake(int iStockTakeID, string strDealerCode) {
            // Two arguments, iStockTakeID then strDealerCode; for example (3, "D01") asks for
            // stock take 3.
            object[] results = this.Invoke("StockTakeListForBindStockTake", new object[] {
                        iStockTakeID,
                        strDealerCode});
            // The DataSet is taken from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockTakeListForBindStockTakeAsync(int iStockTakeID, string strDealerCode) {
            // Forwards with a null user state.
            this.StockTakeListForBindStockTakeAsync(iStockTakeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockTakeListForBindStockTakeAsync(int iStockTakeID, string strDealerCode, object userState) {
            // The callback is cached after its first creation.
            if ((this.StockTakeListForBindStockTakeOperationCompleted == null)) {
                this.StockTakeListForBindStockTakeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeListForBindStockTakeOperationCompleted);
            }
            // Non-blocking form; the result arrives through
            // StockTakeListForBindStockTakeCompleted.
            this.InvokeAsync("StockTakeListForBindStockTake", new object[] {
                        iStockTakeID,
                        strDealerCode}, this.StockTakeListForBindStockTakeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTakeListForBindStockTakeCompleted when it has handlers.
        /// </summary>
        private void OnStockTakeListForBindStockTakeOperationCompleted(object arg) {
            if ((this.StockTakeListForBindStockTakeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results go on unchanged inside the typed args.
                this.StockTakeListForBindStockTakeCompleted(this, new StockTakeListForBindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBlindStockTake", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveBlindStockTake(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the dsChanges DataSet and the dealer code; the whole DataSet is serialized
            // into the request.
            object[] results = this.Invoke("SaveBlindStockTake", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet comes from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveBlindStockTakeAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Delegates with a null user state.
            this.SaveBlindStockTakeAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveBlindStockTakeAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The SaveBlindStockTake callback is set up on first use.
            if ((this.SaveBlindStockTakeOperationCompleted == null)) {
                this.SaveBlindStockTakeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveBlindStockTakeOperationCompleted);
            }
            // Starts the save asynchronously with the same argument order as the synchronous call.
            this.InvokeAsync("SaveBlindStockTake", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveBlindStockTakeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveBlindStockTakeCompleted if subscribed; failures then surface only in Error.
        /// </summary>
        private void OnSaveBlindStockTakeOperationCompleted(object arg) {
            if ((this.SaveBlindStockTakeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion data in SaveBlindStockTakeCompletedEventArgs.
                this.SaveBlindStockTakeCompleted(this, new SaveBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BlindStockTakeSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BlindStockTakeSearch(int iSiteID, System.DateTime StartDate, System.DateTime EndSate, int iStockTakeStatusID, bool pendingTag, string strDealerCode) {
            // Six arguments, in the order iSiteID, StartDate, EndSate, iStockTakeStatusID,
            // pendingTag, strDealerCode. Both DateTime values are serialized as XML dateTime, so
            // their Kind affects how any time-zone offset is written. The shown code applies no
            // range check to the two dates.
            object[] results = this.Invoke("BlindStockTakeSearch", new object[] {
                        iSiteID,
                        StartDate,
                        EndSate,
                        iStockTakeStatusID,
                        pendingTag,
                        strDealerCode});
            // Returns the search DataSet, or null if the first result was null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void BlindStockTakeSearchAsync(int iSiteID, System.DateTime StartDate, System.DateTime EndSate, int iStockTakeStatusID, bool pendingTag, string strDealerCode) {
            // Passes all six criteria on with a null user state.
            this.BlindStockTakeSearchAsync(iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode, null);
        }
        
        /// <remarks/>
        public void BlindStockTakeSearchAsync(int iSiteID, System.DateTime StartDate, System.DateTime EndSate, int iStockTakeStatusID, bool pendingTag, string strDealerCode, object userState) {
            // Caches the search callback after its first creation.
            if ((this.BlindStockTakeSearchOperationCompleted == null)) {
                this.BlindStockTakeSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBlindStockTakeSearchOperationCompleted);
            }
            // The argument order must match the synchronous search.
            this.InvokeAsync("BlindStockTakeSearch", new object[] {
                        iSiteID,
                        StartDate,
                        EndSate,
                        iStockTakeStatusID,
                        pendingTag,
                        strDealerCode}, this.BlindStockTakeSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises BlindStockTakeSearchCompleted if anyone listens.
        /// </summary>
        private void OnBlindStockTakeSearchOperationCompleted(object arg) {
            if ((this.BlindStockTakeSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args for the search.
                this.BlindStockTakeSearchCompleted(this, new BlindStockTakeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompleteBlindStockTake", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CompleteBlindStockTake(int iStockTakeID, int iLogedInEployeeID, string strDealerCode) {
            // Three arguments: iStockTakeID, iLogedInEployeeID, strDealerCode. The two ints are
            // easy to swap by mistake, and the compiler would not notice.
            object[] results = this.Invoke("CompleteBlindStockTake", new object[] {
                        iStockTakeID,
                        iLogedInEployeeID,
                        strDealerCode});
            // The completion result DataSet comes from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CompleteBlindStockTakeAsync(int iStockTakeID, int iLogedInEployeeID, string strDealerCode) {
            // Forwards with a null user state.
            this.CompleteBlindStockTakeAsync(iStockTakeID, iLogedInEployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CompleteBlindStockTakeAsync(int iStockTakeID, int iLogedInEployeeID, string strDealerCode, object userState) {
            // Lazily creates the CompleteBlindStockTake callback.
            if ((this.CompleteBlindStockTakeOperationCompleted == null)) {
                this.CompleteBlindStockTakeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCompleteBlindStockTakeOperationCompleted);
            }
            // Asynchronous form of the completion call, with the same argument order.
            this.InvokeAsync("CompleteBlindStockTake", new object[] {
                        iStockTakeID,
                        iLogedInEployeeID,
                        strDealerCode}, this.CompleteBlindStockTakeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CompleteBlindStockTakeCompleted when handlers exist.
        /// </summary>
        private void OnCompleteBlindStockTakeOperationCompleted(object arg) {
            if ((this.CompleteBlindStockTakeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw completion data into the typed args.
                this.CompleteBlindStockTakeCompleted(this, new CompleteBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GenerateDiscrepancies", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GenerateDiscrepancies(string sNontackableDetailIDs, string sTrackableItemIDs, int iStockTakeID, int iLogedInEployeeID, string strDealerCode) {
            // The two ID lists travel as plain strings, unparsed by the proxy, so their format is
            // whatever the service parses. They are followed by iStockTakeID, iLogedInEployeeID
            // and strDealerCode, in that order.
            object[] results = this.Invoke("GenerateDiscrepancies", new object[] {
                        sNontackableDetailIDs,
                        sTrackableItemIDs,
                        iStockTakeID,
                        iLogedInEployeeID,
                        strDealerCode});
            // The generated-discrepancies DataSet is taken from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GenerateDiscrepanciesAsync(string sNontackableDetailIDs, string sTrackableItemIDs, int iStockTakeID, int iLogedInEployeeID, string strDealerCode) {
            // Delegates with a null user state.
            this.GenerateDiscrepanciesAsync(sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GenerateDiscrepanciesAsync(string sNontackableDetailIDs, string sTrackableItemIDs, int iStockTakeID, int iLogedInEployeeID, string strDealerCode, object userState) {
            // Creates the GenerateDiscrepancies callback once.
            if ((this.GenerateDiscrepanciesOperationCompleted == null)) {
                this.GenerateDiscrepanciesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGenerateDiscrepanciesOperationCompleted);
            }
            // Sends the five values in the synchronous order without blocking.
            this.InvokeAsync("GenerateDiscrepancies", new object[] {
                        sNontackableDetailIDs,
                        sTrackableItemIDs,
                        iStockTakeID,
                        iLogedInEployeeID,
                        strDealerCode}, this.GenerateDiscrepanciesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GenerateDiscrepanciesCompleted if subscribed.
        /// </summary>
        private void OnGenerateDiscrepanciesOperationCompleted(object arg) {
            if ((this.GenerateDiscrepanciesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps Results, Error, Cancelled and UserState in the typed args.
                this.GenerateDiscrepanciesCompleted(this, new GenerateDiscrepanciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetScanedItemForBlindStockTake", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetScanedItemForBlindStockTake(string sProductCodeBarCodeTrackableNo, string sSelectedDepartments, int iItemStatus, int iSiteID, int iLocationID, int iContainerID, string strDealerCode) {
            // Seven arguments: a single lookup string, the selected departments string,
            // iItemStatus, iSiteID, iLocationID, iContainerID and strDealerCode. The four ints are
            // positional and type-identical, so reordering them would compile but query the wrong
            // site, location or container.
            object[] results = this.Invoke("GetScanedItemForBlindStockTake", new object[] {
                        sProductCodeBarCodeTrackableNo,
                        sSelectedDepartments,
                        iItemStatus,
                        iSiteID,
                        iLocationID,
                        iContainerID,
                        strDealerCode});
            // The scanned-item DataSet is returned from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetScanedItemForBlindStockTakeAsync(string sProductCodeBarCodeTrackableNo, string sSelectedDepartments, int iItemStatus, int iSiteID, int iLocationID, int iContainerID, string strDealerCode) {
            // Forwards all seven lookup values with a null user state to the overload that takes
            // userState.
            this.GetScanedItemForBlindStockTakeAsync(sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode, null);
        }
    }
}
