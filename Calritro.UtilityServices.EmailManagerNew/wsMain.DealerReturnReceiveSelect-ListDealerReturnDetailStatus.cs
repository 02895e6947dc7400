/*
 * Client-side SOAP proxy methods for a dealer-return web service: each remote operation gets a
 * blocking method plus a pair of event-based asynchronous methods and a private completion
 * handler. The blocking method packs its arguments into an object array in declaration order,
 * hands them to SoapHttpClientProtocol.Invoke under the operation's name, and casts the first
 * returned element to DataSet or byte[]. The asynchronous path lazily creates one
 * SendOrPostCallback per operation, starts InvokeAsync with the same argument array, and later
 * receives InvokeCompletedEventArgs. The handler then repackages that into a per-operation
 * completed event. Every call carries the dealer code as its last wire parameter.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    #pragma warning disable 1591
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The SOAP action and the wrapper element's namespace come from this attribute, not from
        /// the method body. Literal use with Wrapped style means the request is a single element
        /// named after the operation whose children are the parameters, with no SOAP-encoding type
        /// annotations.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnReceiveSelect(int iSaleOrderId, string strGRANumber, int DealerID, string strDealerCode, string RONo) {
            // Invoke finds this method's metadata by the name string, so the string must stay
            // equal to the C# method name (or its MessageName). The array must list values in the
            // same order as the method's parameters, because they are matched by position; for
            // example iSaleOrderId becomes the first child element and RONo the fifth.
            object[] results = this.Invoke("DealerReturnReceiveSelect", new object[] {
                        iSaleOrderId,
                        strGRANumber,
                        DealerID,
                        strDealerCode,
                        RONo});
            // With the wrapped response the return value is placed first in the results array, so
            // index 0 holds the DataSet. A null result element comes back as null; a SOAP fault or
            // transport failure surfaces as an exception from Invoke before this line runs.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Shorthand that starts the call with no user state, so the completed event will report a
        /// null UserState and cannot tell overlapping calls apart.
        /// </summary>
        public void DealerReturnReceiveSelectAsync(int iSaleOrderId, string strGRANumber, int DealerID, string strDealerCode, string RONo) {
            this.DealerReturnReceiveSelectAsync(iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo, null);
        }
        
        /// <summary>
        /// Returns immediately; the result arrives only through the completion handler, and is
        /// dropped if nothing has subscribed to the completed event by then.
        /// </summary>
        public void DealerReturnReceiveSelectAsync(int iSaleOrderId, string strGRANumber, int DealerID, string strDealerCode, string RONo, object userState) {
            // The callback delegate is created once on first use and cached in the field, so later
            // calls reuse the same instance instead of allocating a new one.
            if ((this.DealerReturnReceiveSelectOperationCompleted == null)) {
                this.DealerReturnReceiveSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveSelectOperationCompleted);
            }
            // InvokeAsync sends the same argument array as the blocking call and, when the
            // response or error arrives, posts the cached callback with an
            // InvokeCompletedEventArgs; userState travels unchanged into that object.
            this.InvokeAsync("DealerReturnReceiveSelect", new object[] {
                        iSaleOrderId,
                        strGRANumber,
                        DealerID,
                        strDealerCode,
                        RONo}, this.DealerReturnReceiveSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the lock-update operation: it has the same shape as the others in
        /// this class and is reached only through a callback created with a reference to it.
        /// </summary>
        private void OnDBUpdateLockOperationCompleted(object arg) {
            // If no handler is attached the completed result, including any error, is silently
            // discarded.
            if ((this.DBUpdateLockCompleted != null)) {
                // The framework always passes InvokeCompletedEventArgs to these callbacks, so this
                // cast relies on that contract rather than checking the type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DBUpdateLockCompleted(this, new DBUpdateLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Forwards Results, Error, Cancelled and UserState unchanged into the operation-specific
        /// event args, so a subscriber sees the same error or cancellation that InvokeAsync
        /// recorded.
        /// </summary>
        private void OnDealerReturnReceiveSelectOperationCompleted(object arg) {
            if ((this.DealerReturnReceiveSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnReceiveSelectCompleted(this, new DealerReturnReceiveSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Detail lookup for a received return; both identifiers are plain ints, so the caller
        /// cannot omit one, and the service receives whatever value is passed, zero included.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnReceiveDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnReceiveDetail(int DealerReturnReceiveID, int DealerReturnReceiveDetailID, string strDealerCode) {
            // Three values go out in order: receive ID, receive-detail ID, dealer code.
            object[] results = this.Invoke("ListDealerReturnReceiveDetail", new object[] {
                        DealerReturnReceiveID,
                        DealerReturnReceiveDetailID,
                        strDealerCode});
            // The DataSet is a new object deserialized from the response XML, not a live view of
            // server data.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Delegates to the five-argument overload with a null state.
        /// </summary>
        public void ListDealerReturnReceiveDetailAsync(int DealerReturnReceiveID, int DealerReturnReceiveDetailID, string strDealerCode) {
            this.ListDealerReturnReceiveDetailAsync(DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy-delegate pattern as the other async starters; the field checked here is the
        /// one passed to InvokeAsync below.
        /// </summary>
        public void ListDealerReturnReceiveDetailAsync(int DealerReturnReceiveID, int DealerReturnReceiveDetailID, string strDealerCode, object userState) {
            // Creating the delegate only when the field is null keeps a single callback instance
            // per proxy for this operation.
            if ((this.ListDealerReturnReceiveDetailOperationCompleted == null)) {
                this.ListDealerReturnReceiveDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnReceiveDetailOperationCompleted);
            }
            // The operation name string here must match the one used by the blocking call so both
            // reach the same wire operation.
            this.InvokeAsync("ListDealerReturnReceiveDetail", new object[] {
                        DealerReturnReceiveID,
                        DealerReturnReceiveDetailID,
                        strDealerCode}, this.ListDealerReturnReceiveDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised on the context captured when InvokeAsync was called, so a UI subscriber can
        /// usually touch controls directly.
        /// </summary>
        private void OnListDealerReturnReceiveDetailOperationCompleted(object arg) {
            if ((this.ListDealerReturnReceiveDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnReceiveDetailCompleted(this, new ListDealerReturnReceiveDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Opens one receive record by sale order; takes only the order ID and dealer code, unlike
        /// the overload further down that is sent under a different message name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelected", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnReceiveOpenSelected(int SaleOrderID, string strDealerCode) {
            // The plain operation name selects this two-argument method, not the four-argument
            // overload, because that overload is registered under a distinct message name.
            object[] results = this.Invoke("DealerReturnReceiveOpenSelected", new object[] {
                        SaleOrderID,
                        strDealerCode});
            // Cast fails with InvalidCastException if the response element does not deserialize to
            // a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Calls the overload below with a null user state.
        /// </summary>
        public void DealerReturnReceiveOpenSelectedAsync(int SaleOrderID, string strDealerCode) {
            this.DealerReturnReceiveOpenSelectedAsync(SaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// The async starter keeps the unsuffixed name; its completion reaches the matching handler
        /// through the cached delegate.
        /// </summary>
        public void DealerReturnReceiveOpenSelectedAsync(int SaleOrderID, string strDealerCode, object userState) {
            if ((this.DealerReturnReceiveOpenSelectedOperationCompleted == null)) {
                this.DealerReturnReceiveOpenSelectedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveOpenSelectedOperationCompleted);
            }
            this.InvokeAsync("DealerReturnReceiveOpenSelected", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.DealerReturnReceiveOpenSelectedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler paired with the two-argument open call; it raises only that operation's
        /// completed event.
        /// </summary>
        private void OnDealerReturnReceiveOpenSelectedOperationCompleted(object arg) {
            if ((this.DealerReturnReceiveOpenSelectedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnReceiveOpenSelectedCompleted(this, new DealerReturnReceiveOpenSelectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns raw bytes instead of a DataSet; the return attribute marks the response element
        /// as base64Binary, so XmlSerializer decodes the base64 text into this array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelectedCompressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerReturnReceiveOpenSelectedCompressed(int SaleOrderID, bool GetCustomerInfo, bool GetInvoiceData, int InvoiceID, bool GetSaleData, string strDealerCode) {
            // Six values go out in order; the three flags and the invoice ID are always sent,
            // since bool and int cannot be left out of the request.
            object[] results = this.Invoke("DealerReturnReceiveOpenSelectedCompressed", new object[] {
                        SaleOrderID,
                        GetCustomerInfo,
                        GetInvoiceData,
                        InvoiceID,
                        GetSaleData,
                        strDealerCode});
            // The byte array is returned exactly as decoded; this class does nothing further with
            // it, so turning the bytes into usable data is left to the caller.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Passes all six arguments through and adds a null user state.
        /// </summary>
        public void DealerReturnReceiveOpenSelectedCompressedAsync(int SaleOrderID, bool GetCustomerInfo, bool GetInvoiceData, int InvoiceID, bool GetSaleData, string strDealerCode) {
            this.DealerReturnReceiveOpenSelectedCompressedAsync(SaleOrderID, GetCustomerInfo, GetInvoiceData, InvoiceID, GetSaleData, strDealerCode, null);
        }
        
        /// <summary>
        /// Same parameter list as the blocking version plus userState, which surfaces later as
        /// UserState on the completed event.
        /// </summary>
        public void DealerReturnReceiveOpenSelectedCompressedAsync(int SaleOrderID, bool GetCustomerInfo, bool GetInvoiceData, int InvoiceID, bool GetSaleData, string strDealerCode, object userState) {
            if ((this.DealerReturnReceiveOpenSelectedCompressedOperationCompleted == null)) {
                this.DealerReturnReceiveOpenSelectedCompressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveOpenSelectedCompressedOperationCompleted);
            }
            // Argument order here must stay identical to the blocking call's array, or the server
            // would receive values under the wrong element names.
            this.InvokeAsync("DealerReturnReceiveOpenSelectedCompressed", new object[] {
                        SaleOrderID,
                        GetCustomerInfo,
                        GetInvoiceData,
                        InvoiceID,
                        GetSaleData,
                        strDealerCode}, this.DealerReturnReceiveOpenSelectedCompressedOperationCompleted, userState);
        }
        
        /// <summary>
        /// The event args built here carry the byte-array result inside Results; a subscriber
        /// should check Error and Cancelled before reading it.
        /// </summary>
        private void OnDealerReturnReceiveOpenSelectedCompressedOperationCompleted(object arg) {
            if ((this.DealerReturnReceiveOpenSelectedCompressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnReceiveOpenSelectedCompressedCompleted(this, new DealerReturnReceiveOpenSelectedCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches a receive record's header together with its detail rows in one round trip, keyed
        /// by receive ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnReceiveHeaderAndDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnReceiveHeaderAndDetail(int DealerReturnReceiveID, string strDealerCode) {
            // Two values are sent: receive ID first, dealer code second.
            object[] results = this.Invoke("ListDealerReturnReceiveHeaderAndDetail", new object[] {
                        DealerReturnReceiveID,
                        strDealerCode});
            // Whatever tables the service returns arrive together in this single DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand for the async version.
        /// </summary>
        public void ListDealerReturnReceiveHeaderAndDetailAsync(int DealerReturnReceiveID, string strDealerCode) {
            this.ListDealerReturnReceiveHeaderAndDetailAsync(DealerReturnReceiveID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the request without blocking; a second call before the first completes starts a
        /// separate request.
        /// </summary>
        public void ListDealerReturnReceiveHeaderAndDetailAsync(int DealerReturnReceiveID, string strDealerCode, object userState) {
            if ((this.ListDealerReturnReceiveHeaderAndDetailOperationCompleted == null)) {
                this.ListDealerReturnReceiveHeaderAndDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnReceiveHeaderAndDetailOperationCompleted);
            }
            this.InvokeAsync("ListDealerReturnReceiveHeaderAndDetail", new object[] {
                        DealerReturnReceiveID,
                        strDealerCode}, this.ListDealerReturnReceiveHeaderAndDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the header-and-detail result to subscribers of its completed event.
        /// </summary>
        private void OnListDealerReturnReceiveHeaderAndDetailOperationCompleted(object arg) {
            if ((this.ListDealerReturnReceiveHeaderAndDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnReceiveHeaderAndDetailCompleted(this, new ListDealerReturnReceiveHeaderAndDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet of pending changes to the service and gets a DataSet back; the whole
        /// DSChanges object is serialized as XML into the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveSaveWithTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnReceiveSaveWithTransaction(System.Data.DataSet DSChanges, string strDealerCode) {
            // DSChanges is serialized at call time, so changes made to it after Invoke returns are
            // not part of this request.
            object[] results = this.Invoke("DealerReturnReceiveSaveWithTransaction", new object[] {
                        DSChanges,
                        strDealerCode});
            // The result is a separate object built from the response, so any values the service
            // sets appear here rather than in DSChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand for the async save.
        /// </summary>
        public void DealerReturnReceiveSaveWithTransactionAsync(System.Data.DataSet DSChanges, string strDealerCode) {
            this.DealerReturnReceiveSaveWithTransactionAsync(DSChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// In the async form DSChanges is serialized when the request is written, so the caller
        /// should not alter it while the call is outstanding.
        /// </summary>
        public void DealerReturnReceiveSaveWithTransactionAsync(System.Data.DataSet DSChanges, string strDealerCode, object userState) {
            if ((this.DealerReturnReceiveSaveWithTransactionOperationCompleted == null)) {
                this.DealerReturnReceiveSaveWithTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveSaveWithTransactionOperationCompleted);
            }
            // The change set and dealer code are passed in the same order as the blocking save.
            this.InvokeAsync("DealerReturnReceiveSaveWithTransaction", new object[] {
                        DSChanges,
                        strDealerCode}, this.DealerReturnReceiveSaveWithTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// A failed save shows up only as Error on the event args raised here; no exception reaches
        /// the code that started the call.
        /// </summary>
        private void OnDealerReturnReceiveSaveWithTransactionOperationCompleted(object arg) {
            if ((this.DealerReturnReceiveSaveWithTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnReceiveSaveWithTransactionCompleted(this, new DealerReturnReceiveSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Status list with only the dealer code as input; the request element therefore has a
        /// single child.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnStatus(string strDealerCode) {
            // Even a single argument is wrapped in a one-element array, since Invoke always takes
            // positional values.
            object[] results = this.Invoke("ListDealerReturnStatus", new object[] {
                        strDealerCode});
            // Index 0 is the only element carrying the return value for this operation.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void ListDealerReturnStatusAsync(string strDealerCode) {
            this.ListDealerReturnStatusAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy callback set-up as the other operations, keyed to this operation's own field.
        /// </summary>
        public void ListDealerReturnStatusAsync(string strDealerCode, object userState) {
            if ((this.ListDealerReturnStatusOperationCompleted == null)) {
                this.ListDealerReturnStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnStatusOperationCompleted);
            }
            // The one-element argument array mirrors the blocking call.
            this.InvokeAsync("ListDealerReturnStatus", new object[] {
                        strDealerCode}, this.ListDealerReturnStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the status-list completed event if anyone is listening.
        /// </summary>
        private void OnListDealerReturnStatusOperationCompleted(object arg) {
            if ((this.ListDealerReturnStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnStatusCompleted(this, new ListDealerReturnStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Search with ten inputs: ints, free-text strings and a date range. The DateTime
        /// parameters are non-nullable, so both dates are always serialized and a caller cannot
        /// leave the range open by omitting them.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItemSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnItemSearch(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDespatchRef, string strDealerCode) {
            // Order matters: dealer, department, trackable number, category, product name, invoice
            // number, from-date, to-date, despatch reference, dealer code; swapping two strings
            // would send each under the other's element.
            object[] results = this.Invoke("ListDealerReturnItemSearch", new object[] {
                        iDealerID,
                        iDepartmentID,
                        sTrackableNumber,
                        iProductCategoryID,
                        sProductName,
                        sInvoiceNo,
                        FromDate,
                        ToDate,
                        strDespatchRef,
                        strDealerCode});
            // The search result comes back as a single DataSet for all matches.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all ten search values and a null state.
        /// </summary>
        public void ListDealerReturnItemSearchAsync(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDespatchRef, string strDealerCode) {
            this.ListDealerReturnItemSearchAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode, null);
        }
        
        /// <summary>
        /// Takes the same ten search values plus userState, which the handler passes back so a
        /// caller can match results to the search that produced them.
        /// </summary>
        public void ListDealerReturnItemSearchAsync(int iDealerID, int iDepartmentID, string sTrackableNumber, int iProductCategoryID, string sProductName, string sInvoiceNo, System.DateTime FromDate, System.DateTime ToDate, string strDespatchRef, string strDealerCode, object userState) {
            if ((this.ListDealerReturnItemSearchOperationCompleted == null)) {
                this.ListDealerReturnItemSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnItemSearchOperationCompleted);
            }
            // The argument array must list the search fields in exactly the order used by the
            // blocking search.
            this.InvokeAsync("ListDealerReturnItemSearch", new object[] {
                        iDealerID,
                        iDepartmentID,
                        sTrackableNumber,
                        iProductCategoryID,
                        sProductName,
                        sInvoiceNo,
                        FromDate,
                        ToDate,
                        strDespatchRef,
                        strDealerCode}, this.ListDealerReturnItemSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the search completed event with whatever InvokeAsync recorded, including
        /// cancellation.
        /// </summary>
        private void OnListDealerReturnItemSearchOperationCompleted(object arg) {
            if ((this.ListDealerReturnItemSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnItemSearchCompleted(this, new ListDealerReturnItemSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Dealer lookup taking a customer ID and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerSimple", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerSimple(int iCustomerID, string strDealerCode) {
            // Customer ID goes first, dealer code second.
            object[] results = this.Invoke("ListDealerSimple", new object[] {
                        iCustomerID,
                        strDealerCode});
            // Returns the deserialized DataSet, or null if the response element was empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void ListDealerSimpleAsync(int iCustomerID, string strDealerCode) {
            this.ListDealerSimpleAsync(iCustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates this operation's callback before starting the call.
        /// </summary>
        public void ListDealerSimpleAsync(int iCustomerID, string strDealerCode, object userState) {
            if ((this.ListDealerSimpleOperationCompleted == null)) {
                this.ListDealerSimpleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerSimpleOperationCompleted);
            }
            // Sends the two values in the blocking call's order.
            this.InvokeAsync("ListDealerSimple", new object[] {
                        iCustomerID,
                        strDealerCode}, this.ListDealerSimpleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the dealer lookup result to its completed event.
        /// </summary>
        private void OnListDealerSimpleOperationCompleted(object arg) {
            if ((this.ListDealerSimpleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerSimpleCompleted(this, new ListDealerSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Detail lookup for a dealer return (as opposed to a received return), keyed by return ID
        /// and detail ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnDetail(int iDealerReturnID, int iDealerReturnDetailID, string strDealerCode) {
            // Return ID, detail ID, then dealer code.
            object[] results = this.Invoke("ListDealerReturnDetail", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        strDealerCode});
            // Cast of the first result element to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void ListDealerReturnDetailAsync(int iDealerReturnID, int iDealerReturnDetailID, string strDealerCode) {
            this.ListDealerReturnDetailAsync(iDealerReturnID, iDealerReturnDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Begins the detail lookup without blocking the caller.
        /// </summary>
        public void ListDealerReturnDetailAsync(int iDealerReturnID, int iDealerReturnDetailID, string strDealerCode, object userState) {
            if ((this.ListDealerReturnDetailOperationCompleted == null)) {
                this.ListDealerReturnDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnDetailOperationCompleted);
            }
            // Argument order matches the blocking detail lookup.
            this.InvokeAsync("ListDealerReturnDetail", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        strDealerCode}, this.ListDealerReturnDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the detail result, errors included, to subscribers.
        /// </summary>
        private void OnListDealerReturnDetailOperationCompleted(object arg) {
            if ((this.ListDealerReturnDetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnDetailCompleted(this, new ListDealerReturnDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name is spelled as it stands here, and both the SOAP action and the Invoke
        /// string use that spelling, so the C# name, this attribute and the server operation must
        /// change together or the call stops resolving.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnDeatailSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnDeatailSelect(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, string strDealerCode) {
            // The bAuthorisedOnly flag is always sent; a bool cannot be left out, so the caller is
            // always choosing true or false.
            object[] results = this.Invoke("DealerReturnDeatailSelect", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        bAuthorisedOnly,
                        strDealerCode});
            // Result element cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void DealerReturnDeatailSelectAsync(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, string strDealerCode) {
            this.DealerReturnDeatailSelectAsync(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode, null);
        }
        
        /// <summary>
        /// Passes the four detail-select arguments and the user state through to InvokeAsync.
        /// </summary>
        public void DealerReturnDeatailSelectAsync(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, string strDealerCode, object userState) {
            if ((this.DealerReturnDeatailSelectOperationCompleted == null)) {
                this.DealerReturnDeatailSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnDeatailSelectOperationCompleted);
            }
            // Keeps the same four-value order as the blocking select.
            this.InvokeAsync("DealerReturnDeatailSelect", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        bAuthorisedOnly,
                        strDealerCode}, this.DealerReturnDeatailSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the detail-select completed event.
        /// </summary>
        private void OnDealerReturnDeatailSelectOperationCompleted(object arg) {
            if ((this.DealerReturnDeatailSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnDeatailSelectCompleted(this, new DealerReturnDeatailSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Byte-array variant of the detail select that also takes a dealer ID; like the other
        /// base64Binary operation, the response text is decoded into bytes and returned without
        /// further handling.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnDeatailSelectWithDealerInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DealerReturnDeatailSelectWithDealerInfo(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, int iDealerID, string strDealerCode) {
            // Five values in order: return ID, detail ID, authorised-only flag, dealer ID, dealer
            // code.
            object[] results = this.Invoke("DealerReturnDeatailSelectWithDealerInfo", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        bAuthorisedOnly,
                        iDealerID,
                        strDealerCode});
            // Cast to byte[]; a null response element yields null here.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void DealerReturnDeatailSelectWithDealerInfoAsync(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, int iDealerID, string strDealerCode) {
            this.DealerReturnDeatailSelectWithDealerInfoAsync(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, iDealerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the byte-array request asynchronously with the given state.
        /// </summary>
        public void DealerReturnDeatailSelectWithDealerInfoAsync(int iDealerReturnID, int iDealerReturnDetailID, bool bAuthorisedOnly, int iDealerID, string strDealerCode, object userState) {
            if ((this.DealerReturnDeatailSelectWithDealerInfoOperationCompleted == null)) {
                this.DealerReturnDeatailSelectWithDealerInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnDeatailSelectWithDealerInfoOperationCompleted);
            }
            // Argument order must match the blocking call's array.
            this.InvokeAsync("DealerReturnDeatailSelectWithDealerInfo", new object[] {
                        iDealerReturnID,
                        iDealerReturnDetailID,
                        bAuthorisedOnly,
                        iDealerID,
                        strDealerCode}, this.DealerReturnDeatailSelectWithDealerInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// The byte-array result reaches subscribers inside the event args' Results.
        /// </summary>
        private void OnDealerReturnDeatailSelectWithDealerInfoOperationCompleted(object arg) {
            if ((this.DealerReturnDeatailSelectWithDealerInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnDeatailSelectWithDealerInfoCompleted(this, new DealerReturnDeatailSelectWithDealerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This overload shares its C# name with the two-argument open call, so MessageName gives
        /// it a distinct internal name. The SOAP action and request and response element names come
        /// from the attributes, so on the wire it is a separate operation from the unsuffixed one.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="DealerReturnReceiveOpenSelected1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelectedForNewDealerR" +
            "eturn", RequestElementName="DealerReturnReceiveOpenSelectedForNewDealerReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="DealerReturnReceiveOpenSelectedForNewDealerReturnResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("DealerReturnReceiveOpenSelectedForNewDealerReturnResult")]
        public System.Data.DataSet DealerReturnReceiveOpenSelected(int DealerReturnID, bool bGetCustomerData, bool bGetSaleData, string strDealerCode) {
            // Invoke is given the MessageName string rather than the C# name, because that is the
            // key under which this overload's metadata is registered; using the unsuffixed name
            // here would pick up the two-argument method instead.
            object[] results = this.Invoke("DealerReturnReceiveOpenSelected1", new object[] {
                        DealerReturnID,
                        bGetCustomerData,
                        bGetSaleData,
                        strDealerCode});
            // The return element name is set explicitly by the return attribute, and its content
            // is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The async pair carries the suffixed name, matching the MessageName used by Invoke.
        /// </summary>
        public void DealerReturnReceiveOpenSelected1Async(int DealerReturnID, bool bGetCustomerData, bool bGetSaleData, string strDealerCode) {
            this.DealerReturnReceiveOpenSelected1Async(DealerReturnID, bGetCustomerData, bGetSaleData, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses its own suffixed delegate field, so its completions never reach the two-argument
        /// open call's handler.
        /// </summary>
        public void DealerReturnReceiveOpenSelected1Async(int DealerReturnID, bool bGetCustomerData, bool bGetSaleData, string strDealerCode, object userState) {
            if ((this.DealerReturnReceiveOpenSelected1OperationCompleted == null)) {
                this.DealerReturnReceiveOpenSelected1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveOpenSelected1OperationCompleted);
            }
            // The suffixed operation name is passed here too, keeping sync and async calls on the
            // same wire operation.
            this.InvokeAsync("DealerReturnReceiveOpenSelected1", new object[] {
                        DealerReturnID,
                        bGetCustomerData,
                        bGetSaleData,
                        strDealerCode}, this.DealerReturnReceiveOpenSelected1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the suffixed completed event, separate from the event of the two-argument open
        /// call.
        /// </summary>
        private void OnDealerReturnReceiveOpenSelected1OperationCompleted(object arg) {
            if ((this.DealerReturnReceiveOpenSelected1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerReturnReceiveOpenSelected1Completed(this, new DealerReturnReceiveOpenSelected1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Reads a dealer return by ID for the given dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturn", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturn(int iDealerReturnID, string strDealerCode) {
            // Return ID first, dealer code second.
            object[] results = this.Invoke("ListDealerReturn", new object[] {
                        iDealerReturnID,
                        strDealerCode});
            // Result element cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state shorthand.
        /// </summary>
        public void ListDealerReturnAsync(int iDealerReturnID, string strDealerCode) {
            this.ListDealerReturnAsync(iDealerReturnID, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates the callback, then starts the list call.
        /// </summary>
        public void ListDealerReturnAsync(int iDealerReturnID, string strDealerCode, object userState) {
            if ((this.ListDealerReturnOperationCompleted == null)) {
                this.ListDealerReturnOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListDealerReturnOperationCompleted);
            }
            // Same two-value order as the blocking call.
            this.InvokeAsync("ListDealerReturn", new object[] {
                        iDealerReturnID,
                        strDealerCode}, this.ListDealerReturnOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the list result to its completed event.
        /// </summary>
        private void OnListDealerReturnOperationCompleted(object arg) {
            if ((this.ListDealerReturnCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListDealerReturnCompleted(this, new ListDealerReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Status list for dealer-return detail lines, taking only the dealer code; the file ends
        /// with its blocking form.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnDetailStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListDealerReturnDetailStatus(string strDealerCode) {
            // Single-element array holding the dealer code.
            object[] results = this.Invoke("ListDealerReturnDetailStatus", new object[] {
                        strDealerCode});
            // As with every blocking method here, the thread waits until the response arrives or
            // the call fails, then index 0 is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}

#pragma warning restore 1591
