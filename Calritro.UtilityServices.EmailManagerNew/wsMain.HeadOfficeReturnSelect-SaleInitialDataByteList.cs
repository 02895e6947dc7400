/*
 * Sends SOAP requests to the wsMain web service and returns its replies as DataSets or byte
 * arrays. The requests cover head-office returns, stock-return GRNs, login lookups and sale data,
 * and the transport comes from SoapHttpClientProtocol. Each blocking method puts its arguments
 * into an array for Invoke and casts the first element of the reply array. Most operations also
 * have two Async overloads that start the same request through InvokeAsync. On that path a
 * SendOrPostCallback is created once per operation, kept in a field of the instance and reused;
 * when the reply arrives it wraps the InvokeCompletedEventArgs in an operation-specific args
 * object and raises the matching event. Each request carries a dealer code string, and the wire
 * layout follows each method's SoapDocumentMethodAttribute (wrapped, literal, one request
 * namespace) and its parameter names.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnSelect(int HeadOfficeReturnID, string strDealerCode) {
            // Invoke finds the proxy method named by the string, writes the array in the same
            // order as that method's parameters, and blocks until the reply or a fault arrives. A
            // SOAP fault is thrown as an exception, not returned as null. Because values are
            // matched by position, a new or reordered parameter has to be changed in the signature
            // and in this array together.
            object[] results = this.Invoke("HeadOfficeReturnSelect", new object[] {
                        HeadOfficeReturnID,
                        strDealerCode});
            // Index 0 holds the return value, and with no out or ref parameters nothing else is in
            // the array. A missing result element makes the cast yield null instead of throwing,
            // so callers should check before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnSelectAsync(int HeadOfficeReturnID, string strDealerCode) {
            // A null userState means the completed event cannot tell this call apart from others
            // started the same way; use the three-argument overload when several selects may be in
            // flight at once.
            this.HeadOfficeReturnSelectAsync(HeadOfficeReturnID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnSelectAsync(int HeadOfficeReturnID, string strDealerCode, object userState) {
            // The callback is created on first async use and then kept in this field, so later
            // calls reuse one delegate. The check takes no lock, but two racing threads would only
            // build delegates that point at the same handler.
            if ((this.HeadOfficeReturnSelectOperationCompleted == null)) {
                this.HeadOfficeReturnSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnSelectOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background. The callback is
            // later posted through the synchronization context that was current here, so a call
            // started on a UI thread raises its event back on that thread. userState is passed to
            // the event args unchanged and is also the key that CancelAsync uses.
            this.InvokeAsync("HeadOfficeReturnSelect", new object[] {
                        HeadOfficeReturnID,
                        strDealerCode}, this.HeadOfficeReturnSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the background request finishes, whether it succeeded, failed or was
        /// cancelled; arg is the InvokeCompletedEventArgs supplied by the base class.
        /// </summary>
        private void OnHeadOfficeReturnSelectOperationCompleted(object arg) {
            // With no subscriber the outcome, including any error, is dropped silently, so the
            // handler must be attached before the Async method is called.
            if ((this.HeadOfficeReturnSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed into the operation-specific
                // args type so handlers get a typed result; the sender is this proxy instance.
                this.HeadOfficeReturnSelectCompleted(this, new HeadOfficeReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is written with its schema and row states, so rows marked Added, Modified
            // or Deleted reach the service as such. The returned DataSet is a new object read from
            // the reply, not the one passed in.
            object[] results = this.Invoke("HeadOfficeReturnUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is not merged into dsChanges here, so keeping the local copy in step with
            // the server's result is left to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState, as every shorter Async overload in this class does.
            this.HeadOfficeReturnUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Same lazy set-up as the select call, but with its own field and handler, so updates
            // and selects report through separate events.
            if ((this.HeadOfficeReturnUpdateOperationCompleted == null)) {
                this.HeadOfficeReturnUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnUpdateOperationCompleted);
            }
            // Failures that occur after the request starts appear in the Error property of the
            // completed args rather than as an exception from this method.
            this.InvokeAsync("HeadOfficeReturnUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.HeadOfficeReturnUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises HeadOfficeReturnUpdateCompleted with the reply; Cancelled is true when
        /// CancelAsync was called with this call's userState.
        /// </summary>
        private void OnHeadOfficeReturnUpdateOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnUpdateCompleted(this, new HeadOfficeReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnDetailProductSearch(int HeadOfficeReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode) {
            // Eleven values go out in signature order. The int filters and bReturnedProductsOnly
            // are value types and are always written, even when zero or false. A null string such
            // as BarCode or TrackableNumber is left out of the request, so the service sees no
            // element instead of an empty one.
            object[] results = this.Invoke("HeadOfficeReturnDetailProductSearch", new object[] {
                        HeadOfficeReturnID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode});
            // The tables and columns in the DataSet are set by the service; the proxy only
            // rebuilds whatever schema comes with the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnDetailProductSearchAsync(int HeadOfficeReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode) {
            // Convenience overload: the same eleven arguments with a null userState.
            this.HeadOfficeReturnDetailProductSearchAsync(HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnDetailProductSearchAsync(int HeadOfficeReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, object userState) {
            // The field is shared by every search started on this instance, so all of them report
            // through one handler and are told apart only by userState.
            if ((this.HeadOfficeReturnDetailProductSearchOperationCompleted == null)) {
                this.HeadOfficeReturnDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnDetailProductSearchOperationCompleted);
            }
            // The arguments are listed again in the same order as in the blocking method, and both
            // arrays must stay in step with each other and with the signature.
            this.InvokeAsync("HeadOfficeReturnDetailProductSearch", new object[] {
                        HeadOfficeReturnID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode}, this.HeadOfficeReturnDetailProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises HeadOfficeReturnDetailProductSearchCompleted; handlers read the search result or
        /// the error from the args, since nothing is returned from here.
        /// </summary>
        private void OnHeadOfficeReturnDetailProductSearchOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnDetailProductSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnDetailProductSearchCompleted(this, new HeadOfficeReturnDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNStatusList(short StockReturnGRNStatusID, string strDealerCode) {
            // StockReturnGRNStatusID is a short, so it is written as an xs:short element and
            // limited to -32768 through 32767, unlike the int IDs elsewhere in this class.
            object[] results = this.Invoke("StockReturnGRNStatusList", new object[] {
                        StockReturnGRNStatusID,
                        strDealerCode});
            // A null reply gives a null DataSet, not an empty one.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNStatusListAsync(short StockReturnGRNStatusID, string strDealerCode) {
            // Forwards with a null userState, so completions from this overload carry no caller
            // token.
            this.StockReturnGRNStatusListAsync(StockReturnGRNStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNStatusListAsync(short StockReturnGRNStatusID, string strDealerCode, object userState) {
            // This status-list request has its own delegate field, so its completions never reach
            // the reason-list or search handlers.
            if ((this.StockReturnGRNStatusListOperationCompleted == null)) {
                this.StockReturnGRNStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNStatusListOperationCompleted);
            }
            // The short ID is boxed into the object array and still written as xs:short, because
            // the type of the method parameter sets the XML type, not the boxed value.
            this.InvokeAsync("StockReturnGRNStatusList", new object[] {
                        StockReturnGRNStatusID,
                        strDealerCode}, this.StockReturnGRNStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNStatusListCompleted only if a handler is attached; otherwise the
        /// reply is discarded.
        /// </summary>
        private void OnStockReturnGRNStatusListOperationCompleted(object arg) {
            if ((this.StockReturnGRNStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNStatusListCompleted(this, new StockReturnGRNStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNReasonList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNReasonList(int StockReturnGRNReasonID, string strDealerCode) {
            // Same request shape as the status list except that the ID is an int rather than a
            // short, so the two lookups cannot share one argument type.
            object[] results = this.Invoke("StockReturnGRNReasonList", new object[] {
                        StockReturnGRNReasonID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNReasonListAsync(int StockReturnGRNReasonID, string strDealerCode) {
            // Null userState again; start overlapping reason lookups with the longer overload if
            // their results must be matched to requests.
            this.StockReturnGRNReasonListAsync(StockReturnGRNReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNReasonListAsync(int StockReturnGRNReasonID, string strDealerCode, object userState) {
            // Lazily creates and stores the reason-list callback once per proxy instance.
            if ((this.StockReturnGRNReasonListOperationCompleted == null)) {
                this.StockReturnGRNReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNReasonListOperationCompleted);
            }
            // The request runs in the background; the DataSet arrives through
            // StockReturnGRNReasonListCompleted.
            this.InvokeAsync("StockReturnGRNReasonList", new object[] {
                        StockReturnGRNReasonID,
                        strDealerCode}, this.StockReturnGRNReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the base-class completion args in StockReturnGRNReasonListCompletedEventArgs and
        /// raises the event when someone is listening.
        /// </summary>
        private void OnStockReturnGRNReasonListOperationCompleted(object arg) {
            if ((this.StockReturnGRNReasonListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNReasonListCompleted(this, new StockReturnGRNReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnOutstandingSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnOutstandingSearch(int StockReturnID, string Reference, int ReturnRegionID, int ReturnSiteID, int ReceivingSiteID, int StockReturnStatusID, int iTrackableItemID, string strDealerCode) {
            // Eight values in signature order. Reference is the only string filter apart from the
            // dealer code, and iTrackableItemID, like the other ints, is always sent even when
            // zero, so whether zero means no filter is decided by the service.
            object[] results = this.Invoke("StockReturnOutstandingSearch", new object[] {
                        StockReturnID,
                        Reference,
                        ReturnRegionID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        StockReturnStatusID,
                        iTrackableItemID,
                        strDealerCode});
            // The outstanding returns come back as a DataSet built from the schema in the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnOutstandingSearchAsync(int StockReturnID, string Reference, int ReturnRegionID, int ReturnSiteID, int ReceivingSiteID, int StockReturnStatusID, int iTrackableItemID, string strDealerCode) {
            // Passes all eight filters on with a null userState.
            this.StockReturnOutstandingSearchAsync(StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnOutstandingSearchAsync(int StockReturnID, string Reference, int ReturnRegionID, int ReturnSiteID, int ReceivingSiteID, int StockReturnStatusID, int iTrackableItemID, string strDealerCode, object userState) {
            // One callback field serves every outstanding-return search made on this instance.
            if ((this.StockReturnOutstandingSearchOperationCompleted == null)) {
                this.StockReturnOutstandingSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnOutstandingSearchOperationCompleted);
            }
            // Started without blocking; the completed handler receives the same DataSet the
            // blocking method would return.
            this.InvokeAsync("StockReturnOutstandingSearch", new object[] {
                        StockReturnID,
                        Reference,
                        ReturnRegionID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        StockReturnStatusID,
                        iTrackableItemID,
                        strDealerCode}, this.StockReturnOutstandingSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnOutstandingSearchCompleted with the typed args built from the
        /// completed request.
        /// </summary>
        private void OnStockReturnOutstandingSearchOperationCompleted(object arg) {
            if ((this.StockReturnOutstandingSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnOutstandingSearchCompleted(this, new StockReturnOutstandingSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNSearch(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, int iTrackableItemID, string strDealerCode) {
            // Seven values in signature order: GRNID, Reference, the two site IDs, GRNStatusID,
            // iTrackableItemID and the dealer code.
            object[] results = this.Invoke("StockReturnGRNSearch", new object[] {
                        GRNID,
                        Reference,
                        ReturnSiteID,
                        ReceivingSiteID,
                        GRNStatusID,
                        iTrackableItemID,
                        strDealerCode});
            // The matching GRN rows come back as a DataSet, or null when the reply has no result
            // element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNSearchAsync(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, int iTrackableItemID, string strDealerCode) {
            // Forwards the seven filters with a null userState.
            this.StockReturnGRNSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNSearchAsync(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, int iTrackableItemID, string strDealerCode, object userState) {
            // The GRN search keeps its own delegate field, separate from the advanced search
            // below.
            if ((this.StockReturnGRNSearchOperationCompleted == null)) {
                this.StockReturnGRNSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNSearchOperationCompleted);
            }
            // Same seven values in the same order as the blocking call.
            this.InvokeAsync("StockReturnGRNSearch", new object[] {
                        GRNID,
                        Reference,
                        ReturnSiteID,
                        ReceivingSiteID,
                        GRNStatusID,
                        iTrackableItemID,
                        strDealerCode}, this.StockReturnGRNSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNSearchCompleted; any failure is in the args' Error property.
        /// </summary>
        private void OnStockReturnGRNSearchOperationCompleted(object arg) {
            if ((this.StockReturnGRNSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNSearchCompleted(this, new StockReturnGRNSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNAdvancedSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNAdvancedSearch(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate) {
            // Unlike the other searches here, strDealerCode comes sixth rather than last and is
            // followed by Product and the two dates, and the array follows that order. Fromdate
            // and ToDate are written as xs:dateTime and keep their DateTimeKind, so local, UTC and
            // unspecified values are written differently.
            object[] results = this.Invoke("StockReturnGRNAdvancedSearch", new object[] {
                        GRNID,
                        Reference,
                        ReturnSiteID,
                        ReceivingSiteID,
                        GRNStatusID,
                        strDealerCode,
                        Product,
                        Fromdate,
                        ToDate});
            // The advanced search result is returned as a DataSet with whatever columns the
            // service includes.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNAdvancedSearchAsync(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate) {
            // Keeps the same argument order, dealer code before Product and the dates, and adds a
            // null userState.
            this.StockReturnGRNAdvancedSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNAdvancedSearchAsync(int GRNID, string Reference, int ReturnSiteID, int ReceivingSiteID, int GRNStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate, object userState) {
            // Lazily creates the advanced-search callback, separate from the plain GRN search.
            if ((this.StockReturnGRNAdvancedSearchOperationCompleted == null)) {
                this.StockReturnGRNAdvancedSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNAdvancedSearchOperationCompleted);
            }
            // Repeats the signature order for the async request, so any change to the parameter
            // list must be made here as well.
            this.InvokeAsync("StockReturnGRNAdvancedSearch", new object[] {
                        GRNID,
                        Reference,
                        ReturnSiteID,
                        ReceivingSiteID,
                        GRNStatusID,
                        strDealerCode,
                        Product,
                        Fromdate,
                        ToDate}, this.StockReturnGRNAdvancedSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNAdvancedSearchCompleted when a handler is attached.
        /// </summary>
        private void OnStockReturnGRNAdvancedSearchOperationCompleted(object arg) {
            if ((this.StockReturnGRNAdvancedSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNAdvancedSearchCompleted(this, new StockReturnGRNAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNSelect(int GRNID, string strDealerCode) {
            // Fetches one GRN by GRNID; the two values go out in signature order.
            object[] results = this.Invoke("StockReturnGRNSelect", new object[] {
                        GRNID,
                        strDealerCode});
            // The GRN comes back as a DataSet whose tables are set by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNSelectAsync(int GRNID, string strDealerCode) {
            // Forwards with a null userState.
            this.StockReturnGRNSelectAsync(GRNID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNSelectAsync(int GRNID, string strDealerCode, object userState) {
            // This field is set once and reused by every async GRN select on this instance.
            if ((this.StockReturnGRNSelectOperationCompleted == null)) {
                this.StockReturnGRNSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNSelectOperationCompleted);
            }
            // The GRN select runs in the background, and its reply is delivered through
            // StockReturnGRNSelectCompleted.
            this.InvokeAsync("StockReturnGRNSelect", new object[] {
                        GRNID,
                        strDealerCode}, this.StockReturnGRNSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNSelectCompleted when a handler is attached.
        /// </summary>
        private void OnStockReturnGRNSelectOperationCompleted(object arg) {
            if ((this.StockReturnGRNSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNSelectCompleted(this, new StockReturnGRNSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // As with the head-office update, dsChanges is written with its row states, and the
            // reply is a separate DataSet read from the response.
            object[] results = this.Invoke("StockReturnGRNUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is not merged into dsChanges; the caller decides what to do
            // with it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.StockReturnGRNUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // GRN updates report through their own field and handler, apart from GRN selects and
            // searches.
            if ((this.StockReturnGRNUpdateOperationCompleted == null)) {
                this.StockReturnGRNUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNUpdateOperationCompleted);
            }
            // Errors raised while the update is processed come back in the completed args' Error
            // property instead of being thrown here.
            this.InvokeAsync("StockReturnGRNUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.StockReturnGRNUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNUpdateCompleted, with Cancelled set when CancelAsync stopped the
        /// request.
        /// </summary>
        private void OnStockReturnGRNUpdateOperationCompleted(object arg) {
            if ((this.StockReturnGRNUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNUpdateCompleted(this, new StockReturnGRNUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockReturnGRNDetailProductSearch(int GRNID, int StockReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode) {
            // The same filters as the head-office detail search, with StockReturnID added after
            // GRNID, give twelve values in all, sent in signature order.
            object[] results = this.Invoke("StockReturnGRNDetailProductSearch", new object[] {
                        GRNID,
                        StockReturnID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode});
            // Product rows for the GRN come back in a DataSet shaped by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void StockReturnGRNDetailProductSearchAsync(int GRNID, int StockReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode) {
            // Forwards all twelve arguments with a null userState.
            this.StockReturnGRNDetailProductSearchAsync(GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StockReturnGRNDetailProductSearchAsync(int GRNID, int StockReturnID, int ReturnSiteID, int ReceivingSiteID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, object userState) {
            // Lazily stores the GRN detail-search callback on first use.
            if ((this.StockReturnGRNDetailProductSearchOperationCompleted == null)) {
                this.StockReturnGRNDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockReturnGRNDetailProductSearchOperationCompleted);
            }
            // The twelve values repeat the blocking call's order exactly.
            this.InvokeAsync("StockReturnGRNDetailProductSearch", new object[] {
                        GRNID,
                        StockReturnID,
                        ReturnSiteID,
                        ReceivingSiteID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode}, this.StockReturnGRNDetailProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockReturnGRNDetailProductSearchCompleted with the typed result.
        /// </summary>
        private void OnStockReturnGRNDetailProductSearchOperationCompleted(object arg) {
            if ((this.StockReturnGRNDetailProductSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockReturnGRNDetailProductSearchCompleted(this, new StockReturnGRNDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoginLookupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoginLookupList(string strMacAddress, string strDealerCode) {
            // Both strings are written into the request as XML text, and a null strMacAddress is
            // left out of the request rather than sent empty.
            object[] results = this.Invoke("LoginLookupList", new object[] {
                        strMacAddress,
                        strDealerCode});
            // The lookup result is a DataSet built from the reply's schema.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoginLookupListAsync(string strMacAddress, string strDealerCode) {
            // Forwards with a null userState.
            this.LoginLookupListAsync(strMacAddress, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LoginLookupListAsync(string strMacAddress, string strDealerCode, object userState) {
            // The login lookup has its own callback field, created once and then reused.
            if ((this.LoginLookupListOperationCompleted == null)) {
                this.LoginLookupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLoginLookupListOperationCompleted);
            }
            // The lookup runs in the background, and its reply is delivered through
            // LoginLookupListCompleted.
            this.InvokeAsync("LoginLookupList", new object[] {
                        strMacAddress,
                        strDealerCode}, this.LoginLookupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LoginLookupListCompleted only when a handler is attached.
        /// </summary>
        private void OnLoginLookupListOperationCompleted(object arg) {
            if ((this.LoginLookupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LoginLookupListCompleted(this, new LoginLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleInitialDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleInitialDataList(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode) {
            // Returns the sale set-up as a DataSet; SaleInitialDataByteList takes the same five
            // arguments in the same order and differs only in its reply type.
            object[] results = this.Invoke("SaleInitialDataList", new object[] {
                        CountryID,
                        SiteID,
                        ProductID,
                        ActiveOnly,
                        strDealerCode});
            // Returns the DataSet read from the reply, or null when the reply has no result
            // element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleInitialDataListAsync(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode) {
            // Forwards the five arguments with a null userState.
            this.SaleInitialDataListAsync(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleInitialDataListAsync(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode, object userState) {
            // Lazily creates the callback for the sale initial-data request.
            if ((this.SaleInitialDataListOperationCompleted == null)) {
                this.SaleInitialDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleInitialDataListOperationCompleted);
            }
            // Sends the same five values as the blocking call, in the same order.
            this.InvokeAsync("SaleInitialDataList", new object[] {
                        CountryID,
                        SiteID,
                        ProductID,
                        ActiveOnly,
                        strDealerCode}, this.SaleInitialDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleInitialDataListCompleted with the typed args.
        /// </summary>
        private void OnSaleInitialDataListOperationCompleted(object arg) {
            if ((this.SaleInitialDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleInitialDataListCompleted(this, new SaleInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleProductDataByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleProductDataByteList(int ProductID, int CountryID, int SiteID, string DealerCode) {
            // ProductID comes first here, ahead of CountryID and SiteID, unlike the order in
            // SaleInitialDataList. The parameter is also named DealerCode, and in wrapped literal
            // style that name becomes the element name on the wire, so renaming it to match the
            // others would change the request.
            object[] results = this.Invoke("SaleProductDataByteList", new object[] {
                        ProductID,
                        CountryID,
                        SiteID,
                        DealerCode});
            // The reply element is base64Binary, which the serializer decodes into this array; the
            // format of the bytes is set by the service and is not read here.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleProductDataByteListAsync(int ProductID, int CountryID, int SiteID, string DealerCode) {
            // Forwards with a null userState, keeping the ProductID-first order.
            this.SaleProductDataByteListAsync(ProductID, CountryID, SiteID, DealerCode, null);
        }
        
        /// <remarks/>
        public void SaleProductDataByteListAsync(int ProductID, int CountryID, int SiteID, string DealerCode, object userState) {
            // Lazily creates the callback for the byte-array product request.
            if ((this.SaleProductDataByteListOperationCompleted == null)) {
                this.SaleProductDataByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleProductDataByteListOperationCompleted);
            }
            // Sends the same four values in the same order, with DealerCode last.
            this.InvokeAsync("SaleProductDataByteList", new object[] {
                        ProductID,
                        CountryID,
                        SiteID,
                        DealerCode}, this.SaleProductDataByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleProductDataByteListCompleted, whose args carry the decoded byte array.
        /// </summary>
        private void OnSaleProductDataByteListOperationCompleted(object arg) {
            if ((this.SaleProductDataByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleProductDataByteListCompleted(this, new SaleProductDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleInitialDataByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleInitialDataByteList(int CountryID, int SiteID, int ProductID, bool ActiveOnly, string strDealerCode) {
            // Sends the same five values, in the same order, as SaleInitialDataList; only the
            // reply type differs.
            object[] results = this.Invoke("SaleInitialDataByteList", new object[] {
                        CountryID,
                        SiteID,
                        ProductID,
                        ActiveOnly,
                        strDealerCode});
            // Returns the decoded base64 payload; a missing result element yields null rather than
            // an empty array.
            return ((byte[])(results[0]));
        }
        
    }
}
