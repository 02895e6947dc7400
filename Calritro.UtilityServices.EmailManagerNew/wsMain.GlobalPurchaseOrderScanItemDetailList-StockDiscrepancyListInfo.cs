/*
 * Client-side SOAP proxy calls to a remote web service for purchase order scanning and update,
 * stock location and history queries, movement tracing, and listing and resolving stock
 * discrepancies. Each operation has three public shapes. A blocking method packs its arguments, in
 * declaration order, into an array for Invoke and casts the first result to a DataSet. An Async
 * overload without state forwards null. A second Async overload lazily creates a per-operation
 * SendOrPostCallback field and hands the call to InvokeAsync. A private completion handler repacks
 * the protocol's InvokeCompletedEventArgs into a typed args object and raises the operation's
 * Completed event when someone has subscribed.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The first argument is the SOAPAction header value, and the two literal pieces join at
        /// compile time into one string. With Literal use and Wrapped style, the arguments go out
        /// as elements named after the parameters, inside one wrapper element named after the
        /// operation in the request namespace. Renaming a parameter therefore changes the XML the
        /// service receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderScanItemDetailLi" +
            "st", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GlobalPurchaseOrderScanItemDetailList(string ProductBarCode, string SiteIDs, string ChannelIDs, System.DateTime dtOrderDate, string strDealerCode) {
            // Invoke uses this string to find this method's binding metadata, then serializes the
            // array items in order against its parameter list. It blocks until the reply arrives
            // or the protocol Timeout passes. The string must equal the method name, and the array
            // order must match the signature. A server fault surfaces as SoapException and a
            // transport failure as WebException.
            object[] results = this.Invoke("GlobalPurchaseOrderScanItemDetailList", new object[] {
                        ProductBarCode,
                        SiteIDs,
                        ChannelIDs,
                        dtOrderDate,
                        strDealerCode});
            // Index 0 holds the deserialized return value, a new DataSet built from the reply XML.
            // If the service returns nothing, the cast yields null rather than throwing, so
            // callers must check before reading its tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload: it supplies null as the user state, so completions of several such
        /// calls made at once cannot be told apart by UserState.
        /// </summary>
        public void GlobalPurchaseOrderScanItemDetailListAsync(string ProductBarCode, string SiteIDs, string ChannelIDs, System.DateTime dtOrderDate, string strDealerCode) {
            this.GlobalPurchaseOrderScanItemDetailListAsync(ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode, null);
        }
        
        public void GlobalPurchaseOrderScanItemDetailListAsync(string ProductBarCode, string SiteIDs, string ChannelIDs, System.DateTime dtOrderDate, string strDealerCode, object userState) {
            // The delegate is created on first use and kept in a field, so later asynchronous
            // calls of this operation reuse one instance instead of allocating a new one each
            // time.
            if ((this.GlobalPurchaseOrderScanItemDetailListOperationCompleted == null)) {
                this.GlobalPurchaseOrderScanItemDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGlobalPurchaseOrderScanItemDetailListOperationCompleted);
            }
            // InvokeAsync returns at once and runs the request in the background. The completion
            // callback is posted through the synchronization context captured at this call, so a
            // call made on a UI thread raises its event on that thread. userState comes back
            // unchanged in the event args and is the key HttpWebClientProtocol.CancelAsync uses to
            // cancel this call.
            this.InvokeAsync("GlobalPurchaseOrderScanItemDetailList", new object[] {
                        ProductBarCode,
                        SiteIDs,
                        ChannelIDs,
                        dtOrderDate,
                        strDealerCode}, this.GlobalPurchaseOrderScanItemDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the protocol base finishes the call. With no subscriber attached, the reply
        /// and any error or cancellation are dropped without trace, and the cast below is skipped.
        /// </summary>
        private void OnGlobalPurchaseOrderScanItemDetailListOperationCompleted(object arg) {
            if ((this.GlobalPurchaseOrderScanItemDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The args are copied one by one into the operation-specific args type, with this
                // proxy as sender. Handlers should test Error and Cancelled before touching the
                // result.
                this.GlobalPurchaseOrderScanItemDetailListCompleted(this, new GlobalPurchaseOrderScanItemDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action URI and the Invoke string both use the spelling GlobalPurchaseOrderpdate. The
        /// wrapper element takes that same name, so the method name, the string and the attribute
        /// must change together or not at all.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GlobalPurchaseOrderpdate(System.Data.DataSet dsGlobalPo, int iWorkStationID, string strDealerCode) {
            // A DataSet argument is written through its own XML serialization, with an inline
            // schema and a diffgram. The rows' added, modified or deleted states therefore reach
            // the service with the data. The workstation id travels as a plain int element.
            object[] results = this.Invoke("GlobalPurchaseOrderpdate", new object[] {
                        dsGlobalPo,
                        iWorkStationID,
                        strDealerCode});
            // The reply is a DataSet deserialized from the response, not the dsGlobalPo instance
            // that was sent. Anything the service changed shows up only in the returned object;
            // the caller's own DataSet keeps its rows and row states.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the stateful overload with a null user state; the DataSet is passed by
        /// reference and not copied before the call is queued.
        /// </summary>
        public void GlobalPurchaseOrderpdateAsync(System.Data.DataSet dsGlobalPo, int iWorkStationID, string strDealerCode) {
            this.GlobalPurchaseOrderpdateAsync(dsGlobalPo, iWorkStationID, strDealerCode, null);
        }
        
        public void GlobalPurchaseOrderpdateAsync(System.Data.DataSet dsGlobalPo, int iWorkStationID, string strDealerCode, object userState) {
            // One callback per operation: this field is separate from the other operations'
            // callback fields, so completions of different operations never cross handlers.
            if ((this.GlobalPurchaseOrderpdateOperationCompleted == null)) {
                this.GlobalPurchaseOrderpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGlobalPurchaseOrderpdateOperationCompleted);
            }
            // The same three-item array as the blocking call. It must stay in step with it if
            // parameters are added or reordered, because both paths bind positionally to the same
            // operation.
            this.InvokeAsync("GlobalPurchaseOrderpdate", new object[] {
                        dsGlobalPo,
                        iWorkStationID,
                        strDealerCode}, this.GlobalPurchaseOrderpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for GlobalPurchaseOrderpdate. It fires only for calls started through
        /// the stateful Async overload, since that overload is the only place this handler is wired
        /// as the callback.
        /// </summary>
        private void OnGlobalPurchaseOrderpdateOperationCompleted(object arg) {
            if ((this.GlobalPurchaseOrderpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the raw Results array. Reading the DataSet from it is left
                // to the args type, not done here.
                this.GlobalPurchaseOrderpdateCompleted(this, new GlobalPurchaseOrderpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockInventoryLocationSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockInventoryLocationSearch(int SiteID, int ProductID, string strDealerCode) {
            // Payload of two ints followed by the dealer code, wrapped under a
            // StockInventoryLocationSearch element. Since SiteID and ProductID share a type, only
            // their position tells them apart.
            object[] results = this.Invoke("StockInventoryLocationSearch", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode});
            // An empty match from the service arrives as whatever DataSet it sends back. This cast
            // does not distinguish an empty table from a missing reply beyond returning null for
            // the latter.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void StockInventoryLocationSearchAsync(int SiteID, int ProductID, string strDealerCode) {
            // Passes null as state, so overlapping location searches cannot be matched to their
            // callers on completion.
            this.StockInventoryLocationSearchAsync(SiteID, ProductID, strDealerCode, null);
        }
        
        public void StockInventoryLocationSearchAsync(int SiteID, int ProductID, string strDealerCode, object userState) {
            if ((this.StockInventoryLocationSearchOperationCompleted == null)) {
                // Lazy creation keeps a single delegate bound to this proxy instance for all
                // location-search calls.
                this.StockInventoryLocationSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockInventoryLocationSearchOperationCompleted);
            }
            this.InvokeAsync("StockInventoryLocationSearch", new object[] {
                        SiteID,
                        ProductID,
                        strDealerCode}, this.StockInventoryLocationSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockInventoryLocationSearchCompleted only when a handler exists; the event is
        /// read again inside the call rather than copied to a local first.
        /// </summary>
        private void OnStockInventoryLocationSearchOperationCompleted(object arg) {
            if ((this.StockInventoryLocationSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockInventoryLocationSearchCompleted(this, new StockInventoryLocationSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fourteen filters, several sharing one type: ints for supplier, category, department,
        /// status, site and employee, and four DateTime range ends.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockHistoryReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockHistoryReport(int SupplierID, int Category, int Department, string SupplierProductCode, string ProductCode, string ProductName, int CurrentStatus, int SiteId, string strDealerCode, int EmployeeID, System.DateTime ReceivedDatefrom, System.DateTime ReceivedDateto, System.DateTime solddatefrom, System.DateTime solddateTo) {
            // The fourteen values are packed strictly in signature order. Swapping two adjacent
            // ints or dates still compiles but sends each value under the other's element name.
            // DateTime is a value type, so both received and sold ranges always send a date; none
            // can be left out.
            object[] results = this.Invoke("StockHistoryReport", new object[] {
                        SupplierID,
                        Category,
                        Department,
                        SupplierProductCode,
                        ProductCode,
                        ProductName,
                        CurrentStatus,
                        SiteId,
                        strDealerCode,
                        EmployeeID,
                        ReceivedDatefrom,
                        ReceivedDateto,
                        solddatefrom,
                        solddateTo});
            // The report comes back as one DataSet; its table layout is decided by the service,
            // and this proxy casts without checking any table or column.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void StockHistoryReportAsync(int SupplierID, int Category, int Department, string SupplierProductCode, string ProductCode, string ProductName, int CurrentStatus, int SiteId, string strDealerCode, int EmployeeID, System.DateTime ReceivedDatefrom, System.DateTime ReceivedDateto, System.DateTime solddatefrom, System.DateTime solddateTo) {
            // Forwards all fourteen filters unchanged and adds a null user state as the fifteenth
            // argument.
            this.StockHistoryReportAsync(SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo, null);
        }
        
        public void StockHistoryReportAsync(int SupplierID, int Category, int Department, string SupplierProductCode, string ProductCode, string ProductName, int CurrentStatus, int SiteId, string strDealerCode, int EmployeeID, System.DateTime ReceivedDatefrom, System.DateTime ReceivedDateto, System.DateTime solddatefrom, System.DateTime solddateTo, object userState) {
            // Shared callback for every StockHistoryReport call made through this proxy instance.
            if ((this.StockHistoryReportOperationCompleted == null)) {
                this.StockHistoryReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockHistoryReportOperationCompleted);
            }
            // Mirrors the blocking call's array item for item. A parameter added to one path but
            // not the other would bind the async request differently from the synchronous one.
            this.InvokeAsync("StockHistoryReport", new object[] {
                        SupplierID,
                        Category,
                        Department,
                        SupplierProductCode,
                        ProductCode,
                        ProductName,
                        CurrentStatus,
                        SiteId,
                        strDealerCode,
                        EmployeeID,
                        ReceivedDatefrom,
                        ReceivedDateto,
                        solddatefrom,
                        solddateTo}, this.StockHistoryReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Builds StockHistoryReportCompletedEventArgs from the protocol's generic args; Cancelled
        /// is true when the call was cancelled through its user state.
        /// </summary>
        private void OnStockHistoryReportOperationCompleted(object arg) {
            if ((this.StockHistoryReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StockHistoryReportCompleted(this, new StockHistoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HistoryOfMovement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HistoryOfMovement(int TrackableItemID, string strDealerCode) {
            // Two-item payload: the trackable item id, then the dealer code.
            object[] results = this.Invoke("HistoryOfMovement", new object[] {
                        TrackableItemID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HistoryOfMovementAsync(int TrackableItemID, string strDealerCode) {
            // With null state, HistoryOfMovementCompleted handlers get no way to link a reply to
            // the item id that was asked for, unless the data itself carries it.
            this.HistoryOfMovementAsync(TrackableItemID, strDealerCode, null);
        }
        
        public void HistoryOfMovementAsync(int TrackableItemID, string strDealerCode, object userState) {
            // The delegate field is set once; after that, the check is a cheap null test on every
            // call.
            if ((this.HistoryOfMovementOperationCompleted == null)) {
                this.HistoryOfMovementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHistoryOfMovementOperationCompleted);
            }
            // Queued in the background. The dealer code and item id are sent in the same order as
            // in the blocking HistoryOfMovement call.
            this.InvokeAsync("HistoryOfMovement", new object[] {
                        TrackableItemID,
                        strDealerCode}, this.HistoryOfMovementOperationCompleted, userState);
        }
        
        private void OnHistoryOfMovementOperationCompleted(object arg) {
            if ((this.HistoryOfMovementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState passed through here is the same object the caller gave, which lets a
                // handler match this reply to its request.
                this.HistoryOfMovementCompleted(this, new HistoryOfMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockMovement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockMovement(int ProductID, System.DateTime FromDate, System.DateTime ToDate, int ObjectTypeID, string strDealerCode) {
            // The two dates go out as xs:dateTime. The XML serializer appends an offset for local
            // values, Z for UTC values and nothing for unspecified ones, so mixing kinds can shift
            // the range the service sees. ObjectTypeID sits between the dates and the dealer code.
            object[] results = this.Invoke("StockMovement", new object[] {
                        ProductID,
                        FromDate,
                        ToDate,
                        ObjectTypeID,
                        strDealerCode});
            // The movement list for the product comes back as a freshly deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void StockMovementAsync(int ProductID, System.DateTime FromDate, System.DateTime ToDate, int ObjectTypeID, string strDealerCode) {
            // Overload with null user state for StockMovement.
            this.StockMovementAsync(ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode, null);
        }

        public void StockMovementAsync(int ProductID, System.DateTime FromDate, System.DateTime ToDate, int ObjectTypeID, string strDealerCode, object userState) {
            if ((this.StockMovementOperationCompleted == null)) {
                // Lazily built callback reused across all StockMovement calls on this proxy.
                this.StockMovementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockMovementOperationCompleted);
            }
            // The five-item array matches the blocking call's order: product, from date, to date,
            // object type, dealer code.
            this.InvokeAsync("StockMovement", new object[] {
                        ProductID,
                        FromDate,
                        ToDate,
                        ObjectTypeID,
                        strDealerCode}, this.StockMovementOperationCompleted, userState);
        }

        private void OnStockMovementOperationCompleted(object arg) {
            if ((this.StockMovementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises StockMovementCompleted with the copied result, error, cancellation flag
                // and state.
                this.StockMovementCompleted(this, new StockMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MovementDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MovementDetails(int InventoryAuditID, int MovementType, int TrackableItemID, string strDealerCode) {
            // Three int keys precede the dealer code. InventoryAuditID and TrackableItemID share a
            // type, so only their position in this array keeps them apart on the wire.
            object[] results = this.Invoke("MovementDetails", new object[] {
                        InventoryAuditID,
                        MovementType,
                        TrackableItemID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void MovementDetailsAsync(int InventoryAuditID, int MovementType, int TrackableItemID, string strDealerCode) {
            // Forwards to the stateful overload with null state.
            this.MovementDetailsAsync(InventoryAuditID, MovementType, TrackableItemID, strDealerCode, null);
        }

        public void MovementDetailsAsync(int InventoryAuditID, int MovementType, int TrackableItemID, string strDealerCode, object userState) {
            if ((this.MovementDetailsOperationCompleted == null)) {
                this.MovementDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMovementDetailsOperationCompleted);
            }
            // Same positional order as the blocking call. MovementType stays second, matching the
            // parameter list.
            this.InvokeAsync("MovementDetails", new object[] {
                        InventoryAuditID,
                        MovementType,
                        TrackableItemID,
                        strDealerCode}, this.MovementDetailsOperationCompleted, userState);
        }

        private void OnMovementDetailsOperationCompleted(object arg) {
            if ((this.MovementDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the generic completion data in MovementDetailsCompletedEventArgs and
                // raises MovementDetailsCompleted.
                this.MovementDetailsCompleted(this, new MovementDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NextMovement", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NextMovement(int InventoryAuditID, int SiteID, int TrackableItemID, string strDealerCode) {
            // Same shape as MovementDetails except the second int, a site id where MovementType
            // was. Code copied between the two must switch the operation string, the action and
            // that argument together.
            object[] results = this.Invoke("NextMovement", new object[] {
                        InventoryAuditID,
                        SiteID,
                        TrackableItemID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void NextMovementAsync(int InventoryAuditID, int SiteID, int TrackableItemID, string strDealerCode) {
            // Null user state: concurrent NextMovement calls cannot be told apart by UserState on
            // completion.
            this.NextMovementAsync(InventoryAuditID, SiteID, TrackableItemID, strDealerCode, null);
        }
        
        public void NextMovementAsync(int InventoryAuditID, int SiteID, int TrackableItemID, string strDealerCode, object userState) {
            if ((this.NextMovementOperationCompleted == null)) {
                this.NextMovementOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNextMovementOperationCompleted);
            }
            // The four-item array must keep SiteID second so the async path binds exactly as the
            // blocking one does.
            this.InvokeAsync("NextMovement", new object[] {
                        InventoryAuditID,
                        SiteID,
                        TrackableItemID,
                        strDealerCode}, this.NextMovementOperationCompleted, userState);
        }
        
        private void OnNextMovementOperationCompleted(object arg) {
            if ((this.NextMovementCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // NextMovementCompleted receives this proxy as sender and the typed args built
                // from the protocol result.
                this.NextMovementCompleted(this, new NextMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolvedList(int DiscrepancyResolvedID, string strDealerCode) {
            // Takes the same two arguments as DiscrepancyResolvedDetailList. Only the operation
            // string and the action decide which service method runs.
            object[] results = this.Invoke("DiscrepancyResolvedList", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode});
            // The resolved list is returned as the DataSet the service serialized.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DiscrepancyResolvedListAsync(int DiscrepancyResolvedID, string strDealerCode) {
            this.DiscrepancyResolvedListAsync(DiscrepancyResolvedID, strDealerCode, null);
        }
        
        public void DiscrepancyResolvedListAsync(int DiscrepancyResolvedID, string strDealerCode, object userState) {
            if ((this.DiscrepancyResolvedListOperationCompleted == null)) {
                // This callback field is distinct from DiscrepancyResolvedDetailList's, even
                // though the signatures match, so their completions raise different events.
                this.DiscrepancyResolvedListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolvedListOperationCompleted);
            }
            this.InvokeAsync("DiscrepancyResolvedList", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode}, this.DiscrepancyResolvedListOperationCompleted, userState);
        }
        
        private void OnDiscrepancyResolvedListOperationCompleted(object arg) {
            if ((this.DiscrepancyResolvedListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DiscrepancyResolvedListCompleted only when a handler is attached.
                this.DiscrepancyResolvedListCompleted(this, new DiscrepancyResolvedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolvedDetailList(int DiscrepancyResolvedID, string strDealerCode) {
            // Uses the same id and dealer code as DiscrepancyResolvedList but targets the detail
            // operation. Passing the wrong operation name here would still compile and run against
            // the other service method.
            object[] results = this.Invoke("DiscrepancyResolvedDetailList", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DiscrepancyResolvedDetailListAsync(int DiscrepancyResolvedID, string strDealerCode) {
            // Forwards with null state.
            this.DiscrepancyResolvedDetailListAsync(DiscrepancyResolvedID, strDealerCode, null);
        }
        
        public void DiscrepancyResolvedDetailListAsync(int DiscrepancyResolvedID, string strDealerCode, object userState) {
            if ((this.DiscrepancyResolvedDetailListOperationCompleted == null)) {
                this.DiscrepancyResolvedDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolvedDetailListOperationCompleted);
            }
            // The two-item array matches the blocking call's order.
            this.InvokeAsync("DiscrepancyResolvedDetailList", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode}, this.DiscrepancyResolvedDetailListOperationCompleted, userState);
        }
        
        private void OnDiscrepancyResolvedDetailListOperationCompleted(object arg) {
            if ((this.DiscrepancyResolvedDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DiscrepancyResolvedDetailListCompleted with the copied completion data.
                this.DiscrepancyResolvedDetailListCompleted(this, new DiscrepancyResolvedDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolveSave(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode) {
            // The header and detail DataSets are serialized separately, each with its own schema
            // and diffgram, header first inside the wrapper. The dealer code follows them.
            object[] results = this.Invoke("DiscrepancyResolveSave", new object[] {
                        dsHeader,
                        dsDetail,
                        strDealerCode});
            // The reply is a third DataSet, separate from both inputs, so the caller's header and
            // detail objects keep their own row states after the save.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DiscrepancyResolveSaveAsync(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode) {
            // The null state means the save's completion cannot be matched by UserState when
            // several saves overlap.
            this.DiscrepancyResolveSaveAsync(dsHeader, dsDetail, strDealerCode, null);
        }
        
        public void DiscrepancyResolveSaveAsync(System.Data.DataSet dsHeader, System.Data.DataSet dsDetail, string strDealerCode, object userState) {
            if ((this.DiscrepancyResolveSaveOperationCompleted == null)) {
                this.DiscrepancyResolveSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolveSaveOperationCompleted);
            }
            // Both DataSets are held by reference until the background request serializes them, so
            // changing them before the call goes out can change what is sent.
            this.InvokeAsync("DiscrepancyResolveSave", new object[] {
                        dsHeader,
                        dsDetail,
                        strDealerCode}, this.DiscrepancyResolveSaveOperationCompleted, userState);
        }
        
        private void OnDiscrepancyResolveSaveOperationCompleted(object arg) {
            if ((this.DiscrepancyResolveSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A failed save reaches subscribers only through the Error property of these args;
                // nothing is thrown on this path.
                this.DiscrepancyResolveSaveCompleted(this, new DiscrepancyResolveSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDiscrepancyList(int StockDiscrepancyID, string strDealerCode) {
            // Two-item payload: the discrepancy id and the dealer code, wrapped under
            // StockDiscrepancyList.
            object[] results = this.Invoke("StockDiscrepancyList", new object[] {
                        StockDiscrepancyID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void StockDiscrepancyListAsync(int StockDiscrepancyID, string strDealerCode) {
            // Forwards to the stateful overload with null user state.
            this.StockDiscrepancyListAsync(StockDiscrepancyID, strDealerCode, null);
        }
        
        public void StockDiscrepancyListAsync(int StockDiscrepancyID, string strDealerCode, object userState) {
            if ((this.StockDiscrepancyListOperationCompleted == null)) {
                this.StockDiscrepancyListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDiscrepancyListOperationCompleted);
            }
            // Started in the background with the per-operation callback created just above.
            this.InvokeAsync("StockDiscrepancyList", new object[] {
                        StockDiscrepancyID,
                        strDealerCode}, this.StockDiscrepancyListOperationCompleted, userState);
        }
        
        private void OnStockDiscrepancyListOperationCompleted(object arg) {
            if ((this.StockDiscrepancyListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises StockDiscrepancyListCompleted from the protocol's generic completion
                // data.
                this.StockDiscrepancyListCompleted(this, new StockDiscrepancyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedListInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolvedListInfo(int DiscrepancyResolvedID, int SiteID, int LocationID, int ProductID, int StockTakeID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Five int filters, then the from and to dates, then the dealer code, all bound by
            // position. Both dates are always sent, since DateTime cannot be null.
            object[] results = this.Invoke("DiscrepancyResolvedListInfo", new object[] {
                        DiscrepancyResolvedID,
                        SiteID,
                        LocationID,
                        ProductID,
                        StockTakeID,
                        FromDate,
                        ToDate,
                        strDealerCode});
            // The filtered resolved-discrepancy list comes back as a new DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DiscrepancyResolvedListInfoAsync(int DiscrepancyResolvedID, int SiteID, int LocationID, int ProductID, int StockTakeID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Forwards all eight filters and a null user state.
            this.DiscrepancyResolvedListInfoAsync(DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode, null);
        }
        
        public void DiscrepancyResolvedListInfoAsync(int DiscrepancyResolvedID, int SiteID, int LocationID, int ProductID, int StockTakeID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            if ((this.DiscrepancyResolvedListInfoOperationCompleted == null)) {
                this.DiscrepancyResolvedListInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolvedListInfoOperationCompleted);
            }
            // The eight-item array must follow the same order as the blocking call, with the int
            // filters before the dates.
            this.InvokeAsync("DiscrepancyResolvedListInfo", new object[] {
                        DiscrepancyResolvedID,
                        SiteID,
                        LocationID,
                        ProductID,
                        StockTakeID,
                        FromDate,
                        ToDate,
                        strDealerCode}, this.DiscrepancyResolvedListInfoOperationCompleted, userState);
        }
        
        private void OnDiscrepancyResolvedListInfoOperationCompleted(object arg) {
            if ((this.DiscrepancyResolvedListInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DiscrepancyResolvedListInfoCompleted with the copied result, error,
                // cancellation flag and state.
                this.DiscrepancyResolvedListInfoCompleted(this, new DiscrepancyResolvedListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedDetailListInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscrepancyResolvedDetailListInfo(int DiscrepancyResolvedID, string strDealerCode) {
            // Despite its longer name, this takes only the resolved id and the dealer code, the
            // same shape as DiscrepancyResolvedDetailList, and the operation string alone selects
            // it.
            object[] results = this.Invoke("DiscrepancyResolvedDetailListInfo", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DiscrepancyResolvedDetailListInfoAsync(int DiscrepancyResolvedID, string strDealerCode) {
            // Null user state forwarded to the stateful overload.
            this.DiscrepancyResolvedDetailListInfoAsync(DiscrepancyResolvedID, strDealerCode, null);
        }
        
        public void DiscrepancyResolvedDetailListInfoAsync(int DiscrepancyResolvedID, string strDealerCode, object userState) {
            if ((this.DiscrepancyResolvedDetailListInfoOperationCompleted == null)) {
                this.DiscrepancyResolvedDetailListInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscrepancyResolvedDetailListInfoOperationCompleted);
            }
            // Background call with the same two-item order as the blocking method.
            this.InvokeAsync("DiscrepancyResolvedDetailListInfo", new object[] {
                        DiscrepancyResolvedID,
                        strDealerCode}, this.DiscrepancyResolvedDetailListInfoOperationCompleted, userState);
        }
        
        private void OnDiscrepancyResolvedDetailListInfoOperationCompleted(object arg) {
            if ((this.DiscrepancyResolvedDetailListInfoCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DiscrepancyResolvedDetailListInfoCompleted when a handler is attached.
                this.DiscrepancyResolvedDetailListInfoCompleted(this, new DiscrepancyResolvedDetailListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyListInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockDiscrepancyListInfo(int StockDiscrepancyID, int SiteID, int LocationID, int ProductID, int StockTakeID, bool IsResolved, System.DateTime FromDate, System.DateTime ToDate, int ContainerID, string strDealerCode) {
            // The bool IsResolved sits between the int filters and the dates. ContainerID comes
            // after the dates rather than with the other ids, so this ten-item array follows
            // signature order, not grouping by type. Moving any item sends it under another
            // element name.
            object[] results = this.Invoke("StockDiscrepancyListInfo", new object[] {
                        StockDiscrepancyID,
                        SiteID,
                        LocationID,
                        ProductID,
                        StockTakeID,
                        IsResolved,
                        FromDate,
                        ToDate,
                        ContainerID,
                        strDealerCode});
            // The filtered discrepancy list is returned as the DataSet deserialized from the
            // reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void StockDiscrepancyListInfoAsync(int StockDiscrepancyID, int SiteID, int LocationID, int ProductID, int StockTakeID, bool IsResolved, System.DateTime FromDate, System.DateTime ToDate, int ContainerID, string strDealerCode) {
            // Forwards all ten filters unchanged with a null user state.
            this.StockDiscrepancyListInfoAsync(StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode, null);
        }
        
        public void StockDiscrepancyListInfoAsync(int StockDiscrepancyID, int SiteID, int LocationID, int ProductID, int StockTakeID, bool IsResolved, System.DateTime FromDate, System.DateTime ToDate, int ContainerID, string strDealerCode, object userState) {
            // This operation's callback field is separate from StockDiscrepancyList's, so the two
            // list calls keep independent completion paths.
            if ((this.StockDiscrepancyListInfoOperationCompleted == null)) {
                this.StockDiscrepancyListInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockDiscrepancyListInfoOperationCompleted);
            }
            // The ten-item array must mirror the blocking call, with IsResolved sixth and
            // ContainerID ninth, or the async request binds values differently from the
            // synchronous one.
            this.InvokeAsync("StockDiscrepancyListInfo", new object[] {
                        StockDiscrepancyID,
                        SiteID,
                        LocationID,
                        ProductID,
                        StockTakeID,
                        IsResolved,
                        FromDate,
                        ToDate,
                        ContainerID,
                        strDealerCode}, this.StockDiscrepancyListInfoOperationCompleted, userState);
        }
    }
}
