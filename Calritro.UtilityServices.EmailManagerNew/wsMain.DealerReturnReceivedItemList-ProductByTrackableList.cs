/*
 * Client-side proxy methods that call operations of a SOAP web service for dealer returns, dealer
 * connections, price protection and product lookup, each sent as a literal, wrapped document
 * request. Every synchronous method passes its arguments in declared order to Invoke and casts the
 * first result element to its return type. Each asynchronous pair works as a unit: the short
 * overload forwards with a null user state, and the long one lazily creates a cached
 * SendOrPostCallback field and calls InvokeAsync. The private On...Completed handler then wraps
 * the base class's completion data in a typed event argument and raises the matching Completed
 * event. Operation name strings, argument order and attribute metadata must agree with each other
 * and with the service contract.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Passing null as user state means a DealerReturnSelectCompleted handler cannot tell
        /// overlapping calls apart by their state object; use the longer overload when several
        /// requests may be in flight.
        /// </summary>
        public void DealerReturnSelectAsync(string strDealerCode, int DealerReturnID, int DealerID) {
            this.DealerReturnSelectAsync(strDealerCode, DealerReturnID, DealerID, null);
        }
        
        /// <summary>
        /// Returns at once without waiting for the service; the outcome reaches the caller only
        /// through the DealerReturnSelectCompleted event, raised from
        /// OnDealerReturnSelectOperationCompleted.
        /// </summary>
        public void DealerReturnSelectAsync(string strDealerCode, int DealerReturnID, int DealerID, object userState) {
            // The callback delegate is built on first use and kept in the field, so every later
            // call reuses the same instance.
            if ((this.DealerReturnSelectOperationCompleted == null)) {
                this.DealerReturnSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnSelectOperationCompleted);
            }
            // InvokeAsync looks up the request metadata by this name on the class, so the string
            // must match a method here that carries the SOAP attribute, and the array must follow
            // that method's parameter order.
            this.InvokeAsync("DealerReturnSelect", new object[] {
                        strDealerCode,
                        DealerReturnID,
                        DealerID}, this.DealerReturnSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called through the callback when the request finishes; arg is the
        /// InvokeCompletedEventArgs built by the base class, carrying the raw result array, any
        /// exception, the cancelled flag and the caller's user state.
        /// </summary>
        private void OnDealerReturnSelectOperationCompleted(object arg) {
            // With no subscriber the result, including any error, is discarded without notice.
            if ((this.DealerReturnSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are handed over unchanged; reading the
                // returned DataSet out of Results is left to the typed event args class.
                this.DealerReturnSelectCompleted(this, new DealerReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The attribute fixes the SOAP action and the request and response namespaces; Literal
        /// with Wrapped means the two arguments travel as child elements of one element named after
        /// the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceivedItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnReceivedItemList(string strDealerCode, int DealerReturnID) {
            // Invoke blocks until the response arrives and throws on a transport failure or a SOAP
            // fault, so this method either returns a result or raises, never a partial value.
            object[] results = this.Invoke("DealerReturnReceivedItemList", new object[] {
                        strDealerCode,
                        DealerReturnID});
            // Element 0 always holds the operation's return value; a null response element yields
            // a null DataSet rather than an exception, because the cast is to a reference type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state; see the longer overload for how the result is
        /// delivered.
        /// </summary>
        public void DealerReturnReceivedItemListAsync(string strDealerCode, int DealerReturnID) {
            this.DealerReturnReceivedItemListAsync(strDealerCode, DealerReturnID, null);
        }
        
        /// <summary>
        /// Non-blocking counterpart of DealerReturnReceivedItemList; the DataSet arrives later
        /// through DealerReturnReceivedItemListCompleted.
        /// </summary>
        public void DealerReturnReceivedItemListAsync(string strDealerCode, int DealerReturnID, object userState) {
            // The cached callback is created once per proxy instance and shared by all
            // asynchronous calls of this operation.
            if ((this.DealerReturnReceivedItemListOperationCompleted == null)) {
                this.DealerReturnReceivedItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceivedItemListOperationCompleted);
            }
            // Uses the same operation name and argument order as the synchronous method, so both
            // forms produce the same request body.
            this.InvokeAsync("DealerReturnReceivedItemList", new object[] {
                        strDealerCode,
                        DealerReturnID}, this.DealerReturnReceivedItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion data for DealerReturnReceivedItemList on the context the base
        /// class posts to.
        /// </summary>
        private void OnDealerReturnReceivedItemListOperationCompleted(object arg) {
            // Without a subscriber the completed result is dropped.
            if ((this.DealerReturnReceivedItemListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Errors are not thrown here; a failed call is reported through the Error property
                // of the event arguments.
                this.DealerReturnReceivedItemListCompleted(this, new DealerReturnReceivedItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute makes the serializer read the response element as base64 text and
        /// decode it into the byte array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnListForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerReturnListForManagerByte(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode) {
            // Both DateTime values are always sent, so every request carries a date range; how the
            // service treats default dates is up to the service.
            object[] results = this.Invoke("DealerReturnListForManagerByte", new object[] {
                        sDealer,
                        sRANumber,
                        sProduct,
                        sTrackableNumber,
                        FromDate,
                        ToDate,
                        iProductCategoryID,
                        strDealerCode});
            // The cast keeps a null element as a null array; a non-null value is the decoded
            // base64 payload.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state to the overload that starts the request.
        /// </summary>
        public void DealerReturnListForManagerByteAsync(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode) {
            this.DealerReturnListForManagerByteAsync(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts DealerReturnListForManagerByte without blocking; the bytes arrive through
        /// DealerReturnListForManagerByteCompleted.
        /// </summary>
        public void DealerReturnListForManagerByteAsync(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode, object userState) {
            // Lazy creation of the callback field, reused by later calls of this operation.
            if ((this.DealerReturnListForManagerByteOperationCompleted == null)) {
                this.DealerReturnListForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnListForManagerByteOperationCompleted);
            }
            // The argument array mirrors the synchronous method's parameter list position by
            // position; swapping two strings here would silently send each value under the other's
            // element name.
            this.InvokeAsync("DealerReturnListForManagerByte", new object[] {
                        sDealer,
                        sRANumber,
                        sProduct,
                        sTrackableNumber,
                        FromDate,
                        ToDate,
                        iProductCategoryID,
                        strDealerCode}, this.DealerReturnListForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base class completion data into the typed args for the byte-returning
        /// operation.
        /// </summary>
        private void OnDealerReturnListForManagerByteOperationCompleted(object arg) {
            // No subscriber means the returned bytes are lost.
            if ((this.DealerReturnListForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array is passed on; the byte array is taken from it by the event
                // args class.
                this.DealerReturnListForManagerByteCompleted(this, new DealerReturnListForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same action prefix and namespaces as the other operations; only the action's final
        /// segment and the method name distinguish this DataSet-returning list from the byte
        /// variant.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnListForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnListForManager(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode) {
            // The eight filters are placed in the request in declared order, matching the wrapped
            // element order the attribute metadata describes.
            object[] results = this.Invoke("DealerReturnListForManager", new object[] {
                        sDealer,
                        sRANumber,
                        sProduct,
                        sTrackableNumber,
                        FromDate,
                        ToDate,
                        iProductCategoryID,
                        strDealerCode});
            // A null response element gives a null DataSet; callers must check before reading
            // tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DealerReturnListForManagerAsync(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode) {
            this.DealerReturnListForManagerAsync(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of DealerReturnListForManager, completed through
        /// DealerReturnListForManagerCompleted.
        /// </summary>
        public void DealerReturnListForManagerAsync(string sDealer, string sRANumber, string sProduct, string sTrackableNumber, System.DateTime FromDate, System.DateTime ToDate, int iProductCategoryID, string strDealerCode, object userState) {
            // The callback field is filled on the first asynchronous call and kept for every later
            // one.
            if ((this.DealerReturnListForManagerOperationCompleted == null)) {
                this.DealerReturnListForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnListForManagerOperationCompleted);
            }
            // Order and name must stay identical to the synchronous call so both map to the same
            // service operation.
            this.InvokeAsync("DealerReturnListForManager", new object[] {
                        sDealer,
                        sRANumber,
                        sProduct,
                        sTrackableNumber,
                        FromDate,
                        ToDate,
                        iProductCategoryID,
                        strDealerCode}, this.DealerReturnListForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of DealerReturnListForManager and raises its typed event.
        /// </summary>
        private void OnDealerReturnListForManagerOperationCompleted(object arg) {
            // The event is only raised when at least one handler is attached.
            if ((this.DealerReturnListForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled is true when the call was aborted before completing; Error carries any
                // failure from the request.
                this.DealerReturnListForManagerCompleted(this, new DealerReturnListForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a batch of return IDs in one request together with a target status and an
        /// employee; the bool reply and the ref string come back in the same response.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnComplete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DealerReturnComplete(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, ref string sError, string strDealerCode) {
            // sError is included in the request because a ref parameter travels in both
            // directions; the service receives its current value.
            object[] results = this.Invoke("DealerReturnComplete", new object[] {
                        DealerReturnIDs,
                        DealerReturnStatusID,
                        EmployeeID,
                        sError,
                        strDealerCode});
            // Element 1 holds the returned sError because the return value always takes element 0
            // and ref or out values follow in declaration order; if Invoke throws, this line never
            // runs and sError keeps its input value.
            sError = ((string)(results[1]));
            // Unboxing to bool throws NullReferenceException if the element is null, unlike the
            // DataSet casts in the other methods.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Here sError is taken by value, so no caller variable is updated; the string the service
        /// returns travels in the Results array handed to the completed event args.
        /// </summary>
        public void DealerReturnCompleteAsync(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, string sError, string strDealerCode) {
            this.DealerReturnCompleteAsync(DealerReturnIDs, DealerReturnStatusID, EmployeeID, sError, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts DealerReturnComplete without blocking; the bool and the returned sError reach the
        /// caller through DealerReturnCompleteCompleted.
        /// </summary>
        public void DealerReturnCompleteAsync(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, string sError, string strDealerCode, object userState) {
            // Callback is created once and then reused for every DealerReturnComplete call on this
            // instance.
            if ((this.DealerReturnCompleteOperationCompleted == null)) {
                this.DealerReturnCompleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnCompleteOperationCompleted);
            }
            // The argument array has the same five entries in the same order as the synchronous
            // method, including sError as sent.
            this.InvokeAsync("DealerReturnComplete", new object[] {
                        DealerReturnIDs,
                        DealerReturnStatusID,
                        EmployeeID,
                        sError,
                        strDealerCode}, this.DealerReturnCompleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds the typed completion args for DealerReturnComplete, which receive both result
        /// elements.
        /// </summary>
        private void OnDealerReturnCompleteOperationCompleted(object arg) {
            if ((this.DealerReturnCompleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results still holds two elements here, the bool at index 0 and the returned
                // string at index 1.
                this.DealerReturnCompleteCompleted(this, new DealerReturnCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// One request applies a single status, employee, note, site and workstation to every ID in
        /// the array; the service answers with a single bool for the whole batch.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnUpdateStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DealerReturnUpdateStatus(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, string Note, int LoginSiteID, int LoginWorkstationID, string strDealerCode) {
            // An empty ID array is still sent as a request; whether that counts as success is
            // decided by the service.
            object[] results = this.Invoke("DealerReturnUpdateStatus", new object[] {
                        DealerReturnIDs,
                        DealerReturnStatusID,
                        EmployeeID,
                        Note,
                        LoginSiteID,
                        LoginWorkstationID,
                        strDealerCode});
            // Unboxing a null element to bool would throw NullReferenceException rather than
            // return false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DealerReturnUpdateStatusAsync(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, string Note, int LoginSiteID, int LoginWorkstationID, string strDealerCode) {
            this.DealerReturnUpdateStatusAsync(DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of DealerReturnUpdateStatus, completed through
        /// DealerReturnUpdateStatusCompleted.
        /// </summary>
        public void DealerReturnUpdateStatusAsync(int[] DealerReturnIDs, int DealerReturnStatusID, int EmployeeID, string Note, int LoginSiteID, int LoginWorkstationID, string strDealerCode, object userState) {
            // Cached on first use so repeated status updates share one callback delegate.
            if ((this.DealerReturnUpdateStatusOperationCompleted == null)) {
                this.DealerReturnUpdateStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnUpdateStatusOperationCompleted);
            }
            // All seven values are sent in the synchronous method's order.
            this.InvokeAsync("DealerReturnUpdateStatus", new object[] {
                        DealerReturnIDs,
                        DealerReturnStatusID,
                        EmployeeID,
                        Note,
                        LoginSiteID,
                        LoginWorkstationID,
                        strDealerCode}, this.DealerReturnUpdateStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DealerReturnUpdateStatusCompleted with the bool result inside the typed args.
        /// </summary>
        private void OnDealerReturnUpdateStatusOperationCompleted(object arg) {
            // Without a handler the outcome of the status update, success or error, goes
            // unreported.
            if ((this.DealerReturnUpdateStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnUpdateStatusCompleted(this, new DealerReturnUpdateStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionReturnDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnectionReturnDetail(int DealerConnectionReturnID, string DealerCode) {
            // Invoke sends the two values as child elements of the wrapped request and blocks for
            // the reply.
            object[] results = this.Invoke("DealerConnectionReturnDetail", new object[] {
                        DealerConnectionReturnID,
                        DealerCode});
            // Element 0 carries the detail DataSet, or null if the response element is empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DealerConnectionReturnDetailAsync(int DealerConnectionReturnID, string DealerCode) {
            this.DealerConnectionReturnDetailAsync(DealerConnectionReturnID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of DealerConnectionReturnDetail, answered through
        /// DealerConnectionReturnDetailCompleted.
        /// </summary>
        public void DealerConnectionReturnDetailAsync(int DealerConnectionReturnID, string DealerCode, object userState) {
            // The callback field is built once and reused.
            if ((this.DealerConnectionReturnDetailOperationCompleted == null)) {
                this.DealerConnectionReturnDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnectionReturnDetailOperationCompleted);
            }
            this.InvokeAsync("DealerConnectionReturnDetail", new object[] {
                        DealerConnectionReturnID,
                        DealerCode}, this.DealerConnectionReturnDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data for DealerConnectionReturnDetail in its typed args and raises
        /// the event if anyone listens.
        /// </summary>
        private void OnDealerConnectionReturnDetailOperationCompleted(object arg) {
            if ((this.DealerConnectionReturnDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerConnectionReturnDetailCompleted(this, new DealerConnectionReturnDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionReturnSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnectionReturnSave(System.Data.DataSet dsChanges, int ConnectionID, string DealerCode) {
            // The DataSet, connection ID and dealer code are sent in that order in one wrapped
            // request.
            object[] results = this.Invoke("DealerConnectionReturnSave", new object[] {
                        dsChanges,
                        ConnectionID,
                        DealerCode});
            // The service's reply is a separate DataSet from element 0; the dsChanges object
            // passed in is not updated from it by this method.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DealerConnectionReturnSaveAsync(System.Data.DataSet dsChanges, int ConnectionID, string DealerCode) {
            this.DealerConnectionReturnSaveAsync(dsChanges, ConnectionID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of DealerConnectionReturnSave; the caller must not assume the changes
        /// are saved until DealerConnectionReturnSaveCompleted reports no error.
        /// </summary>
        public void DealerConnectionReturnSaveAsync(System.Data.DataSet dsChanges, int ConnectionID, string DealerCode, object userState) {
            // Lazy, one-time creation of the shared callback.
            if ((this.DealerConnectionReturnSaveOperationCompleted == null)) {
                this.DealerConnectionReturnSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnectionReturnSaveOperationCompleted);
            }
            // The DataSet is serialized when the request is written, so changes made to it after
            // this call may or may not be included.
            this.InvokeAsync("DealerConnectionReturnSave", new object[] {
                        dsChanges,
                        ConnectionID,
                        DealerCode}, this.DealerConnectionReturnSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DealerConnectionReturnSaveCompleted with the service's returned DataSet in
        /// Results.
        /// </summary>
        private void OnDealerConnectionReturnSaveOperationCompleted(object arg) {
            if ((this.DealerConnectionReturnSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerConnectionReturnSaveCompleted(this, new DealerConnectionReturnSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceProtectionLookupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PriceProtectionLookupList(string strDealerCode) {
            // The single argument is still wrapped in a one-element array because Invoke always
            // takes parameters as an object array.
            object[] results = this.Invoke("PriceProtectionLookupList", new object[] {
                        strDealerCode});
            // Null response element gives a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PriceProtectionLookupListAsync(string strDealerCode) {
            this.PriceProtectionLookupListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of PriceProtectionLookupList, completed through
        /// PriceProtectionLookupListCompleted.
        /// </summary>
        public void PriceProtectionLookupListAsync(string strDealerCode, object userState) {
            // Callback is created once and reused.
            if ((this.PriceProtectionLookupListOperationCompleted == null)) {
                this.PriceProtectionLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPriceProtectionLookupListOperationCompleted);
            }
            this.InvokeAsync("PriceProtectionLookupList", new object[] {
                        strDealerCode}, this.PriceProtectionLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PriceProtectionLookupListCompleted when a handler is attached.
        /// </summary>
        private void OnPriceProtectionLookupListOperationCompleted(object arg) {
            if ((this.PriceProtectionLookupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PriceProtectionLookupListCompleted(this, new PriceProtectionLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceProtectionReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PriceProtectionReport(int SupplierID, int ProductID, System.DateTime PurchaseDateFrom, System.DateTime PurchaseDateTo, System.DateTime EffectiveDate, bool OnlyShowSaleDateBetween, System.DateTime SaleDateFrom, System.DateTime SaleDateTo, decimal PriceDrop, string strDealerCode) {
            // The order here must match the parameter list exactly, as three adjacent DateTime
            // pairs could be swapped without any compile error.
            object[] results = this.Invoke("PriceProtectionReport", new object[] {
                        SupplierID,
                        ProductID,
                        PurchaseDateFrom,
                        PurchaseDateTo,
                        EffectiveDate,
                        OnlyShowSaleDateBetween,
                        SaleDateFrom,
                        SaleDateTo,
                        PriceDrop,
                        strDealerCode});
            // Element 0 holds the report DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PriceProtectionReportAsync(int SupplierID, int ProductID, System.DateTime PurchaseDateFrom, System.DateTime PurchaseDateTo, System.DateTime EffectiveDate, bool OnlyShowSaleDateBetween, System.DateTime SaleDateFrom, System.DateTime SaleDateTo, decimal PriceDrop, string strDealerCode) {
            this.PriceProtectionReportAsync(SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of PriceProtectionReport, answered through
        /// PriceProtectionReportCompleted.
        /// </summary>
        public void PriceProtectionReportAsync(int SupplierID, int ProductID, System.DateTime PurchaseDateFrom, System.DateTime PurchaseDateTo, System.DateTime EffectiveDate, bool OnlyShowSaleDateBetween, System.DateTime SaleDateFrom, System.DateTime SaleDateTo, decimal PriceDrop, string strDealerCode, object userState) {
            // The callback field is filled on first use only.
            if ((this.PriceProtectionReportOperationCompleted == null)) {
                this.PriceProtectionReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPriceProtectionReportOperationCompleted);
            }
            // Mirrors the synchronous argument order, including PriceDrop as a decimal value.
            this.InvokeAsync("PriceProtectionReport", new object[] {
                        SupplierID,
                        ProductID,
                        PurchaseDateFrom,
                        PurchaseDateTo,
                        EffectiveDate,
                        OnlyShowSaleDateBetween,
                        SaleDateFrom,
                        SaleDateTo,
                        PriceDrop,
                        strDealerCode}, this.PriceProtectionReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps PriceProtectionReport completion data in its typed args and raises the event.
        /// </summary>
        private void OnPriceProtectionReportOperationCompleted(object arg) {
            if ((this.PriceProtectionReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PriceProtectionReportCompleted(this, new PriceProtectionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnItems(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Invoke serializes each filter in this order under the matching wrapped element.
            object[] results = this.Invoke("ListDealerReturnItems", new object[] {
                        iDealerID,
                        iDepartmentID,
                        sTrackableNumber,
                        iProductCategoryID,
                        sProductName,
                        sInvoiceNo,
                        FromDate,
                        ToDate,
                        strDealerCode});
            // A null response element gives a null DataSet rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void ListDealerReturnItemsAsync(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            this.ListDealerReturnItemsAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ListDealerReturnItems, completed through
        /// ListDealerReturnItemsCompleted.
        /// </summary>
        public void ListDealerReturnItemsAsync(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            // Callback is built once and reused for every later call.
            if ((this.ListDealerReturnItemsOperationCompleted == null)) {
                this.ListDealerReturnItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnItemsOperationCompleted);
            }
            this.InvokeAsync("ListDealerReturnItems", new object[] {
                        iDealerID,
                        iDepartmentID,
                        sTrackableNumber,
                        iProductCategoryID,
                        sProductName,
                        sInvoiceNo,
                        FromDate,
                        ToDate,
                        strDealerCode}, this.ListDealerReturnItemsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListDealerReturnItemsCompleted with the list in Results, or with Error set on
        /// failure.
        /// </summary>
        private void OnListDealerReturnItemsOperationCompleted(object arg) {
            if ((this.ListDealerReturnItemsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnItemsCompleted(this, new ListDealerReturnItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnetionsErrorUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnetionsErrorUpdate(System.Data.DataSet dsImportData, string CDealerCode, int iImportedDealerID) {
            // The import DataSet, dealer code and imported dealer ID travel in one wrapped
            // request.
            object[] results = this.Invoke("DealerConnetionsErrorUpdate", new object[] {
                        dsImportData,
                        CDealerCode,
                        iImportedDealerID});
            // The returned DataSet is a new object from the response, separate from dsImportData.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void DealerConnetionsErrorUpdateAsync(System.Data.DataSet dsImportData, string CDealerCode, int iImportedDealerID) {
            this.DealerConnetionsErrorUpdateAsync(dsImportData, CDealerCode, iImportedDealerID, null);
        }
        
        /// <summary>
        /// Non-blocking form of DealerConnetionsErrorUpdate, completed through
        /// DealerConnetionsErrorUpdateCompleted.
        /// </summary>
        public void DealerConnetionsErrorUpdateAsync(System.Data.DataSet dsImportData, string CDealerCode, int iImportedDealerID, object userState) {
            // Lazy, one-time creation of the callback field.
            if ((this.DealerConnetionsErrorUpdateOperationCompleted == null)) {
                this.DealerConnetionsErrorUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnetionsErrorUpdateOperationCompleted);
            }
            this.InvokeAsync("DealerConnetionsErrorUpdate", new object[] {
                        dsImportData,
                        CDealerCode,
                        iImportedDealerID}, this.DealerConnetionsErrorUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DealerConnetionsErrorUpdateCompleted when a handler exists.
        /// </summary>
        private void OnDealerConnetionsErrorUpdateOperationCompleted(object arg) {
            if ((this.DealerConnetionsErrorUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerConnetionsErrorUpdateCompleted(this, new DealerConnetionsErrorUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateConnectionDirect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpdateConnectionDirect(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, int networkId, int CountryID) {
            // Argument order follows the parameter list; networkId comes before CountryID in both
            // this and the async form.
            object[] results = this.Invoke("UpdateConnectionDirect", new object[] {
                        dsImportData,
                        iServiceProviderIF,
                        LogedInEmployeeID,
                        LogedInSiteID,
                        CDealerCode,
                        networkId,
                        CountryID});
            // Element 0 holds the reply DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void UpdateConnectionDirectAsync(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, int networkId, int CountryID) {
            this.UpdateConnectionDirectAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID, null);
        }
        
        /// <summary>
        /// Non-blocking form of UpdateConnectionDirect, completed through
        /// UpdateConnectionDirectCompleted.
        /// </summary>
        public void UpdateConnectionDirectAsync(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, int networkId, int CountryID, object userState) {
            // Callback created once, then reused.
            if ((this.UpdateConnectionDirectOperationCompleted == null)) {
                this.UpdateConnectionDirectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateConnectionDirectOperationCompleted);
            }
            this.InvokeAsync("UpdateConnectionDirect", new object[] {
                        dsImportData,
                        iServiceProviderIF,
                        LogedInEmployeeID,
                        LogedInSiteID,
                        CDealerCode,
                        networkId,
                        CountryID}, this.UpdateConnectionDirectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises UpdateConnectionDirectCompleted with the base class's result data.
        /// </summary>
        private void OnUpdateConnectionDirectOperationCompleted(object arg) {
            if ((this.UpdateConnectionDirectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateConnectionDirectCompleted(this, new UpdateConnectionDirectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateConnection", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpdateConnection(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, System.Data.DataSet dtConnectionDefinition, int networkId, System.Data.DataSet dsCash, System.Data.DataSet dsProduct, int CountryID) {
            // Ten arguments in declared order; the DataSets sit at positions 0, 5, 7 and 8 and
            // must stay there to map to the right request elements.
            object[] results = this.Invoke("UpdateConnection", new object[] {
                        dsImportData,
                        iServiceProviderIF,
                        LogedInEmployeeID,
                        LogedInSiteID,
                        CDealerCode,
                        dtConnectionDefinition,
                        networkId,
                        dsCash,
                        dsProduct,
                        CountryID});
            // The result is a separate DataSet from element 0; none of the four input sets is
            // updated by this method.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void UpdateConnectionAsync(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, System.Data.DataSet dtConnectionDefinition, int networkId, System.Data.DataSet dsCash, System.Data.DataSet dsProduct, int CountryID) {
            this.UpdateConnectionAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID, null);
        }
        
        /// <summary>
        /// Non-blocking form of UpdateConnection, completed through UpdateConnectionCompleted.
        /// </summary>
        public void UpdateConnectionAsync(System.Data.DataSet dsImportData, int iServiceProviderIF, int LogedInEmployeeID, int LogedInSiteID, string CDealerCode, System.Data.DataSet dtConnectionDefinition, int networkId, System.Data.DataSet dsCash, System.Data.DataSet dsProduct, int CountryID, object userState) {
            // The callback field is filled once and shared by later calls.
            if ((this.UpdateConnectionOperationCompleted == null)) {
                this.UpdateConnectionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateConnectionOperationCompleted);
            }
            this.InvokeAsync("UpdateConnection", new object[] {
                        dsImportData,
                        iServiceProviderIF,
                        LogedInEmployeeID,
                        LogedInSiteID,
                        CDealerCode,
                        dtConnectionDefinition,
                        networkId,
                        dsCash,
                        dsProduct,
                        CountryID}, this.UpdateConnectionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises UpdateConnectionCompleted when a handler is attached; otherwise the result is
        /// discarded.
        /// </summary>
        private void OnUpdateConnectionOperationCompleted(object arg) {
            if ((this.UpdateConnectionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateConnectionCompleted(this, new UpdateConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTrackableList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductByTrackableList(string TrackableNo, int ProductTypeID, string strDealerCode) {
            // Invoke blocks until the service replies and throws on a fault or transport error.
            object[] results = this.Invoke("ProductByTrackableList", new object[] {
                        TrackableNo,
                        ProductTypeID,
                        strDealerCode});
            // Element 0 holds the matching products as a DataSet, or null if the response element
            // is empty.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
