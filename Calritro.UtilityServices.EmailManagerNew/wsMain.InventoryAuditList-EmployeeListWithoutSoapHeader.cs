/*
 * Client-side SOAP calls to a remote service for inventory audits, goods received notes (GRN),
 * purchase orders and an employee list, nearly all keyed by a dealer code string and returning a
 * DataSet, or in one case a byte array. Each operation has a blocking method that hands its
 * arguments to the base class Invoke and casts the first result, plus two asynchronous overloads
 * that cache a SendOrPostCallback in a per-operation field and start InvokeAsync. When an
 * asynchronous call ends, the cached callback runs a handler; the handlers shown turn
 * InvokeCompletedEventArgs into a typed argument object and raise a completion event. The
 * operation name string and the order of the argument array must match the C# method name and its
 * parameter order, because the base class maps them back through reflection. Warning 1591 (missing
 * XML doc comment on a public member) is switched off for the whole file and back on at its end.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The attribute sets the SOAPAction header value and selects document/literal encoding
        /// with wrapped parameters. Wrapped means the arguments travel as child elements of a
        /// single element named after the operation, in the request namespace, and the reply is
        /// read from the response namespace. These strings have to agree with the server's
        /// contract, or the server cannot match the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAuditList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryAuditList(int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode) {
            // Invoke finds this method by the name string to read its SOAP attributes and
            // parameter list, so the string must equal the C# method name exactly. The array
            // positions must follow the signature order: swapping ObjectTypeID and ObjectId would
            // send each value under the other's element name. The call blocks until the reply
            // arrives, and a SOAP fault surfaces as a SoapException.
            object[] results = this.Invoke("InventoryAuditList", new object[] {
                        iInventoryAuditID,
                        ObjectTypeID,
                        ObjectId,
                        strDealerCode});
            // Index 0 of the results array is the operation's return value. If the reply carries
            // no DataSet, the cast passes null through, so callers get null rather than an
            // exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState. With no token, several overlapping calls cannot be told apart
        /// in the completion event, and none of them can be singled out for CancelAsync.
        /// </summary>
        public void InventoryAuditListAsync(int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode) {
            this.InventoryAuditListAsync(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call and returns at once. InvokeAsync captures the caller's synchronization
        /// context, so where one exists (for example a UI thread) the completion callback is posted
        /// back to that context rather than running on a pool thread.
        /// </summary>
        public void InventoryAuditListAsync(int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode, object userState) {
            // The delegate is built only on the first asynchronous call of this operation on this
            // instance. Later calls reuse the one stored in the field, so each operation keeps a
            // single callback for its lifetime.
            if ((this.InventoryAuditListOperationCompleted == null)) {
                this.InventoryAuditListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryAuditListOperationCompleted);
            }
            // The argument order here must match the blocking method's array. userState is not
            // sent to the server; it travels with the pending call and comes back in the
            // completion arguments.
            this.InvokeAsync("InventoryAuditList", new object[] {
                        iInventoryAuditID,
                        ObjectTypeID,
                        ObjectId,
                        strDealerCode}, this.InventoryAuditListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after the asynchronous call finishes, whether it succeeded, failed or was
        /// cancelled. When nothing is subscribed to the completion event, the outcome is simply
        /// dropped.
        /// </summary>
        private void OnInventoryAuditListOperationCompleted(object arg) {
            if ((this.InventoryAuditListCompletedEvent != null)) {
                // The base class always hands in an InvokeCompletedEventArgs. Its Results array
                // holds the return value at index 0, Error holds the exception when the call
                // failed, and Cancelled is set after a CancelAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four parts are passed on, so subscribers should check Error and Cancelled
                // before they touch the result.
                this.InventoryAuditListCompletedEvent?.Invoke(this, new InventoryAuditListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same call shape as InventoryAuditList, but with three arguments: two integer identifiers
        /// and the dealer code, in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAuditDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryAuditDetailList(int iInventoryAuditID, int iInventoryAuditDetailID, string strDealerCode) {
            // The name string and the argument order must stay in step with the signature; the
            // server binds the values by element name.
            object[] results = this.Invoke("InventoryAuditDetailList", new object[] {
                        iInventoryAuditID,
                        iInventoryAuditDetailID,
                        strDealerCode});
            // A null reply yields null here, as in the other DataSet operations.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState, as in the other short overloads.
        /// </summary>
        public void InventoryAuditDetailListAsync(int iInventoryAuditID, int iInventoryAuditDetailID, string strDealerCode) {
            this.InventoryAuditDetailListAsync(iInventoryAuditID, iInventoryAuditDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses its own cached callback field, so completions of this operation never raise another
        /// operation's event.
        /// </summary>
        public void InventoryAuditDetailListAsync(int iInventoryAuditID, int iInventoryAuditDetailID, string strDealerCode, object userState) {
            if ((this.InventoryAuditDetailListOperationCompleted == null)) {
                this.InventoryAuditDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryAuditDetailListOperationCompleted);
            }
            this.InvokeAsync("InventoryAuditDetailList", new object[] {
                        iInventoryAuditID,
                        iInventoryAuditDetailID,
                        strDealerCode}, this.InventoryAuditDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises only this operation's completion event.
        /// </summary>
        private void OnInventoryAuditDetailListOperationCompleted(object arg) {
            if ((this.InventoryAuditDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryAuditDetailListCompletedEvent?.Invoke(this, new InventoryAuditDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet to the server. XML serialization of a DataSet writes its schema
        /// plus a diffgram, so row states (added, modified, deleted) and original values reach the
        /// server. If AcceptChanges ran before this call, every row would arrive marked unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAudit", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveInventoryAudit(System.Data.DataSet DSChanges, string strDealerCode) {
            // DSChanges goes first and the dealer code second, matching the signature.
            object[] results = this.Invoke("SaveInventoryAudit", new object[] {
                        DSChanges,
                        strDealerCode});
            // The returned DataSet is a new object built from the reply. Anything the server
            // changed appears only there, not in DSChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaveInventoryAuditAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            this.SaveInventoryAuditAsync(DSChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet is serialized when the request is sent, not at the moment this method
        /// returns. Editing DSChanges in the meantime can change what gets sent.
        /// </summary>
        public void SaveInventoryAuditAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            if ((this.SaveInventoryAuditOperationCompleted == null)) {
                this.SaveInventoryAuditOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveInventoryAuditOperationCompleted);
            }
            this.InvokeAsync("SaveInventoryAudit", new object[] {
                        DSChanges,
                        strDealerCode}, this.SaveInventoryAuditOperationCompleted, userState);
        }
        
        /// <summary>
        /// Subscribers receive the server's DataSet through the typed arguments built from Results.
        /// </summary>
        private void OnSaveInventoryAuditOperationCompleted(object arg) {
            if ((this.SaveInventoryAuditCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveInventoryAuditCompletedEvent?.Invoke(this, new SaveInventoryAuditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Like SaveInventoryAudit, but it also passes the audit identifier that the detail changes
        /// belong to, between the DataSet and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAuditDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveInventoryAuditDetail(System.Data.DataSet DSChanges, int iInventoryAuditID, string strDealerCode) {
            // The three values are sent in signature order: changes, audit id, dealer code.
            object[] results = this.Invoke("SaveInventoryAuditDetail", new object[] {
                        DSChanges,
                        iInventoryAuditID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaveInventoryAuditDetailAsync(System.Data.DataSet DSChanges, int iInventoryAuditID, string strDealerCode) {
            this.SaveInventoryAuditDetailAsync(DSChanges, iInventoryAuditID, strDealerCode, null);
        }
        
        /// <summary>
        /// The asynchronous form takes the same three values and adds userState last.
        /// </summary>
        public void SaveInventoryAuditDetailAsync(System.Data.DataSet DSChanges, int iInventoryAuditID, string strDealerCode, object userState) {
            if ((this.SaveInventoryAuditDetailOperationCompleted == null)) {
                this.SaveInventoryAuditDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveInventoryAuditDetailOperationCompleted);
            }
            this.InvokeAsync("SaveInventoryAuditDetail", new object[] {
                        DSChanges,
                        iInventoryAuditID,
                        strDealerCode}, this.SaveInventoryAuditDetailOperationCompleted, userState);
        }
        
        private void OnSaveInventoryAuditDetailOperationCompleted(object arg) {
            if ((this.SaveInventoryAuditDetailCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveInventoryAuditDetailCompletedEvent?.Invoke(this, new SaveInventoryAuditDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the changes DataSet, the audit id, the object type and object ids, and the dealer
        /// code, five values in all. Their order in the array must match this signature exactly.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAuditWithAuditDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveInventoryAuditWithAuditDetails(System.Data.DataSet DSChanges, int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode) {
            // Because of the wrapped style, each value is sent as an element named after its
            // parameter.
            object[] results = this.Invoke("SaveInventoryAuditWithAuditDetails", new object[] {
                        DSChanges,
                        iInventoryAuditID,
                        ObjectTypeID,
                        ObjectId,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaveInventoryAuditWithAuditDetailsAsync(System.Data.DataSet DSChanges, int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode) {
            this.SaveInventoryAuditWithAuditDetailsAsync(DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode, null);
        }
        
        /// <summary>
        /// Same five values as the blocking call, followed by the caller's userState.
        /// </summary>
        public void SaveInventoryAuditWithAuditDetailsAsync(System.Data.DataSet DSChanges, int iInventoryAuditID, int ObjectTypeID, int ObjectId, string strDealerCode, object userState) {
            if ((this.SaveInventoryAuditWithAuditDetailsOperationCompleted == null)) {
                this.SaveInventoryAuditWithAuditDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveInventoryAuditWithAuditDetailsOperationCompleted);
            }
            this.InvokeAsync("SaveInventoryAuditWithAuditDetails", new object[] {
                        DSChanges,
                        iInventoryAuditID,
                        ObjectTypeID,
                        ObjectId,
                        strDealerCode}, this.SaveInventoryAuditWithAuditDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the combined save; the result DataSet is found in the Results array.
        /// </summary>
        private void OnSaveInventoryAuditWithAuditDetailsOperationCompleted(object arg) {
            if ((this.SaveInventoryAuditWithAuditDetailsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveInventoryAuditWithAuditDetailsCompletedEvent?.Invoke(this, new SaveInventoryAuditWithAuditDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up data for a single GRN identifier plus the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNBatchNumbers", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNBatchNumbers(int iGRNID, string strDealerCode) {
            object[] results = this.Invoke("GRNBatchNumbers", new object[] {
                        iGRNID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GRNBatchNumbersAsync(int iGRNID, string strDealerCode) {
            this.GRNBatchNumbersAsync(iGRNID, strDealerCode, null);
        }
        
        /// <summary>
        /// Caches its own callback on first use, like the other operations.
        /// </summary>
        public void GRNBatchNumbersAsync(int iGRNID, string strDealerCode, object userState) {
            if ((this.GRNBatchNumbersOperationCompleted == null)) {
                this.GRNBatchNumbersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNBatchNumbersOperationCompleted);
            }
            this.InvokeAsync("GRNBatchNumbers", new object[] {
                        iGRNID,
                        strDealerCode}, this.GRNBatchNumbersOperationCompleted, userState);
        }
        
        private void OnGRNBatchNumbersOperationCompleted(object arg) {
            if ((this.GRNBatchNumbersCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNBatchNumbersCompletedEvent?.Invoke(this, new GRNBatchNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The smallest request shape: the dealer code is the only argument.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNStatusList(string strDealerCode) {
            // A single-element array, because the operation has one parameter.
            object[] results = this.Invoke("GRNStatusList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GRNStatusListAsync(string strDealerCode) {
            this.GRNStatusListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Only the dealer code and userState are needed.
        /// </summary>
        public void GRNStatusListAsync(string strDealerCode, object userState) {
            if ((this.GRNStatusListOperationCompleted == null)) {
                this.GRNStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNStatusListOperationCompleted);
            }
            this.InvokeAsync("GRNStatusList", new object[] {
                        strDealerCode}, this.GRNStatusListOperationCompleted, userState);
        }
        
        private void OnGRNStatusListOperationCompleted(object arg) {
            if ((this.GRNStatusListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNStatusListCompletedEvent?.Invoke(this, new GRNStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a purchase order id and the dealer code; the reply comes back as one DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderGRNList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderGRNList(int PurchaseOrderID, string strDealerCode) {
            object[] results = this.Invoke("PurchaseOrderGRNList", new object[] {
                        PurchaseOrderID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void PurchaseOrderGRNListAsync(int PurchaseOrderID, string strDealerCode) {
            this.PurchaseOrderGRNListAsync(PurchaseOrderID, strDealerCode, null);
        }
        
        public void PurchaseOrderGRNListAsync(int PurchaseOrderID, string strDealerCode, object userState) {
            // Caches the callback for this operation on its first asynchronous use.
            if ((this.PurchaseOrderGRNListOperationCompleted == null)) {
                this.PurchaseOrderGRNListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderGRNListOperationCompleted);
            }
            this.InvokeAsync("PurchaseOrderGRNList", new object[] {
                        PurchaseOrderID,
                        strDealerCode}, this.PurchaseOrderGRNListOperationCompleted, userState);
        }
        
        private void OnPurchaseOrderGRNListOperationCompleted(object arg) {
            if ((this.PurchaseOrderGRNListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderGRNListCompletedEvent?.Invoke(this, new PurchaseOrderGRNListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a GRN id and the dealer code, in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNList(int GRNID, string strDealerCode) {
            object[] results = this.Invoke("GRNList", new object[] {
                        GRNID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GRNListAsync(int GRNID, string strDealerCode) {
            this.GRNListAsync(GRNID, strDealerCode, null);
        }
        
        public void GRNListAsync(int GRNID, string strDealerCode, object userState) {
            // The callback field is separate from the one for GRNBatchNumbers, even though both
            // concern GRNs.
            if ((this.GRNListOperationCompleted == null)) {
                this.GRNListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNListOperationCompleted);
            }
            this.InvokeAsync("GRNList", new object[] {
                        GRNID,
                        strDealerCode}, this.GRNListOperationCompleted, userState);
        }
        
        /// <summary>
        /// From here on the handlers check the event once and then raise it directly, with no
        /// second null-conditional read.
        /// </summary>
        private void OnGRNListOperationCompleted(object arg) {
            if ((this.GRNListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNListCompleted(this, new GRNListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends three DataSets plus a string passed by ref. Invoke sends the string's current
        /// value and returns the server's value in the results array, so the caller's variable can
        /// be overwritten.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNSave(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, System.Data.DataSet dsPurchaseOrder, ref string sTrackableError, string strDealerCode) {
            // The ref string sits fourth in the array, matching its position in the signature; it
            // is sent as an ordinary request element.
            object[] results = this.Invoke("GRNSave", new object[] {
                        dsChanges,
                        dsReceivedGoods,
                        dsPurchaseOrder,
                        sTrackableError,
                        strDealerCode});
            // For ref parameters, Invoke returns their values after the return value. Index 1 is
            // therefore the updated sTrackableError, and it is written back before the method
            // returns.
            sTrackableError = ((string)(results[1]));
            // Index 0 is still the return DataSet, whatever ref values follow it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The asynchronous form takes sTrackableError by value, so the caller's variable never
        /// changes. The server's value comes back only in the completion Results array, at index 1.
        /// </summary>
        public void GRNSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, System.Data.DataSet dsPurchaseOrder, string sTrackableError, string strDealerCode) {
            this.GRNSaveAsync(dsChanges, dsReceivedGoods, dsPurchaseOrder, sTrackableError, strDealerCode, null);
        }
        
        public void GRNSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsReceivedGoods, System.Data.DataSet dsPurchaseOrder, string sTrackableError, string strDealerCode, object userState) {
            if ((this.GRNSaveOperationCompleted == null)) {
                this.GRNSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNSaveOperationCompleted);
            }
            // The same five values in the same order as the blocking call.
            this.InvokeAsync("GRNSave", new object[] {
                        dsChanges,
                        dsReceivedGoods,
                        dsPurchaseOrder,
                        sTrackableError,
                        strDealerCode}, this.GRNSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// The Results array handed to the typed arguments holds both the DataSet and the updated
        /// tracking string.
        /// </summary>
        private void OnGRNSaveOperationCompleted(object arg) {
            if ((this.GRNSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNSaveCompleted(this, new GRNSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The base64Binary setting on the parameter and on the return value sends each byte array
        /// as base64 text inside its XML element. Base64 uses four characters for every three
        /// bytes, so 300 bytes travel as 400 characters, and large payloads grow by about a third.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] GRNSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] byteMergedData, System.Data.DataSet dsPurchaseOrder, ref string sTrackableError, string strDealerCode) {
            // The byte array goes first, then the purchase order DataSet, the ref string and the
            // dealer code.
            object[] results = this.Invoke("GRNSaveByte", new object[] {
                        byteMergedData,
                        dsPurchaseOrder,
                        sTrackableError,
                        strDealerCode});
            // As in GRNSave, index 1 carries the server's value for the ref string.
            sTrackableError = ((string)(results[1]));
            // The reply's base64 text is decoded back into a new byte array.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// By-value string, as in GRNSaveAsync; the updated value is only available from the
        /// completion Results.
        /// </summary>
        public void GRNSaveByteAsync(byte[] byteMergedData, System.Data.DataSet dsPurchaseOrder, string sTrackableError, string strDealerCode) {
            this.GRNSaveByteAsync(byteMergedData, dsPurchaseOrder, sTrackableError, strDealerCode, null);
        }
        
        public void GRNSaveByteAsync(byte[] byteMergedData, System.Data.DataSet dsPurchaseOrder, string sTrackableError, string strDealerCode, object userState) {
            if ((this.GRNSaveByteOperationCompleted == null)) {
                this.GRNSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNSaveByteOperationCompleted);
            }
            this.InvokeAsync("GRNSaveByte", new object[] {
                        byteMergedData,
                        dsPurchaseOrder,
                        sTrackableError,
                        strDealerCode}, this.GRNSaveByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the byte-array save's completion event when one is subscribed.
        /// </summary>
        private void OnGRNSaveByteOperationCompleted(object arg) {
            if ((this.GRNSaveByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNSaveByteCompleted(this, new GRNSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Searches using a supplier id, a batch reference string and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderBatchDetailsSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderBatchDetailsSearch(int SupplierID, string PurchaseOrderBatchRef, string strDealerCode) {
            object[] results = this.Invoke("PurchaseOrderBatchDetailsSearch", new object[] {
                        SupplierID,
                        PurchaseOrderBatchRef,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void PurchaseOrderBatchDetailsSearchAsync(int SupplierID, string PurchaseOrderBatchRef, string strDealerCode) {
            this.PurchaseOrderBatchDetailsSearchAsync(SupplierID, PurchaseOrderBatchRef, strDealerCode, null);
        }
        
        public void PurchaseOrderBatchDetailsSearchAsync(int SupplierID, string PurchaseOrderBatchRef, string strDealerCode, object userState) {
            // The callback is cached on first use, like the other operations.
            if ((this.PurchaseOrderBatchDetailsSearchOperationCompleted == null)) {
                this.PurchaseOrderBatchDetailsSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderBatchDetailsSearchOperationCompleted);
            }
            this.InvokeAsync("PurchaseOrderBatchDetailsSearch", new object[] {
                        SupplierID,
                        PurchaseOrderBatchRef,
                        strDealerCode}, this.PurchaseOrderBatchDetailsSearchOperationCompleted, userState);
        }
        
        private void OnPurchaseOrderBatchDetailsSearchOperationCompleted(object arg) {
            if ((this.PurchaseOrderBatchDetailsSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderBatchDetailsSearchCompleted(this, new PurchaseOrderBatchDetailsSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Nine filter values. The integer filters are value types, so every one is always sent as
        /// a number. The two DateTime values become xsd:dateTime text whose zone suffix depends on
        /// DateTimeKind: Utc adds Z, Local adds the machine's offset, and Unspecified adds none.
        /// The same clock time can therefore reach the server as different instants.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderAdvancedSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderAdvancedSearch(int PurchaseOrderID, int SiteID, int SupplierID, int PurchaseOrderGlobalID, string Product, int OrderStatusID, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode) {
            // The array order must follow the nine parameters exactly; Fromdate comes before
            // ToDate.
            object[] results = this.Invoke("PurchaseOrderAdvancedSearch", new object[] {
                        PurchaseOrderID,
                        SiteID,
                        SupplierID,
                        PurchaseOrderGlobalID,
                        Product,
                        OrderStatusID,
                        Fromdate,
                        ToDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void PurchaseOrderAdvancedSearchAsync(int PurchaseOrderID, int SiteID, int SupplierID, int PurchaseOrderGlobalID, string Product, int OrderStatusID, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode) {
            this.PurchaseOrderAdvancedSearchAsync(PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Same nine values as the blocking search, followed by userState.
        /// </summary>
        public void PurchaseOrderAdvancedSearchAsync(int PurchaseOrderID, int SiteID, int SupplierID, int PurchaseOrderGlobalID, string Product, int OrderStatusID, System.DateTime Fromdate, System.DateTime ToDate, string strDealerCode, object userState) {
            if ((this.PurchaseOrderAdvancedSearchOperationCompleted == null)) {
                this.PurchaseOrderAdvancedSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderAdvancedSearchOperationCompleted);
            }
            this.InvokeAsync("PurchaseOrderAdvancedSearch", new object[] {
                        PurchaseOrderID,
                        SiteID,
                        SupplierID,
                        PurchaseOrderGlobalID,
                        Product,
                        OrderStatusID,
                        Fromdate,
                        ToDate,
                        strDealerCode}, this.PurchaseOrderAdvancedSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the advanced search, raised only when something is subscribed.
        /// </summary>
        private void OnPurchaseOrderAdvancedSearchOperationCompleted(object arg) {
            if ((this.PurchaseOrderAdvancedSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderAdvancedSearchCompleted(this, new PurchaseOrderAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Reads one purchase order by its id and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderSelect(int PurchaseOrderID, string strDealerCode) {
            object[] results = this.Invoke("PurchaseOrderSelect", new object[] {
                        PurchaseOrderID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void PurchaseOrderSelectAsync(int PurchaseOrderID, string strDealerCode) {
            this.PurchaseOrderSelectAsync(PurchaseOrderID, strDealerCode, null);
        }
        
        public void PurchaseOrderSelectAsync(int PurchaseOrderID, string strDealerCode, object userState) {
            if ((this.PurchaseOrderSelectOperationCompleted == null)) {
                this.PurchaseOrderSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSelectOperationCompleted);
            }
            this.InvokeAsync("PurchaseOrderSelect", new object[] {
                        PurchaseOrderID,
                        strDealerCode}, this.PurchaseOrderSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion result for this purchase order read.
        /// </summary>
        private void OnPurchaseOrderSelectOperationCompleted(object arg) {
            if ((this.PurchaseOrderSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSelectCompleted(this, new PurchaseOrderSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The same two arguments as PurchaseOrderSelect, but sent as a separate operation with its
        /// own SOAPAction value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSelectForMail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderSelectForMail(int PurchaseOrderID, string strDealerCode) {
            object[] results = this.Invoke("PurchaseOrderSelectForMail", new object[] {
                        PurchaseOrderID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void PurchaseOrderSelectForMailAsync(int PurchaseOrderID, string strDealerCode) {
            this.PurchaseOrderSelectForMailAsync(PurchaseOrderID, strDealerCode, null);
        }
        
        public void PurchaseOrderSelectForMailAsync(int PurchaseOrderID, string strDealerCode, object userState) {
            if ((this.PurchaseOrderSelectForMailOperationCompleted == null)) {
                this.PurchaseOrderSelectForMailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSelectForMailOperationCompleted);
            }
            this.InvokeAsync("PurchaseOrderSelectForMail", new object[] {
                        PurchaseOrderID,
                        strDealerCode}, this.PurchaseOrderSelectForMailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the mail variant; it is separate from PurchaseOrderSelect's.
        /// </summary>
        private void OnPurchaseOrderSelectForMailOperationCompleted(object arg) {
            if ((this.PurchaseOrderSelectForMailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSelectForMailCompleted(this, new PurchaseOrderSelectForMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code; the reply is a DataSet read from index 0.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeListWithoutSoapHeader", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeeListWithoutSoapHeader(string strDealerCode) {
            object[] results = this.Invoke("EmployeeListWithoutSoapHeader", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void EmployeeListWithoutSoapHeaderAsync(string strDealerCode) {
            this.EmployeeListWithoutSoapHeaderAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// On first use, caches a callback bound to
        /// OnEmployeeListWithoutSoapHeaderOperationCompleted. Like every asynchronous overload
        /// here, it returns before the server replies.
        /// </summary>
        public void EmployeeListWithoutSoapHeaderAsync(string strDealerCode, object userState) {
            if ((this.EmployeeListWithoutSoapHeaderOperationCompleted == null)) {
                this.EmployeeListWithoutSoapHeaderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeListWithoutSoapHeaderOperationCompleted);
            }
            // The dealer code is the only value sent; userState stays on the client side with the
            // pending call.
            this.InvokeAsync("EmployeeListWithoutSoapHeader", new object[] {
                        strDealerCode}, this.EmployeeListWithoutSoapHeaderOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
