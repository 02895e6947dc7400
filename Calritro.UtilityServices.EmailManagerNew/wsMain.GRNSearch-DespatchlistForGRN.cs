/*
 * Client-side SOAP calls on the partial wsMain proxy for goods-received notes, supplier invoices,
 * stock write-offs, deallocation checks and despatch lists, all sent to one remote wsMain service.
 * Each complete operation has three parts. A blocking method tagged with
 * SoapDocumentMethodAttribute packs its arguments into an object array, passes them to Invoke with
 * the operation name, and casts element 0 of the reply. An Async overload without userState
 * forwards null to the overload that takes userState; that overload creates and caches a
 * SendOrPostCallback on first use, then calls InvokeAsync. When a call finishes, the cached
 * callback wraps the InvokeCompletedEventArgs in a typed args object and raises that operation's
 * completed event, if anyone has subscribed. Warning 1591, missing XML documentation, is
 * suppressed for the public members in between.
 */
#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Starts GRNDetailSave without blocking. The DataSet, GRN id and dealer code go into the
        /// request array in that order, and that order must match the parameters of the
        /// GRNDetailSave method that the base class looks up by name. The method returns at once.
        /// The outcome arrives only through GRNDetailSaveCompleted, which hands userState back
        /// unchanged so a caller running several saves can tell them apart.
        /// </summary>
        public void GRNDetailSaveAsync(System.Data.DataSet dsChanges, int iGRNID, string strDealerCode, object userState) {
            // The delegate is built on the first async GRNDetailSave call only and is then kept in
            // this field, so later calls on the same proxy instance reuse it rather than
            // allocating a new one.
            if ((this.GRNDetailSaveOperationCompleted == null)) {
                this.GRNDetailSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNDetailSaveOperationCompleted);
            }
            // InvokeAsync queues the SOAP request and later runs the cached callback with an
            // InvokeCompletedEventArgs. A fault raised while the call is running is not thrown to
            // this caller; it is carried in that object's Error property.
            this.InvokeAsync("GRNDetailSave", new object[] {
                        dsChanges,
                        iGRNID,
                        strDealerCode}, this.GRNDetailSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the base class finishes a GRNDetailSave call. If nobody has subscribed to
        /// GRNDetailSaveCompleted, the result, including any error, is dropped without notice.
        /// </summary>
        private void OnGRNDetailSaveOperationCompleted(object arg) {
            if ((this.GRNDetailSaveCompleted != null)) {
                // The base class hands InvokeCompletedEventArgs to this callback as a plain
                // object, so this cast is what recovers Results, Error, Cancelled and UserState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed to the operation-specific
                // args type in that order. The sender is this proxy, so a handler shared by
                // several proxy instances can tell which one completed.
                this.GRNDetailSaveCompleted(this, new GRNDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking search for goods-received notes over fifteen criteria, sent as one wrapped
        /// document/literal request. Each argument becomes a child element of a GRNSearch wrapper
        /// in the request namespace, and the reply is unwrapped from the response namespace. The
        /// first attribute string is sent as the SOAPAction header. A SOAP fault or transport
        /// failure surfaces as an exception from Invoke, so callers need their own handling.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNSearch(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            // Invoke pairs these values with the method's parameters by position, so the array
            // must follow the parameter list exactly. Swapping SiteID and SupplierID here, for
            // example, would send each int under the other element name and raise no error.
            object[] results = this.Invoke("GRNSearch", new object[] {
                        GrnRef,
                        DateFrom,
                        DateTo,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        SupplierInvoiceRef,
                        DespatchRef,
                        ProductName,
                        ProductCode,
                        BarCode,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode});
            // Invoke returns the return value first, followed by any out values. This operation
            // has no out parameters, so index 0 holds the deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState, so completions from this overload cannot be told apart by
        /// state. Use the next overload when several searches may be outstanding at once.
        /// </summary>
        public void GRNSearchAsync(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            this.GRNSearchAsync(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Same request as GRNSearch, but non-blocking. InvokeAsync resolves the GRNSearch method
        /// by name and maps values by position, so the array below must keep the synchronous
        /// method's order.
        /// </summary>
        public void GRNSearchAsync(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode, object userState) {
            // Created once per proxy instance, as with every other operation here. All GRNSearch
            // calls on this instance share the cached delegate.
            if ((this.GRNSearchOperationCompleted == null)) {
                this.GRNSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNSearchOperationCompleted);
            }
            // The string names the synchronous method whose SOAP attributes apply. A typo would
            // fail at call time rather than at compile time.
            this.InvokeAsync("GRNSearch", new object[] {
                        GrnRef,
                        DateFrom,
                        DateTo,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        SupplierInvoiceRef,
                        DespatchRef,
                        ProductName,
                        ProductCode,
                        BarCode,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode}, this.GRNSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the base-class completion into GRNSearchCompleted. Handlers receive the raw
        /// Results array, whose element 0 is the DataSet the blocking call would have returned,
        /// together with any Error.
        /// </summary>
        private void OnGRNSearchOperationCompleted(object arg) {
            // With no subscribers the result is discarded, so an async search started before any
            // handler is attached has no visible effect.
            if ((this.GRNSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNSearchCompleted(this, new GRNSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking lookup that sends only the GRN reference and the dealer code. Like the other
        /// blocking calls, it holds the calling thread until the HTTP response is read or the
        /// proxy's Timeout expires.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearchByGRNRef", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNSearchByGRNRef(string GrnRef, string strDealerCode) {
            // Two elements, GrnRef then strDealerCode, in the same order as the method's
            // parameters.
            object[] results = this.Invoke("GRNSearchByGRNRef", new object[] {
                        GrnRef,
                        strDealerCode});
            // A reply whose first result is not a DataSet would raise InvalidCastException at this
            // cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState to the overload below.
        /// </summary>
        public void GRNSearchByGRNRefAsync(string GrnRef, string strDealerCode) {
            this.GRNSearchByGRNRefAsync(GrnRef, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of GRNSearchByGRNRef. The caller's userState comes back in
        /// GRNSearchByGRNRefCompleted unchanged and can also be passed to the base class's
        /// CancelAsync to pick this call.
        /// </summary>
        public void GRNSearchByGRNRefAsync(string GrnRef, string strDealerCode, object userState) {
            if ((this.GRNSearchByGRNRefOperationCompleted == null)) {
                this.GRNSearchByGRNRefOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNSearchByGRNRefOperationCompleted);
            }
            this.InvokeAsync("GRNSearchByGRNRef", new object[] {
                        GrnRef,
                        strDealerCode}, this.GRNSearchByGRNRefOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GRNSearchByGRNRefCompleted only when it has at least one handler. Otherwise the
        /// reply is ignored.
        /// </summary>
        private void OnGRNSearchByGRNRefOperationCompleted(object arg) {
            if ((this.GRNSearchByGRNRefCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNSearchByGRNRefCompleted(this, new GRNSearchByGRNRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same fifteen criteria as GRNSearch but returns raw bytes. The return attribute
        /// below marks the reply element as base64Binary, so XmlSerializer decodes its base64 text
        /// into a byte array. How those bytes are read is up to the caller; this proxy does not
        /// interpret them.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearchByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] GRNSearchByte(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            // Same element order as GRNSearch. The two operations differ only in SOAPAction,
            // wrapper name and return type.
            object[] results = this.Invoke("GRNSearchByte", new object[] {
                        GrnRef,
                        DateFrom,
                        DateTo,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        SupplierInvoiceRef,
                        DespatchRef,
                        ProductName,
                        ProductCode,
                        BarCode,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode});
            // Cast to byte[] rather than DataSet, because base64Binary deserializes to a byte
            // array.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNSearchByteAsync(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            this.GRNSearchByteAsync(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GRNSearchByte. The decoded byte array reaches handlers as element 0 of the
        /// Results array in GRNSearchByteCompleted.
        /// </summary>
        public void GRNSearchByteAsync(string GrnRef, System.DateTime DateFrom, System.DateTime DateTo, int StatusID, int SiteID, int SupplierID, string OrderNo, string SupplierInvoiceRef, string DespatchRef, string ProductName, string ProductCode, string BarCode, int TrackableFormatID, string TrackableNumber, string strDealerCode, object userState) {
            // Lazily cached delegate, separate from the GRNSearch one, so the two searches never
            // share a completion path.
            if ((this.GRNSearchByteOperationCompleted == null)) {
                this.GRNSearchByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNSearchByteOperationCompleted);
            }
            this.InvokeAsync("GRNSearchByte", new object[] {
                        GrnRef,
                        DateFrom,
                        DateTo,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        SupplierInvoiceRef,
                        DespatchRef,
                        ProductName,
                        ProductCode,
                        BarCode,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode}, this.GRNSearchByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Bridges the base-class completion to GRNSearchByteCompleted. Nothing is raised when the
        /// event has no handlers.
        /// </summary>
        private void OnGRNSearchByteOperationCompleted(object arg) {
            if ((this.GRNSearchByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNSearchByteCompleted(this, new GRNSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Seven criteria with no date range, including a DeliveryRef field that the GRN searches
        /// do not send. Like GRNSearchByte, the reply is base64Binary decoded into bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingSupplierInvoiceSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PendingSupplierInvoiceSearch(string GrnRef, int StatusID, int SiteID, int SupplierID, string OrderNo, string DeliveryRef, string strDealerCode) {
            // Order here is GrnRef, StatusID, SiteID, SupplierID, OrderNo, DeliveryRef,
            // strDealerCode. The three adjacent ints can be swapped without any compile error, so
            // keep this list aligned with the signature.
            object[] results = this.Invoke("PendingSupplierInvoiceSearch", new object[] {
                        GrnRef,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        DeliveryRef,
                        strDealerCode});
            // Returns the decoded bytes as they arrived, without checking them.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void PendingSupplierInvoiceSearchAsync(string GrnRef, int StatusID, int SiteID, int SupplierID, string OrderNo, string DeliveryRef, string strDealerCode) {
            this.PendingSupplierInvoiceSearchAsync(GrnRef, StatusID, SiteID, SupplierID, OrderNo, DeliveryRef, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking PendingSupplierInvoiceSearch. The result comes only through
        /// PendingSupplierInvoiceSearchCompleted.
        /// </summary>
        public void PendingSupplierInvoiceSearchAsync(string GrnRef, int StatusID, int SiteID, int SupplierID, string OrderNo, string DeliveryRef, string strDealerCode, object userState) {
            if ((this.PendingSupplierInvoiceSearchOperationCompleted == null)) {
                this.PendingSupplierInvoiceSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingSupplierInvoiceSearchOperationCompleted);
            }
            this.InvokeAsync("PendingSupplierInvoiceSearch", new object[] {
                        GrnRef,
                        StatusID,
                        SiteID,
                        SupplierID,
                        OrderNo,
                        DeliveryRef,
                        strDealerCode}, this.PendingSupplierInvoiceSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PendingSupplierInvoiceSearchCompleted with the Results array and the caller's
        /// userState, but only when a handler is attached.
        /// </summary>
        private void OnPendingSupplierInvoiceSearchOperationCompleted(object arg) {
            if ((this.PendingSupplierInvoiceSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PendingSupplierInvoiceSearchCompleted(this, new PendingSupplierInvoiceSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking fetch keyed by one product id and the dealer code, returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNProductClassTrackingData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNProductClassTrackingData(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("GRNProductClassTrackingData", new object[] {
                        iProductID,
                        strDealerCode});
            // Element 0 of the reply is cast to DataSet. Any other type throws
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNProductClassTrackingDataAsync(int iProductID, string strDealerCode) {
            this.GRNProductClassTrackingDataAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form. It shares nothing with the other operations except the proxy's URL
        /// and connection settings.
        /// </summary>
        public void GRNProductClassTrackingDataAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.GRNProductClassTrackingDataOperationCompleted == null)) {
                this.GRNProductClassTrackingDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNProductClassTrackingDataOperationCompleted);
            }
            this.InvokeAsync("GRNProductClassTrackingData", new object[] {
                        iProductID,
                        strDealerCode}, this.GRNProductClassTrackingDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the product-tracking reply through GRNProductClassTrackingDataCompleted when a
        /// handler is present.
        /// </summary>
        private void OnGRNProductClassTrackingDataOperationCompleted(object arg) {
            if ((this.GRNProductClassTrackingDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNProductClassTrackingDataCompleted(this, new GRNProductClassTrackingDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call with five arguments, including a bool that is serialized as an xsd:boolean
        /// element with the text true or false.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReceivedProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNReceivedProduct(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            // Keep GRNID, bAll, iPurchaseOrderID, iSupplierID and strDealerCode in this order. The
            // two adjacent int ids can be swapped silently.
            object[] results = this.Invoke("GRNReceivedProduct", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode});
            // The DataSet is taken from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNReceivedProductAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            this.GRNReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GRNReceivedProduct, completed through GRNReceivedProductCompleted.
        /// </summary>
        public void GRNReceivedProductAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode, object userState) {
            if ((this.GRNReceivedProductOperationCompleted == null)) {
                this.GRNReceivedProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNReceivedProductOperationCompleted);
            }
            this.InvokeAsync("GRNReceivedProduct", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode}, this.GRNReceivedProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GRNReceivedProductCompleted only when it has subscribers.
        /// </summary>
        private void OnGRNReceivedProductOperationCompleted(object arg) {
            if ((this.GRNReceivedProductCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNReceivedProductCompleted(this, new GRNReceivedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same parameter list as GRNReceivedProduct, but a different SOAPAction and wrapper
        /// element, so it reaches a different service operation. Changing the name string in Invoke
        /// would call the other operation and raise no error.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReportReceivedProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNReportReceivedProduct(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            object[] results = this.Invoke("GRNReportReceivedProduct", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode});
            // The reply is cast to DataSet in the same way as for GRNReceivedProduct.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNReportReceivedProductAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            this.GRNReportReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GRNReportReceivedProduct. Its cached delegate is kept apart from
        /// GRNReceivedProduct's, so completions go to the right event.
        /// </summary>
        public void GRNReportReceivedProductAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode, object userState) {
            if ((this.GRNReportReceivedProductOperationCompleted == null)) {
                this.GRNReportReceivedProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNReportReceivedProductOperationCompleted);
            }
            this.InvokeAsync("GRNReportReceivedProduct", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode}, this.GRNReportReceivedProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the report reply through GRNReportReceivedProductCompleted when anyone listens.
        /// </summary>
        private void OnGRNReportReceivedProductOperationCompleted(object arg) {
            if ((this.GRNReportReceivedProductCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNReportReceivedProductCompleted(this, new GRNReportReceivedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking product search with eight criteria. Two int ids come first and the int
        /// ProductCategoryID sits between the string fields, so positional order matters here.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNDetailProductSearch(int PurchaseOrderID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string SupplierProductCode, string strDealerCode) {
            // Element order must match the signature: PurchaseOrderID, SupplierID, Name,
            // ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode.
            object[] results = this.Invoke("GRNDetailProductSearch", new object[] {
                        PurchaseOrderID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        SupplierProductCode,
                        strDealerCode});
            // The DataSet is taken from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNDetailProductSearchAsync(int PurchaseOrderID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string SupplierProductCode, string strDealerCode) {
            this.GRNDetailProductSearchAsync(PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GRNDetailProductSearch. The result reaches handlers of
        /// GRNDetailProductSearchCompletedEvent.
        /// </summary>
        public void GRNDetailProductSearchAsync(int PurchaseOrderID, int SupplierID, string Name, string ProductCode, string BarCode, int ProductCategoryID, string SupplierProductCode, string strDealerCode, object userState) {
            if ((this.GRNDetailProductSearchOperationCompleted == null)) {
                this.GRNDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNDetailProductSearchOperationCompleted);
            }
            this.InvokeAsync("GRNDetailProductSearch", new object[] {
                        PurchaseOrderID,
                        SupplierID,
                        Name,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        SupplierProductCode,
                        strDealerCode}, this.GRNDetailProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// The event for this operation carries an Event suffix, unlike the earlier operations.
        /// </summary>
        private void OnGRNDetailProductSearchOperationCompleted(object arg) {
            // Skips building the args when nobody listens. The null-conditional Invoke below reads
            // the delegate again, so a handler removed between the two lines is simply not called
            // and no NullReferenceException occurs.
            if ((this.GRNDetailProductSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNDetailProductSearchCompletedEvent?.Invoke(this, new GRNDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call that returns a single int instead of a DataSet, keyed by product id and
        /// dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNotRemovableQtyForDeallocate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetNotRemovableQtyForDeallocate(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("GetNotRemovableQtyForDeallocate", new object[] {
                        iProductID,
                        strDealerCode});
            // Unboxing to int needs results[0] to be a boxed int exactly. Any other type throws
            // InvalidCastException.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GetNotRemovableQtyForDeallocateAsync(int iProductID, string strDealerCode) {
            this.GetNotRemovableQtyForDeallocateAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form. The int arrives as element 0 of the Results array in
        /// GetNotRemovableQtyForDeallocateCompletedEvent.
        /// </summary>
        public void GetNotRemovableQtyForDeallocateAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.GetNotRemovableQtyForDeallocateOperationCompleted == null)) {
                this.GetNotRemovableQtyForDeallocateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNotRemovableQtyForDeallocateOperationCompleted);
            }
            this.InvokeAsync("GetNotRemovableQtyForDeallocate", new object[] {
                        iProductID,
                        strDealerCode}, this.GetNotRemovableQtyForDeallocateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GetNotRemovableQtyForDeallocateCompletedEvent with the raw results when a handler
        /// is attached.
        /// </summary>
        private void OnGetNotRemovableQtyForDeallocateOperationCompleted(object arg) {
            if ((this.GetNotRemovableQtyForDeallocateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetNotRemovableQtyForDeallocateCompletedEvent?.Invoke(this, new GetNotRemovableQtyForDeallocateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking yes/no check with four arguments. Product id, removed quantity and site id are
        /// all ints, so their order in the array below is not checked by the compiler.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckIsRemovableForDeallocation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckIsRemovableForDeallocation(int iProductID, int iRemovedQty, int iSiteID, string strDealerCode) {
            object[] results = this.Invoke("CheckIsRemovableForDeallocation", new object[] {
                        iProductID,
                        iRemovedQty,
                        iSiteID,
                        strDealerCode});
            // Unboxes element 0 to bool. A reply of any other type throws at this cast.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void CheckIsRemovableForDeallocationAsync(int iProductID, int iRemovedQty, int iSiteID, string strDealerCode) {
            this.CheckIsRemovableForDeallocationAsync(iProductID, iRemovedQty, iSiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of CheckIsRemovableForDeallocation. Handlers must read the bool from
        /// the Results array.
        /// </summary>
        public void CheckIsRemovableForDeallocationAsync(int iProductID, int iRemovedQty, int iSiteID, string strDealerCode, object userState) {
            if ((this.CheckIsRemovableForDeallocationOperationCompleted == null)) {
                this.CheckIsRemovableForDeallocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckIsRemovableForDeallocationOperationCompleted);
            }
            this.InvokeAsync("CheckIsRemovableForDeallocation", new object[] {
                        iProductID,
                        iRemovedQty,
                        iSiteID,
                        strDealerCode}, this.CheckIsRemovableForDeallocationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CheckIsRemovableForDeallocationCompletedEvent only when a handler is present.
        /// </summary>
        private void OnCheckIsRemovableForDeallocationOperationCompleted(object arg) {
            if ((this.CheckIsRemovableForDeallocationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CheckIsRemovableForDeallocationCompletedEvent?.Invoke(this, new CheckIsRemovableForDeallocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking report call with two ints, a date range, a bool and the dealer code.
        /// XmlSerializer writes each date as an xsd:dateTime carrying a local offset, a trailing Z
        /// or no zone, depending on that DateTime's Kind. The server may therefore read the same
        /// clock time differently.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetGRNReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetGRNReport(int istatus, int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, bool bExcludeVat, string strDealerCode) {
            // Order is istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode. The
            // two dates can be swapped here without any compile error.
            object[] results = this.Invoke("GetGRNReport", new object[] {
                        istatus,
                        iSupplier,
                        dstartDate,
                        dEndDate,
                        bExcludeVat,
                        strDealerCode});
            // The DataSet is taken from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GetGRNReportAsync(int istatus, int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, bool bExcludeVat, string strDealerCode) {
            this.GetGRNReportAsync(istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GetGRNReport, completed through GetGRNReportCompletedEvent.
        /// </summary>
        public void GetGRNReportAsync(int istatus, int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, bool bExcludeVat, string strDealerCode, object userState) {
            if ((this.GetGRNReportOperationCompleted == null)) {
                this.GetGRNReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetGRNReportOperationCompleted);
            }
            this.InvokeAsync("GetGRNReport", new object[] {
                        istatus,
                        iSupplier,
                        dstartDate,
                        dEndDate,
                        bExcludeVat,
                        strDealerCode}, this.GetGRNReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the report reply through GetGRNReportCompletedEvent when it has subscribers.
        /// </summary>
        private void OnGetGRNReportOperationCompleted(object arg) {
            if ((this.GetGRNReportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetGRNReportCompletedEvent?.Invoke(this, new GetGRNReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking report keyed by site, product name, a date range and the dealer code. The dates
        /// are serialized with the same Kind-dependent zone handling as in GetGRNReport.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetStockWriteOffReportDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetStockWriteOffReportDetails(int iSiteID, string strProductName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // Element order follows the signature: site id, product name, start, end, dealer code.
            object[] results = this.Invoke("GetStockWriteOffReportDetails", new object[] {
                        iSiteID,
                        strProductName,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode});
            // The DataSet is taken from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GetStockWriteOffReportDetailsAsync(int iSiteID, string strProductName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            this.GetStockWriteOffReportDetailsAsync(iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of GetStockWriteOffReportDetails.
        /// </summary>
        public void GetStockWriteOffReportDetailsAsync(int iSiteID, string strProductName, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, object userState) {
            if ((this.GetStockWriteOffReportDetailsOperationCompleted == null)) {
                this.GetStockWriteOffReportDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetStockWriteOffReportDetailsOperationCompleted);
            }
            this.InvokeAsync("GetStockWriteOffReportDetails", new object[] {
                        iSiteID,
                        strProductName,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode}, this.GetStockWriteOffReportDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GetStockWriteOffReportDetailsCompletedEvent only when a handler is attached.
        /// </summary>
        private void OnGetStockWriteOffReportDetailsOperationCompleted(object arg) {
            if ((this.GetStockWriteOffReportDetailsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetStockWriteOffReportDetailsCompletedEvent?.Invoke(this, new GetStockWriteOffReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call with a supplier id, a date range and the dealer code, returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetGRNSupplierInvoice", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetGRNSupplierInvoice(int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, string strDealerCode) {
            // Keep iSupplier, dstartDate, dEndDate and strDealerCode in this order to match the
            // signature.
            object[] results = this.Invoke("GetGRNSupplierInvoice", new object[] {
                        iSupplier,
                        dstartDate,
                        dEndDate,
                        strDealerCode});
            // The DataSet is taken from element 0 of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GetGRNSupplierInvoiceAsync(int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, string strDealerCode) {
            this.GetGRNSupplierInvoiceAsync(iSupplier, dstartDate, dEndDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking GetGRNSupplierInvoice, completed through
        /// GetGRNSupplierInvoiceCompletedEvent.
        /// </summary>
        public void GetGRNSupplierInvoiceAsync(int iSupplier, System.DateTime dstartDate, System.DateTime dEndDate, string strDealerCode, object userState) {
            if ((this.GetGRNSupplierInvoiceOperationCompleted == null)) {
                this.GetGRNSupplierInvoiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetGRNSupplierInvoiceOperationCompleted);
            }
            this.InvokeAsync("GetGRNSupplierInvoice", new object[] {
                        iSupplier,
                        dstartDate,
                        dEndDate,
                        strDealerCode}, this.GetGRNSupplierInvoiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the supplier-invoice reply through GetGRNSupplierInvoiceCompletedEvent when
        /// anyone listens.
        /// </summary>
        private void OnGetGRNSupplierInvoiceOperationCompleted(object arg) {
            if ((this.GetGRNSupplierInvoiceCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetGRNSupplierInvoiceCompletedEvent?.Invoke(this, new GetGRNSupplierInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking fetch of a despatch list by despatch id and dealer code, returning a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchlistForGRN", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchlistForGRN(int iDespatchID, string strDealerCode) {
            // Two elements, iDespatchID then strDealerCode.
            object[] results = this.Invoke("DespatchlistForGRN", new object[] {
                        iDespatchID,
                        strDealerCode});
            // A reply whose element 0 is not a DataSet would raise InvalidCastException here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DespatchlistForGRNAsync(int iDespatchID, string strDealerCode) {
            this.DespatchlistForGRNAsync(iDespatchID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking DespatchlistForGRN. Pass a distinct userState when several despatch lists
        /// may be requested at once.
        /// </summary>
        public void DespatchlistForGRNAsync(int iDespatchID, string strDealerCode, object userState) {
            if ((this.DespatchlistForGRNOperationCompleted == null)) {
                this.DespatchlistForGRNOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchlistForGRNOperationCompleted);
            }
            this.InvokeAsync("DespatchlistForGRN", new object[] {
                        iDespatchID,
                        strDealerCode}, this.DespatchlistForGRNOperationCompleted, userState);
        }
        
        /// <summary>
        /// Last completion bridge in this set. It raises DespatchlistForGRNCompletedEvent with the
        /// Results array, Error, Cancelled flag and userState, only when a handler is attached.
        /// </summary>
        private void OnDespatchlistForGRNOperationCompleted(object arg) {
            if ((this.DespatchlistForGRNCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchlistForGRNCompletedEvent?.Invoke(this, new DespatchlistForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
