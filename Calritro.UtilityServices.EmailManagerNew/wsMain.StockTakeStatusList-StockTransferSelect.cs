/*
 * Exposes a remote SOAP service's stock-take, stock-transfer and related lookup operations as
 * ordinary methods on a partial client proxy class. Most operations follow the same pattern. A
 * blocking method packs its arguments into an object array in declared order, calls the base
 * Invoke and casts the first element of the reply. An Async overload without userState forwards
 * null to the overload that takes one, which creates a completion callback on first use, keeps it
 * in a field and starts InvokeAsync. When the call finishes, a private completion method unpacks
 * the InvokeCompletedEventArgs and raises the matching completed event, so the callback fields and
 * event fields are the only state the methods share.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts the scanned-item lookup without blocking the caller; the seven arguments go to
        /// the server by position, and the outcome comes back only through the completion path
        /// below, never as a return value.
        /// </summary>
        public void GetScanedItemForBlindStockTakeAsync(string sProductCodeBarCodeTrackableNo, string sSelectedDepartments, int iItemStatus, int iSiteID, int iLocationID, int iContainerID, string strDealerCode, object userState) {
            // The callback delegate is built on the first call and kept in the field, so later
            // calls reuse it; this works because the completion method takes everything it needs
            // from its argument rather than from the delegate.
            if ((this.GetScanedItemForBlindStockTakeOperationCompleted == null)) {
                this.GetScanedItemForBlindStockTakeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetScanedItemForBlindStockTakeOperationCompleted);
            }
            // The operation name must match the proxy's web method name, because InvokeAsync
            // resolves the SOAP mapping by that name, and the array order must follow the
            // parameter order, because values are bound by position, not by name.
            this.InvokeAsync("GetScanedItemForBlindStockTake", new object[] {
                        sProductCodeBarCodeTrackableNo,
                        sSelectedDepartments,
                        iItemStatus,
                        iSiteID,
                        iLocationID,
                        iContainerID,
                        strDealerCode}, this.GetScanedItemForBlindStockTakeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per finished call, whether it succeeded, faulted or was cancelled, and is
        /// reached through the callback that InvokeAsync posts back to the caller's synchronization
        /// context; the argument is always the InvokeCompletedEventArgs built by the base class.
        /// </summary>
        private void OnGetScanedItemForBlindStockTakeOperationCompleted(object arg) {
            // When nothing is subscribed, no event is raised and the result, including any Error
            // from a SOAP fault or transport failure, is dropped without trace.
            if ((this.GetScanedItemForBlindStockTakeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                // can tell calls apart by the userState it supplied, for example 7 for one scan
                // and 8 for the next.
                this.GetScanedItemForBlindStockTakeCompleted(this, new GetScanedItemForBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fixes the wire format: the SOAPAction header value, literal encoding and the wrapped
        /// style, under which the parameters travel inside one element named after the operation in
        /// the request namespace; changing any value here changes what the server is asked to
        /// parse.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeStatusList(int iStockTakeStatusID, string strDealerCode) {
            // Blocks until the reply arrives; a SOAP fault or HTTP failure is thrown as an
            // exception, so no value is returned in that case. For example, StockTakeStatusList(2,
            // "D1") sends the array {2, "D1"}.
            object[] results = this.Invoke("StockTakeStatusList", new object[] {
                        iStockTakeStatusID,
                        strDealerCode});
            // Element zero of the result array holds the operation's return value, which is
            // deserialized according to the method's declared return type, so the cast matches
            // what came off the wire.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes a null userState, which leaves the completion handler
        /// with no token to tell two concurrent calls apart.
        /// </summary>
        public void StockTakeStatusListAsync(int iStockTakeStatusID, string strDealerCode) {
            this.StockTakeStatusListAsync(iStockTakeStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same lazy-callback and InvokeAsync sequence as the other async starters, here with two
        /// positional arguments that must mirror the blocking method's order.
        /// </summary>
        public void StockTakeStatusListAsync(int iStockTakeStatusID, string strDealerCode, object userState) {
            if ((this.StockTakeStatusListOperationCompleted == null)) {
                this.StockTakeStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeStatusListOperationCompleted);
            }
            this.InvokeAsync("StockTakeStatusList", new object[] {
                        iStockTakeStatusID,
                        strDealerCode}, this.StockTakeStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTakeStatusListCompletedEvent with the reply; the null check means that a
        /// call made with no subscriber finishes silently, and its DataSet or error is lost.
        /// </summary>
        private void OnStockTakeStatusListOperationCompleted(object arg) {
            if ((this.StockTakeStatusListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call re-reads the event field, so a handler removed between
                // the check and this line causes no exception; it only means nothing is raised.
                this.StockTakeStatusListCompletedEvent?.Invoke(this, new StockTakeStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same SOAP mapping scheme as the other operations; only the action URI and operation name
        /// differ, and both must agree with the server's published contract.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BlindStockTakeExportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BlindStockTakeExportList(int iStockTakeID, int iDiscepancyTypeID, string strDealerCode) {
            // Three values are sent in the order iStockTakeID, iDiscepancyTypeID, strDealerCode;
            // swapping the two integers would still compile but would send each value to the wrong
            // server parameter.
            object[] results = this.Invoke("BlindStockTakeExportList", new object[] {
                        iStockTakeID,
                        iDiscepancyTypeID,
                        strDealerCode});
            // The export data comes back as a new DataSet built from the response XML, so tables
            // and rows are those the server chose to return.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the four-argument overload with a null userState.
        /// </summary>
        public void BlindStockTakeExportListAsync(int iStockTakeID, int iDiscepancyTypeID, string strDealerCode) {
            this.BlindStockTakeExportListAsync(iStockTakeID, iDiscepancyTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The callback field is filled once per proxy instance and shared by every later
        /// BlindStockTakeExportList async call.
        /// </summary>
        public void BlindStockTakeExportListAsync(int iStockTakeID, int iDiscepancyTypeID, string strDealerCode, object userState) {
            if ((this.BlindStockTakeExportListOperationCompleted == null)) {
                this.BlindStockTakeExportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBlindStockTakeExportListOperationCompleted);
            }
            this.InvokeAsync("BlindStockTakeExportList", new object[] {
                        iStockTakeID,
                        iDiscepancyTypeID,
                        strDealerCode}, this.BlindStockTakeExportListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base completion data into the operation-specific event arguments and raises
        /// the event only if a handler is attached.
        /// </summary>
        private void OnBlindStockTakeExportListOperationCompleted(object arg) {
            if ((this.BlindStockTakeExportListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.BlindStockTakeExportListCompletedEvent?.Invoke(this, new BlindStockTakeExportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike most operations here, this one returns a plain integer, so the response element
        /// carries a number instead of a serialized DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingStockTakeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int PendingStockTakeList(int iSiteID, string strDealerCode) {
            // Sends the site id and dealer code positionally and waits for the reply.
            object[] results = this.Invoke("PendingStockTakeList", new object[] {
                        iSiteID,
                        strDealerCode});
            // Unboxes element zero straight to int; the proxy does no range or sign check, so
            // whatever number the server sends, including 0 or negatives, is passed through as is.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Overload without state that hands a null userState to the full version.
        /// </summary>
        public void PendingStockTakeListAsync(int iSiteID, string strDealerCode) {
            this.PendingStockTakeListAsync(iSiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the pending-stock-take request without blocking; the integer result is delivered
        /// later through PendingStockTakeListCompletedEvent.
        /// </summary>
        public void PendingStockTakeListAsync(int iSiteID, string strDealerCode, object userState) {
            if ((this.PendingStockTakeListOperationCompleted == null)) {
                this.PendingStockTakeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingStockTakeListOperationCompleted);
            }
            this.InvokeAsync("PendingStockTakeList", new object[] {
                        iSiteID,
                        strDealerCode}, this.PendingStockTakeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the finished call's data for PendingStockTakeListCompletedEvent; with no
        /// subscriber the integer result is discarded.
        /// </summary>
        private void OnPendingStockTakeListOperationCompleted(object arg) {
            if ((this.PendingStockTakeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingStockTakeListCompletedEvent?.Invoke(this, new PendingStockTakeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Uploads a DataSet of changes along with an employee id and dealer code, and receives a
        /// DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeFileImportDetailSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTakeFileImportDetailSave(System.Data.DataSet dsChanges, int iEmployeeID, string strDealerCode) {
            // The DataSet argument is serialized into the request as XML, so only data that
            // survives that XML round trip reaches the server.
            object[] results = this.Invoke("StockTakeFileImportDetailSave", new object[] {
                        dsChanges,
                        iEmployeeID,
                        strDealerCode});
            // The returned DataSet is a separate object deserialized from the response; dsChanges
            // itself is not updated, so callers that need server-side results must use this return
            // value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as userState to the full asynchronous overload.
        /// </summary>
        public void StockTakeFileImportDetailSaveAsync(System.Data.DataSet dsChanges, int iEmployeeID, string strDealerCode) {
            this.StockTakeFileImportDetailSaveAsync(dsChanges, iEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Sends the same three arguments as the blocking save, in the same order, and returns at
        /// once; the saved DataSet arrives through the completion event.
        /// </summary>
        public void StockTakeFileImportDetailSaveAsync(System.Data.DataSet dsChanges, int iEmployeeID, string strDealerCode, object userState) {
            if ((this.StockTakeFileImportDetailSaveOperationCompleted == null)) {
                this.StockTakeFileImportDetailSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTakeFileImportDetailSaveOperationCompleted);
            }
            this.InvokeAsync("StockTakeFileImportDetailSave", new object[] {
                        dsChanges,
                        iEmployeeID,
                        strDealerCode}, this.StockTakeFileImportDetailSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTakeFileImportDetailSaveCompletedEvent; without a subscriber, neither the
        /// returned DataSet nor an error from the save is seen by anyone.
        /// </summary>
        private void OnStockTakeFileImportDetailSaveOperationCompleted(object arg) {
            if ((this.StockTakeFileImportDetailSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTakeFileImportDetailSaveCompletedEvent?.Invoke(this, new StockTakeFileImportDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Queries stock detail with six parameters whose names start with a capital letter, unlike
        /// most others in this class; those names are the element names placed in the wrapped
        /// request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDetailForProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDetailForProduct(int SiteID, int LocationID, int ProductID, int ItemStatus, int ContainerID, string strDealerCode) {
            // Six values are sent in the order SiteID, LocationID, ProductID, ItemStatus,
            // ContainerID, strDealerCode; all but the last are integers, so a reordering would not
            // be caught by the compiler.
            object[] results = this.Invoke("StockDetailForProduct", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatus,
                        ContainerID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState shortcut into the seven-argument asynchronous overload.
        /// </summary>
        public void StockDetailForProductAsync(int SiteID, int LocationID, int ProductID, int ItemStatus, int ContainerID, string strDealerCode) {
            this.StockDetailForProductAsync(SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the callback the first time it is needed, then issues the request with the same
        /// six positional values as the blocking call.
        /// </summary>
        public void StockDetailForProductAsync(int SiteID, int LocationID, int ProductID, int ItemStatus, int ContainerID, string strDealerCode, object userState) {
            if ((this.StockDetailForProductOperationCompleted == null)) {
                this.StockDetailForProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDetailForProductOperationCompleted);
            }
            this.InvokeAsync("StockDetailForProduct", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatus,
                        ContainerID,
                        strDealerCode}, this.StockDetailForProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockDetailForProductCompletedEvent with the four fields taken from the base
        /// completion data.
        /// </summary>
        private void OnStockDetailForProductOperationCompleted(object arg) {
            if ((this.StockDetailForProductCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockDetailForProductCompletedEvent?.Invoke(this, new StockDetailForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute declares the response element as base64Binary, so the report's
        /// bytes travel as Base64 text and are decoded back into a byte array by the serializer.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListStockTakingReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ListStockTakingReport(int SiteID, int LocationID, int DepartmentID, int ProductCategoryID, bool WithReturnPool, int IncludeProducts, bool ExcludeZero, string strDealerCode) {
            // Eight arguments, two of them bool, are sent positionally; WithReturnPool and
            // ExcludeZero appear as XML boolean values in the request.
            object[] results = this.Invoke("ListStockTakingReport", new object[] {
                        SiteID,
                        LocationID,
                        DepartmentID,
                        ProductCategoryID,
                        WithReturnPool,
                        IncludeProducts,
                        ExcludeZero,
                        strDealerCode});
            // The decoded bytes are returned exactly as received; this proxy does not interpret
            // their format or length, and an empty array simply comes back empty.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards all eight report arguments with a null userState.
        /// </summary>
        public void ListStockTakingReportAsync(int SiteID, int LocationID, int DepartmentID, int ProductCategoryID, bool WithReturnPool, int IncludeProducts, bool ExcludeZero, string strDealerCode) {
            this.ListStockTakingReportAsync(SiteID, LocationID, DepartmentID, ProductCategoryID, WithReturnPool, IncludeProducts, ExcludeZero, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the report request; the byte array is later reachable through the
        /// event arguments raised on completion.
        /// </summary>
        public void ListStockTakingReportAsync(int SiteID, int LocationID, int DepartmentID, int ProductCategoryID, bool WithReturnPool, int IncludeProducts, bool ExcludeZero, string strDealerCode, object userState) {
            if ((this.ListStockTakingReportOperationCompleted == null)) {
                this.ListStockTakingReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListStockTakingReportOperationCompleted);
            }
            this.InvokeAsync("ListStockTakingReport", new object[] {
                        SiteID,
                        LocationID,
                        DepartmentID,
                        ProductCategoryID,
                        WithReturnPool,
                        IncludeProducts,
                        ExcludeZero,
                        strDealerCode}, this.ListStockTakingReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListStockTakingReportCompletedEvent with the finished call's data; with no
        /// subscriber, the report bytes are dropped.
        /// </summary>
        private void OnListStockTakingReportOperationCompleted(object arg) {
            if ((this.ListStockTakingReportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListStockTakingReportCompletedEvent?.Invoke(this, new ListStockTakingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up stock takes by one integer id plus dealer code, and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListStockTakes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListStockTakes(int StockTakeID, string strDealerCode) {
            // Sends StockTakeID first and strDealerCode second, matching the wrapped element order
            // the attribute describes.
            object[] results = this.Invoke("ListStockTakes", new object[] {
                        StockTakeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Overload with no userState, forwarding null.
        /// </summary>
        public void ListStockTakesAsync(int StockTakeID, string strDealerCode) {
            this.ListStockTakesAsync(StockTakeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Reuses the stored callback if one exists, then queues the call via InvokeAsync.
        /// </summary>
        public void ListStockTakesAsync(int StockTakeID, string strDealerCode, object userState) {
            if ((this.ListStockTakesOperationCompleted == null)) {
                this.ListStockTakesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListStockTakesOperationCompleted);
            }
            this.InvokeAsync("ListStockTakes", new object[] {
                        StockTakeID,
                        strDealerCode}, this.ListStockTakesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds ListStockTakesCompletedEventArgs from the base completion data and raises the
        /// event for any subscriber.
        /// </summary>
        private void OnListStockTakesOperationCompleted(object arg) {
            if ((this.ListStockTakesCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListStockTakesCompletedEvent?.Invoke(this, new ListStockTakesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Queries by site and location ids plus dealer code; the result is a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestStockTakeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LatestStockTakeList(int SiteID, int LocationID, string strDealerCode) {
            // The three values go out in declared order; both ids are integers, so keeping their
            // order matters even though the compiler cannot check it.
            object[] results = this.Invoke("LatestStockTakeList", new object[] {
                        SiteID,
                        LocationID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState shortcut into the full overload.
        /// </summary>
        public void LatestStockTakeListAsync(int SiteID, int LocationID, string strDealerCode) {
            this.LatestStockTakeListAsync(SiteID, LocationID, strDealerCode, null);
        }
        
        /// <summary>
        /// Begins the same request without blocking; the DataSet reply arrives through
        /// LatestStockTakeListCompletedEvent.
        /// </summary>
        public void LatestStockTakeListAsync(int SiteID, int LocationID, string strDealerCode, object userState) {
            if ((this.LatestStockTakeListOperationCompleted == null)) {
                this.LatestStockTakeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestStockTakeListOperationCompleted);
            }
            this.InvokeAsync("LatestStockTakeList", new object[] {
                        SiteID,
                        LocationID,
                        strDealerCode}, this.LatestStockTakeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LatestStockTakeListCompletedEvent only when a handler is attached.
        /// </summary>
        private void OnLatestStockTakeListOperationCompleted(object arg) {
            if ((this.LatestStockTakeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LatestStockTakeListCompletedEvent?.Invoke(this, new LatestStockTakeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet of changes and a dealer code, and gets a DataSet in reply.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveStockTake", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveStockTake(System.Data.DataSet DsChanges, string strDealerCode) {
            // DsChanges is serialized as XML into the request; the object the caller holds is not
            // sent by reference.
            object[] results = this.Invoke("SaveStockTake", new object[] {
                        DsChanges,
                        strDealerCode});
            // The reply is a new DataSet, distinct from DsChanges, so any values filled in by the
            // server are visible only here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the three-argument overload with null userState.
        /// </summary>
        public void SaveStockTakeAsync(System.Data.DataSet DsChanges, string strDealerCode) {
            this.SaveStockTakeAsync(DsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the save asynchronously; until the completion event fires, the caller has no
        /// confirmation that the server accepted the changes.
        /// </summary>
        public void SaveStockTakeAsync(System.Data.DataSet DsChanges, string strDealerCode, object userState) {
            if ((this.SaveStockTakeOperationCompleted == null)) {
                this.SaveStockTakeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveStockTakeOperationCompleted);
            }
            this.InvokeAsync("SaveStockTake", new object[] {
                        DsChanges,
                        strDealerCode}, this.SaveStockTakeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveStockTakeCompletedEvent; if no handler is attached, a failed save raises
        /// nothing and goes unnoticed.
        /// </summary>
        private void OnSaveStockTakeOperationCompleted(object arg) {
            if ((this.SaveStockTakeCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveStockTakeCompletedEvent?.Invoke(this, new SaveStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code, so the request element holds a single child.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferStatusTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferStatusTypeList(string strDealerCode) {
            // The parameter array has one element; its position still has to match the single
            // declared parameter.
            object[] results = this.Invoke("StockTransferStatusTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as userState to the two-argument overload.
        /// </summary>
        public void StockTransferStatusTypeListAsync(string strDealerCode) {
            this.StockTransferStatusTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates the shared callback and dispatches the one-argument request.
        /// </summary>
        public void StockTransferStatusTypeListAsync(string strDealerCode, object userState) {
            if ((this.StockTransferStatusTypeListOperationCompleted == null)) {
                this.StockTransferStatusTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferStatusTypeListOperationCompleted);
            }
            this.InvokeAsync("StockTransferStatusTypeList", new object[] {
                        strDealerCode}, this.StockTransferStatusTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the finished call's data to StockTransferStatusTypeListCompletedEvent subscribers,
        /// if there are any.
        /// </summary>
        private void OnStockTransferStatusTypeListOperationCompleted(object arg) {
            if ((this.StockTransferStatusTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTransferStatusTypeListCompletedEvent?.Invoke(this, new StockTransferStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Another dealer-code-only lookup returning a DataSet; it uses the same wrapped literal
        /// format as the rest.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TransactionTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TransactionTypeList(string strDealerCode) {
            // Single-element argument array, sent in the request namespace named in the attribute.
            object[] results = this.Invoke("TransactionTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState convenience overload.
        /// </summary>
        public void TransactionTypeListAsync(string strDealerCode) {
            this.TransactionTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the request through InvokeAsync with the stored TransactionTypeList callback.
        /// </summary>
        public void TransactionTypeListAsync(string strDealerCode, object userState) {
            if ((this.TransactionTypeListOperationCompleted == null)) {
                this.TransactionTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTransactionTypeListOperationCompleted);
            }
            this.InvokeAsync("TransactionTypeList", new object[] {
                        strDealerCode}, this.TransactionTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TransactionTypeListCompletedEvent with the result, error, cancel flag and user
        /// state.
        /// </summary>
        private void OnTransactionTypeListOperationCompleted(object arg) {
            if ((this.TransactionTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TransactionTypeListCompletedEvent?.Invoke(this, new TransactionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Mixes integer filters with string filters in an eight-parameter request; a null string
        /// is serialized as a missing or nil element rather than as text.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InternalTransferProductList(int intSiteID, int intLocationID, int intFilterStatus, string strProduct, string strTrackableNumber, int intGRNID, string strBatchNo, string strDealerCode) {
            // Order is intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber,
            // intGRNID, strBatchNo, strDealerCode; the string and integer groups interleave, so
            // any reordering must be matched on the server.
            object[] results = this.Invoke("InternalTransferProductList", new object[] {
                        intSiteID,
                        intLocationID,
                        intFilterStatus,
                        strProduct,
                        strTrackableNumber,
                        intGRNID,
                        strBatchNo,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eight filters with a null userState.
        /// </summary>
        public void InternalTransferProductListAsync(int intSiteID, int intLocationID, int intFilterStatus, string strProduct, string strTrackableNumber, int intGRNID, string strBatchNo, string strDealerCode) {
            this.InternalTransferProductListAsync(intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking variant; the same eight values are sent in the same order as in the
        /// blocking call.
        /// </summary>
        public void InternalTransferProductListAsync(int intSiteID, int intLocationID, int intFilterStatus, string strProduct, string strTrackableNumber, int intGRNID, string strBatchNo, string strDealerCode, object userState) {
            if ((this.InternalTransferProductListOperationCompleted == null)) {
                this.InternalTransferProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInternalTransferProductListOperationCompleted);
            }
            this.InvokeAsync("InternalTransferProductList", new object[] {
                        intSiteID,
                        intLocationID,
                        intFilterStatus,
                        strProduct,
                        strTrackableNumber,
                        intGRNID,
                        strBatchNo,
                        strDealerCode}, this.InternalTransferProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InternalTransferProductListCompletedEvent for any attached handler and otherwise
        /// drops the result.
        /// </summary>
        private void OnInternalTransferProductListOperationCompleted(object arg) {
            if ((this.InternalTransferProductListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InternalTransferProductListCompletedEvent?.Invoke(this, new InternalTransferProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Searches transfers using ids, a reference string and a FromDate to ToDate range; the
        /// DateTime values are written as XML date-time text.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferSearch(int StockTransferID, string Reference, int SendingSiteID, int ReceivingSiteID, int TransferStatusID, int ReceivingStatusID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Nine arguments are sent positionally, with FromDate before ToDate; swapping them
            // would send the range backwards without any error on this side.
            object[] results = this.Invoke("StockTransferSearch", new object[] {
                        StockTransferID,
                        Reference,
                        SendingSiteID,
                        ReceivingSiteID,
                        TransferStatusID,
                        ReceivingStatusID,
                        FromDate,
                        ToDate,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes the nine search arguments on with null userState.
        /// </summary>
        public void StockTransferSearchAsync(int StockTransferID, string Reference, int SendingSiteID, int ReceivingSiteID, int TransferStatusID, int ReceivingStatusID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            this.StockTransferSearchAsync(StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the search without blocking, reusing the stored callback after the first call.
        /// </summary>
        public void StockTransferSearchAsync(int StockTransferID, string Reference, int SendingSiteID, int ReceivingSiteID, int TransferStatusID, int ReceivingStatusID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            if ((this.StockTransferSearchOperationCompleted == null)) {
                this.StockTransferSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockTransferSearchOperationCompleted);
            }
            this.InvokeAsync("StockTransferSearch", new object[] {
                        StockTransferID,
                        Reference,
                        SendingSiteID,
                        ReceivingSiteID,
                        TransferStatusID,
                        ReceivingStatusID,
                        FromDate,
                        ToDate,
                        strDealerCode}, this.StockTransferSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockTransferSearchCompletedEvent with the search result DataSet, or with the
        /// error if the call failed.
        /// </summary>
        private void OnStockTransferSearchOperationCompleted(object arg) {
            if ((this.StockTransferSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockTransferSearchCompletedEvent?.Invoke(this, new StockTransferSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Ten-parameter report request combining an integer report type, a date range, site
        /// filters, a product code and two bool flags.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GoodsInTransitReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GoodsInTransitReport(int ReportType, System.DateTime FromDate, System.DateTime ToDate, int SiteFrom, int SiteTo, string ProductCode, int ProductCategory, bool withTrackable, bool OnlyOutstanding, string strDealerCode) {
            // Values are sent in declared order: ReportType, FromDate, ToDate, SiteFrom, SiteTo,
            // ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode.
            object[] results = this.Invoke("GoodsInTransitReport", new object[] {
                        ReportType,
                        FromDate,
                        ToDate,
                        SiteFrom,
                        SiteTo,
                        ProductCode,
                        ProductCategory,
                        withTrackable,
                        OnlyOutstanding,
                        strDealerCode});
            // Unlike ListStockTakingReport, this report comes back as a DataSet rather than as raw
            // bytes.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards the ten report arguments with null userState.
        /// </summary>
        public void GoodsInTransitReportAsync(int ReportType, System.DateTime FromDate, System.DateTime ToDate, int SiteFrom, int SiteTo, string ProductCode, int ProductCategory, bool withTrackable, bool OnlyOutstanding, string strDealerCode) {
            this.GoodsInTransitReportAsync(ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form of the report call; the completion callback field is created once and
        /// reused afterwards.
        /// </summary>
        public void GoodsInTransitReportAsync(int ReportType, System.DateTime FromDate, System.DateTime ToDate, int SiteFrom, int SiteTo, string ProductCode, int ProductCategory, bool withTrackable, bool OnlyOutstanding, string strDealerCode, object userState) {
            if ((this.GoodsInTransitReportOperationCompleted == null)) {
                this.GoodsInTransitReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGoodsInTransitReportOperationCompleted);
            }
            this.InvokeAsync("GoodsInTransitReport", new object[] {
                        ReportType,
                        FromDate,
                        ToDate,
                        SiteFrom,
                        SiteTo,
                        ProductCode,
                        ProductCategory,
                        withTrackable,
                        OnlyOutstanding,
                        strDealerCode}, this.GoodsInTransitReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GoodsInTransitReportCompletedEvent with the report DataSet once the call ends.
        /// </summary>
        private void OnGoodsInTransitReportOperationCompleted(object arg) {
            if ((this.GoodsInTransitReportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GoodsInTransitReportCompletedEvent?.Invoke(this, new GoodsInTransitReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches report data for one transfer id and dealer code as a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RptStockTransferList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RptStockTransferList(int StockTransferID, string strDealerCode) {
            // Two positional values, StockTransferID and then strDealerCode.
            object[] results = this.Invoke("RptStockTransferList", new object[] {
                        StockTransferID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState shortcut.
        /// </summary>
        public void RptStockTransferListAsync(int StockTransferID, string strDealerCode) {
            this.RptStockTransferListAsync(StockTransferID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the report fetch without blocking, using the shared completion callback.
        /// </summary>
        public void RptStockTransferListAsync(int StockTransferID, string strDealerCode, object userState) {
            if ((this.RptStockTransferListOperationCompleted == null)) {
                this.RptStockTransferListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRptStockTransferListOperationCompleted);
            }
            this.InvokeAsync("RptStockTransferList", new object[] {
                        StockTransferID,
                        strDealerCode}, this.RptStockTransferListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises RptStockTransferListCompletedEvent for subscribers; with none, the fetched
        /// DataSet is discarded.
        /// </summary>
        private void OnRptStockTransferListOperationCompleted(object arg) {
            if ((this.RptStockTransferListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RptStockTransferListCompletedEvent?.Invoke(this, new RptStockTransferListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Selects a single transfer by id and dealer code, using the same wrapped literal SOAP
        /// format as the other operations.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockTransferSelect(int StockTransferID, string strDealerCode) {
            // Blocks until the reply arrives and throws if the call faults.
            object[] results = this.Invoke("StockTransferSelect", new object[] {
                        StockTransferID,
                        strDealerCode});
            // The selected transfer comes back as a DataSet deserialized from element zero of the
            // result array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the three-argument overload with a null userState, so the completion event
        /// receives no caller token.
        /// </summary>
        public void StockTransferSelectAsync(int StockTransferID, string strDealerCode) {
            this.StockTransferSelectAsync(StockTransferID, strDealerCode, null);
        }
    }
}
