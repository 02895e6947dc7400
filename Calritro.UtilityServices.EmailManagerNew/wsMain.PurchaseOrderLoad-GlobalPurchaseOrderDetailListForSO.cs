/*
 * Exposes a set of purchase-order SOAP operations on a remote service as typed methods of a client
 * proxy. Each operation has a blocking form and an event-based asynchronous form. The blocking
 * method packs its arguments into an object array in parameter order and passes it, with the
 * operation name, to the base Invoke. It then casts the first element of the reply to the declared
 * return type. Each asynchronous pair forwards to an overload taking userState, lazily creates one
 * SendOrPostCallback per operation, and hands it to InvokeAsync; when the call ends, that callback
 * wraps the base result in an operation-specific event args object and raises the matching
 * Completed event. The shared state is limited to these cached callback fields and the Completed
 * events, both of which live on the proxy instance and serve every call made through it.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion callback for the employee-list operation. InvokeAsync calls it after the
        /// request finishes, and it turns the base result into that operation's own event args.
        /// </summary>
        private void OnEmployeeListWithoutSoapHeaderOperationCompleted(object arg) {
            // If nothing is subscribed, the finished call's results, error and cancel flag are
            // discarded, so async callers must attach a handler before starting the call or they
            // never see the outcome.
            if ((this.EmployeeListWithoutSoapHeaderCompleted != null)) {
                // The cast holds because the base class completes asynchronous invocations with
                // InvokeCompletedEventArgs; any other argument type here would throw
                // InvalidCastException.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged. A handler
                // tells success from failure by Error and Cancelled, and matches the reply to its
                // request by UserState.
                this.EmployeeListWithoutSoapHeaderCompleted(this, new EmployeeListWithoutSoapHeaderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object[] PurchaseOrderLoad(int intPurchaseOrderID, int intCountryID, int intOrderStatusTypeID, int intObjectTypeID, int intAddressID, string strDealerCode) {
            // The name string must equal this method's own name, because the base class looks up
            // the method of that name to find its serialization metadata and the SOAP action in
            // the attribute above. The array must follow the parameter order because values are
            // mapped by position: PurchaseOrderLoad(7, 1, 2, 3, 4, code) sends 7 as
            // intPurchaseOrderID, 1 as intCountryID, and so on.
            object[] results = this.Invoke("PurchaseOrderLoad", new object[] {
                        intPurchaseOrderID,
                        intCountryID,
                        intOrderStatusTypeID,
                        intObjectTypeID,
                        intAddressID,
                        strDealerCode});
            // The outer results array holds the return value at index 0. For this operation that
            // value is itself an object array of the service's return items, so callers must cast
            // each inner element themselves.
            return ((object[])(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderLoadAsync(int intPurchaseOrderID, int intCountryID, int intOrderStatusTypeID, int intObjectTypeID, int intAddressID, string strDealerCode) {
            // Convenience overload that passes a null userState, so a Completed handler cannot use
            // UserState to tell concurrent PurchaseOrderLoad calls apart.
            this.PurchaseOrderLoadAsync(intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderLoadAsync(int intPurchaseOrderID, int intCountryID, int intOrderStatusTypeID, int intObjectTypeID, int intAddressID, string strDealerCode, object userState) {
            // The delegate is created on first asynchronous use and then kept in the field, so
            // every later call of this operation on the same proxy reuses it instead of allocating
            // a new one.
            if ((this.PurchaseOrderLoadOperationCompleted == null)) {
                // Binds to the private completion method of this instance, so the Completed event
                // raised is always the one on the proxy that started the call.
                this.PurchaseOrderLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderLoadOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background. The callback is
            // posted through the synchronization context captured at this call, so a call started
            // on a UI thread raises Completed back on that thread.
            this.InvokeAsync("PurchaseOrderLoad", new object[] {
                        intPurchaseOrderID,
                        intCountryID,
                        intOrderStatusTypeID,
                        intObjectTypeID,
                        intAddressID,
                        strDealerCode}, this.PurchaseOrderLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs only for calls started through the async overloads. The blocking form returns its
        /// value or throws directly and never reaches this method.
        /// </summary>
        private void OnPurchaseOrderLoadOperationCompleted(object arg) {
            // A missing handler silently discards the object array the service sent back.
            if ((this.PurchaseOrderLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // invokeArgs.Results has the same shape the blocking form unpacks, with the
                // service's object array at index 0.
                this.PurchaseOrderLoadCompleted(this, new PurchaseOrderLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderCancel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderCancel(int PurchaseOrderID, string strDealerCode) {
            // Cancels by purchase order id. For example, PurchaseOrderCancel(42, code) sends 42
            // and then code, and the first element of the reply becomes the returned DataSet.
            object[] results = this.Invoke("PurchaseOrderCancel", new object[] {
                        PurchaseOrderID,
                        strDealerCode});
            // The cast is a reference conversion, so a null first element comes back as null
            // without an exception, while a value of any other type would throw
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderCancelAsync(int PurchaseOrderID, string strDealerCode) {
            // Forwards with a null userState; use the longer overload when several cancellations
            // may be in flight and the handler must tell them apart.
            this.PurchaseOrderCancelAsync(PurchaseOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderCancelAsync(int PurchaseOrderID, string strDealerCode, object userState) {
            // Lazy, per-instance creation of the cancel callback; after the first async cancel the
            // field is non-null and this branch is skipped.
            if ((this.PurchaseOrderCancelOperationCompleted == null)) {
                this.PurchaseOrderCancelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderCancelOperationCompleted);
            }
            // Argument order matches the blocking form exactly; changing one without the other
            // would send the values under different element names.
            this.InvokeAsync("PurchaseOrderCancel", new object[] {
                        PurchaseOrderID,
                        strDealerCode}, this.PurchaseOrderCancelOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for asynchronous cancels; it adds no logic beyond wrapping and raising
        /// the event.
        /// </summary>
        private void OnPurchaseOrderCancelOperationCompleted(object arg) {
            // Returns without any trace when no handler is attached, even if the call failed.
            if ((this.PurchaseOrderCancelCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error carries any transport or SOAP fault from the call, since in the async form
                // such failures are reported here instead of being thrown to the caller.
                this.PurchaseOrderCancelCompleted(this, new PurchaseOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // The caller's DataSet is serialized into the request body, so its size drives the
            // message size. The service's answer is a separate DataSet deserialized from the
            // reply, and merging it back into local data is left to the caller.
            object[] results = this.Invoke("PurchaseOrderUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns whatever DataSet the service sent, or null if the first element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState overload for a single outstanding update.
            this.PurchaseOrderUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Same lazy caching rule as the other operations, but in a field reserved for
            // PurchaseOrderUpdate, so callbacks of different operations never mix.
            if ((this.PurchaseOrderUpdateOperationCompleted == null)) {
                this.PurchaseOrderUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderUpdateOperationCompleted);
            }
            // dsChanges is serialized when the request is written, so changes made to it after
            // this call may or may not be included; finish editing it before starting the update.
            this.InvokeAsync("PurchaseOrderUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.PurchaseOrderUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised after an asynchronous PurchaseOrderUpdate finishes, whether it succeeded, failed
        /// or was cancelled.
        /// </summary>
        private void OnPurchaseOrderUpdateOperationCompleted(object arg) {
            // Subscribers must be attached to PurchaseOrderUpdateCompleted specifically; handlers
            // on other operations' events are not called for updates.
            if ((this.PurchaseOrderUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args carry the raw results array, whose element at index 0 is the
                // DataSet the blocking form would have returned.
                this.PurchaseOrderUpdateCompleted(this, new PurchaseOrderUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderInternalNoteUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderInternalNoteUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Same request shape as PurchaseOrderUpdate, a DataSet plus strDealerCode, but sent
            // under its own operation name and SOAP action, so the service handles it as a
            // separate operation.
            object[] results = this.Invoke("PurchaseOrderInternalNoteUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Index 0 is the operation's return value; no out parameters follow for this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderInternalNoteUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Delegates to the userState overload with null.
            this.PurchaseOrderInternalNoteUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderInternalNoteUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // First async use creates and stores the callback; the field then stays set for the
            // life of the proxy.
            if ((this.PurchaseOrderInternalNoteUpdateOperationCompleted == null)) {
                this.PurchaseOrderInternalNoteUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderInternalNoteUpdateOperationCompleted);
            }
            // The request is queued with the cached callback and the caller's userState, which
            // comes back unchanged in the completed event.
            this.InvokeAsync("PurchaseOrderInternalNoteUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.PurchaseOrderInternalNoteUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the internal-note update, kept apart from PurchaseOrderUpdate so
        /// each has its own event.
        /// </summary>
        private void OnPurchaseOrderInternalNoteUpdateOperationCompleted(object arg) {
            // Without a subscriber, a failed note update goes unreported.
            if ((this.PurchaseOrderInternalNoteUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the same four values as every other completion handler in this class.
                this.PurchaseOrderInternalNoteUpdateCompleted(this, new PurchaseOrderInternalNoteUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderDetailProductSearch(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode) {
            // Fourteen values go out in exactly this order. In wrapped literal style each
            // parameter name becomes an XML element name, so renaming or reordering this method's
            // parameters changes the request the service receives. Filter strings such as Name,
            // ProductCode or ChannelIDs are passed through as given, without any checking or
            // formatting by the proxy.
            object[] results = this.Invoke("PurchaseOrderDetailProductSearch", new object[] {
                        PurchaseOrderID,
                        IssueSiteID,
                        InvoiceSiteID,
                        DeliverySiteID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        ChannelIDs,
                        ProductDepartmentID,
                        SupplierProductCode,
                        SearchType,
                        strDealerCode});
            // The search result is returned as a DataSet taken from the first reply element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailProductSearchAsync(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode) {
            // Passes every search filter through unchanged and adds a null userState.
            this.PurchaseOrderDetailProductSearchAsync(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailProductSearchAsync(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode, object userState) {
            // Lazily caches the completion delegate for product searches.
            if ((this.PurchaseOrderDetailProductSearchOperationCompleted == null)) {
                this.PurchaseOrderDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderDetailProductSearchOperationCompleted);
            }
            // Uses the same positional order as the blocking search; the SearchType integer is
            // sent as given, and its meaning is decided by the service.
            this.InvokeAsync("PurchaseOrderDetailProductSearch", new object[] {
                        PurchaseOrderID,
                        IssueSiteID,
                        InvoiceSiteID,
                        DeliverySiteID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        ChannelIDs,
                        ProductDepartmentID,
                        SupplierProductCode,
                        SearchType,
                        strDealerCode}, this.PurchaseOrderDetailProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised for each finished asynchronous product search.
        /// </summary>
        private void OnPurchaseOrderDetailProductSearchOperationCompleted(object arg) {
            // Without a handler, the search result is lost.
            if ((this.PurchaseOrderDetailProductSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler reads the DataSet from the event args; Error must be checked first,
                // because a failed call has no usable result.
                this.PurchaseOrderDetailProductSearchCompleted(this, new PurchaseOrderDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailProductSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PurchaseOrderDetailProductSearchByte(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode) {
            // Takes the same arguments as the DataSet search, but the response element is declared
            // base64Binary, so the XML text is decoded into raw bytes. What those bytes contain is
            // set by the service, and the proxy does no further decoding.
            object[] results = this.Invoke("PurchaseOrderDetailProductSearchByte", new object[] {
                        PurchaseOrderID,
                        IssueSiteID,
                        InvoiceSiteID,
                        DeliverySiteID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        ChannelIDs,
                        ProductDepartmentID,
                        SupplierProductCode,
                        SearchType,
                        strDealerCode});
            // Returns the decoded byte array. A null first element yields null, and callers that
            // expect data should check for it.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailProductSearchByteAsync(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode) {
            // Null userState overload of the byte-returning search.
            this.PurchaseOrderDetailProductSearchByteAsync(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailProductSearchByteAsync(int PurchaseOrderID, int IssueSiteID, int InvoiceSiteID, int DeliverySiteID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string ChannelIDs, int ProductDepartmentID, string SupplierProductCode, int SearchType, string strDealerCode, object userState) {
            // This operation has its own callback field, so running the byte search and the
            // DataSet search at once does not share delegates.
            if ((this.PurchaseOrderDetailProductSearchByteOperationCompleted == null)) {
                this.PurchaseOrderDetailProductSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderDetailProductSearchByteOperationCompleted);
            }
            // The argument order is the same as the DataSet search, which keeps the two search
            // forms interchangeable on the caller side.
            this.InvokeAsync("PurchaseOrderDetailProductSearchByte", new object[] {
                        PurchaseOrderID,
                        IssueSiteID,
                        InvoiceSiteID,
                        DeliverySiteID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        ChannelIDs,
                        ProductDepartmentID,
                        SupplierProductCode,
                        SearchType,
                        strDealerCode}, this.PurchaseOrderDetailProductSearchByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the byte-returning search.
        /// </summary>
        private void OnPurchaseOrderDetailProductSearchByteOperationCompleted(object arg) {
            // If no handler is attached, the byte payload is discarded.
            if ((this.PurchaseOrderDetailProductSearchByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The first result element is the byte array, already decoded from base64 by the
                // base class.
                this.PurchaseOrderDetailProductSearchByteCompleted(this, new PurchaseOrderDetailProductSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListPurchaseOrderReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListPurchaseOrderReport(System.DateTime FromDate, System.DateTime ToDate, int intStatus, int intSite, int intSupplier, int intCategory, string strProductName, int intWithTrackable, string strDealerCode) {
            // The two DateTime values are written as xsd:dateTime, so their Kind (local, UTC or
            // unspecified) decides what time offset the service receives and can shift the
            // report's range.
            object[] results = this.Invoke("ListPurchaseOrderReport", new object[] {
                        FromDate,
                        ToDate,
                        intStatus,
                        intSite,
                        intSupplier,
                        intCategory,
                        strProductName,
                        intWithTrackable,
                        strDealerCode});
            // The report DataSet is returned, or null if the reply's first element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListPurchaseOrderReportAsync(System.DateTime FromDate, System.DateTime ToDate, int intStatus, int intSite, int intSupplier, int intCategory, string strProductName, int intWithTrackable, string strDealerCode) {
            // Forwards all report filters with a null userState.
            this.ListPurchaseOrderReportAsync(FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListPurchaseOrderReportAsync(System.DateTime FromDate, System.DateTime ToDate, int intStatus, int intSite, int intSupplier, int intCategory, string strProductName, int intWithTrackable, string strDealerCode, object userState) {
            // Lazy, cached callback for the report operation.
            if ((this.ListPurchaseOrderReportOperationCompleted == null)) {
                this.ListPurchaseOrderReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListPurchaseOrderReportOperationCompleted);
            }
            // The DateTime arguments are serialized here with the same Kind rules as in the
            // blocking form.
            this.InvokeAsync("ListPurchaseOrderReport", new object[] {
                        FromDate,
                        ToDate,
                        intStatus,
                        intSite,
                        intSupplier,
                        intCategory,
                        strProductName,
                        intWithTrackable,
                        strDealerCode}, this.ListPurchaseOrderReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised when an asynchronous report request completes.
        /// </summary>
        private void OnListPurchaseOrderReportOperationCompleted(object arg) {
            // Without a subscriber, report results and errors are dropped.
            if ((this.ListPurchaseOrderReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState lets a caller match overlapping report requests to their replies.
                this.ListPurchaseOrderReportCompleted(this, new ListPurchaseOrderReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailsForManualAllocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderDetailsForManualAllocation(int ProductID, int EmployeeID, string strDealerCode) {
            // Sends three values: ProductID, then EmployeeID, then strDealerCode. For example,
            // (15, 3, code) goes out in that order.
            object[] results = this.Invoke("PurchaseOrderDetailsForManualAllocation", new object[] {
                        ProductID,
                        EmployeeID,
                        strDealerCode});
            // The allocation candidates come back as a DataSet, or null when the reply's first
            // element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailsForManualAllocationAsync(int ProductID, int EmployeeID, string strDealerCode) {
            // Null userState overload.
            this.PurchaseOrderDetailsForManualAllocationAsync(ProductID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PurchaseOrderDetailsForManualAllocationAsync(int ProductID, int EmployeeID, string strDealerCode, object userState) {
            // The callback is created once per proxy instance for this operation.
            if ((this.PurchaseOrderDetailsForManualAllocationOperationCompleted == null)) {
                this.PurchaseOrderDetailsForManualAllocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderDetailsForManualAllocationOperationCompleted);
            }
            // Queues the allocation lookup; the call returns before the service replies.
            this.InvokeAsync("PurchaseOrderDetailsForManualAllocation", new object[] {
                        ProductID,
                        EmployeeID,
                        strDealerCode}, this.PurchaseOrderDetailsForManualAllocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the manual-allocation lookup.
        /// </summary>
        private void OnPurchaseOrderDetailsForManualAllocationOperationCompleted(object arg) {
            // A missing handler means the lookup result is never delivered.
            if ((this.PurchaseOrderDetailsForManualAllocationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the results in this operation's own event args type.
                this.PurchaseOrderDetailsForManualAllocationCompleted(this, new PurchaseOrderDetailsForManualAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPendingReservedPOListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DespatchPendingReservedPOListByte(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode) {
            // The filter list is the same as for DespatchPendingReservedPOList, but the reply is
            // base64Binary and arrives as raw bytes rather than as a DataSet.
            object[] results = this.Invoke("DespatchPendingReservedPOListByte", new object[] {
                        POReference,
                        SupplierID,
                        FromDate,
                        ToDate,
                        StatusID,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // Returns the decoded bytes; their layout is defined by the service, not by this
            // proxy.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void DespatchPendingReservedPOListByteAsync(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode) {
            // Forwards the eight filters with a null userState.
            this.DespatchPendingReservedPOListByteAsync(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchPendingReservedPOListByteAsync(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            // Uses a callback field separate from the DataSet variant of the same list.
            if ((this.DespatchPendingReservedPOListByteOperationCompleted == null)) {
                this.DespatchPendingReservedPOListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchPendingReservedPOListByteOperationCompleted);
            }
            // POReference is the first element sent, ahead of the numeric and date filters,
            // matching the parameter order.
            this.InvokeAsync("DespatchPendingReservedPOListByte", new object[] {
                        POReference,
                        SupplierID,
                        FromDate,
                        ToDate,
                        StatusID,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.DespatchPendingReservedPOListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the byte-returning despatch list.
        /// </summary>
        private void OnDespatchPendingReservedPOListByteOperationCompleted(object arg) {
            // Without a handler, the byte payload is discarded.
            if ((this.DespatchPendingReservedPOListByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The first result element is the decoded byte array.
                this.DespatchPendingReservedPOListByteCompleted(this, new DespatchPendingReservedPOListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPendingReservedPOList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchPendingReservedPOList(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode) {
            // Same request as the byte variant under a different operation name; the reply is
            // deserialized into a DataSet instead of being decoded as bytes.
            object[] results = this.Invoke("DespatchPendingReservedPOList", new object[] {
                        POReference,
                        SupplierID,
                        FromDate,
                        ToDate,
                        StatusID,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // A null first element gives null; any non-DataSet value would throw
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DespatchPendingReservedPOListAsync(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode) {
            // Null userState overload.
            this.DespatchPendingReservedPOListAsync(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DespatchPendingReservedPOListAsync(string POReference, int SupplierID, System.DateTime FromDate, System.DateTime ToDate, int StatusID, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            // Lazy creation of this operation's completion delegate.
            if ((this.DespatchPendingReservedPOListOperationCompleted == null)) {
                this.DespatchPendingReservedPOListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchPendingReservedPOListOperationCompleted);
            }
            // The DateTime filters are serialized with the same Kind rules noted for the report
            // operation.
            this.InvokeAsync("DespatchPendingReservedPOList", new object[] {
                        POReference,
                        SupplierID,
                        FromDate,
                        ToDate,
                        StatusID,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.DespatchPendingReservedPOListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raised when an asynchronous DespatchPendingReservedPOList call finishes.
        /// </summary>
        private void OnDespatchPendingReservedPOListOperationCompleted(object arg) {
            // Without a subscriber, the list is dropped.
            if ((this.DespatchPendingReservedPOListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results hold the DataSet at index 0, as in the blocking form.
                this.DespatchPendingReservedPOListCompleted(this, new DespatchPendingReservedPOListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReverseReservedPO", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ReverseReservedPO(int[] POIDs, int ReverseType, int EmployeeID, string strDealerCode) {
            // POIDs is sent as one array parameter, so many ids travel in a single request;
            // ReverseType and EmployeeID are sent as given.
            object[] results = this.Invoke("ReverseReservedPO", new object[] {
                        POIDs,
                        ReverseType,
                        EmployeeID,
                        strDealerCode});
            // Unboxes the first element to bool. A null first element would throw
            // NullReferenceException here rather than returning false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ReverseReservedPOAsync(int[] POIDs, int ReverseType, int EmployeeID, string strDealerCode) {
            // Null userState overload for reversing reserved orders.
            this.ReverseReservedPOAsync(POIDs, ReverseType, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReverseReservedPOAsync(int[] POIDs, int ReverseType, int EmployeeID, string strDealerCode, object userState) {
            // The reverse callback is created on first async use and then reused.
            if ((this.ReverseReservedPOOperationCompleted == null)) {
                this.ReverseReservedPOOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReverseReservedPOOperationCompleted);
            }
            // The int array is serialized when the request is written, so it should not be
            // modified until the call has completed.
            this.InvokeAsync("ReverseReservedPO", new object[] {
                        POIDs,
                        ReverseType,
                        EmployeeID,
                        strDealerCode}, this.ReverseReservedPOOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the asynchronous reversal.
        /// </summary>
        private void OnReverseReservedPOOperationCompleted(object arg) {
            // If no handler is attached, the caller never learns whether the reversal succeeded.
            if ((this.ReverseReservedPOCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The boolean outcome sits at index 0 of the wrapped results.
                this.ReverseReservedPOCompleted(this, new ReverseReservedPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GlobalPurchaseOrderDetailList(string ProductIDs, string SiteIDs, string ChannelIDs, string ProductcategoryIDs, System.DateTime dtOrderDate, bool bBackOrdered, string strDealerCode) {
            // The id lists (ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs) each travel as a
            // single string; the proxy neither builds nor checks their format. dtOrderDate follows
            // the xsd:dateTime rules and bBackOrdered is sent as an XML boolean.
            object[] results = this.Invoke("GlobalPurchaseOrderDetailList", new object[] {
                        ProductIDs,
                        SiteIDs,
                        ChannelIDs,
                        ProductcategoryIDs,
                        dtOrderDate,
                        bBackOrdered,
                        strDealerCode});
            // Returns the detail list DataSet taken from the reply's first element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GlobalPurchaseOrderDetailListAsync(string ProductIDs, string SiteIDs, string ChannelIDs, string ProductcategoryIDs, System.DateTime dtOrderDate, bool bBackOrdered, string strDealerCode) {
            // Passes a null userState on to the full overload.
            this.GlobalPurchaseOrderDetailListAsync(ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GlobalPurchaseOrderDetailListAsync(string ProductIDs, string SiteIDs, string ChannelIDs, string ProductcategoryIDs, System.DateTime dtOrderDate, bool bBackOrdered, string strDealerCode, object userState) {
            // Lazily caches this operation's callback.
            if ((this.GlobalPurchaseOrderDetailListOperationCompleted == null)) {
                this.GlobalPurchaseOrderDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGlobalPurchaseOrderDetailListOperationCompleted);
            }
            // Arguments are queued in declaration order; the detail list arrives later through the
            // Completed event.
            this.InvokeAsync("GlobalPurchaseOrderDetailList", new object[] {
                        ProductIDs,
                        SiteIDs,
                        ChannelIDs,
                        ProductcategoryIDs,
                        dtOrderDate,
                        bBackOrdered,
                        strDealerCode}, this.GlobalPurchaseOrderDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the asynchronous global detail list.
        /// </summary>
        private void OnGlobalPurchaseOrderDetailListOperationCompleted(object arg) {
            // Without a handler, the detail list is lost.
            if ((this.GlobalPurchaseOrderDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the results for GlobalPurchaseOrderDetailListCompleted subscribers.
                this.GlobalPurchaseOrderDetailListCompleted(this, new GlobalPurchaseOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderDetailListForSO", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GlobalPurchaseOrderDetailListForSO(string sProductIDs, string sProductcategoryIDs, string sSaleOrderIDs, string strDealerCode) {
            // Takes four strings: product ids, category ids, sale order ids and the dealer code.
            // Like the other id lists, they are passed through without any parsing by the proxy.
            object[] results = this.Invoke("GlobalPurchaseOrderDetailListForSO", new object[] {
                        sProductIDs,
                        sProductcategoryIDs,
                        sSaleOrderIDs,
                        strDealerCode});
            // The DataSet is returned as received, or null if the first element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GlobalPurchaseOrderDetailListForSOAsync(string sProductIDs, string sProductcategoryIDs, string sSaleOrderIDs, string strDealerCode) {
            // Null userState overload; it is the last async wrapper in this group.
            this.GlobalPurchaseOrderDetailListForSOAsync(sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GlobalPurchaseOrderDetailListForSOAsync(string sProductIDs, string sProductcategoryIDs, string sSaleOrderIDs, string strDealerCode, object userState) {
            // Callback caching follows the same rule as every other operation here.
            if ((this.GlobalPurchaseOrderDetailListForSOOperationCompleted == null)) {
                this.GlobalPurchaseOrderDetailListForSOOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGlobalPurchaseOrderDetailListForSOOperationCompleted);
            }
            // The four strings go out in the same order as in the blocking form.
            this.InvokeAsync("GlobalPurchaseOrderDetailListForSO", new object[] {
                        sProductIDs,
                        sProductcategoryIDs,
                        sSaleOrderIDs,
                        strDealerCode}, this.GlobalPurchaseOrderDetailListForSOOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion for the sale-order variant of the global detail list.
        /// </summary>
        private void OnGlobalPurchaseOrderDetailListForSOOperationCompleted(object arg) {
            // A missing subscriber discards the result and any error.
            if ((this.GlobalPurchaseOrderDetailListForSOCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the wrapped results, error, cancel flag and userState.
                this.GlobalPurchaseOrderDetailListForSOCompleted(this, new GlobalPurchaseOrderDetailListForSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
