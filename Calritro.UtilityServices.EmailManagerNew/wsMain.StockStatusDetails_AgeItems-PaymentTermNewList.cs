/*
 * Client-side SOAP calls for stock ageing, inventory history, restock and transfer updates,
 * inventory reports and searches, and payment-term lists and saves, all sent to the wsMain web
 * service through SoapHttpClientProtocol. Most operations follow one pattern. A blocking method
 * passes its arguments in declared order to Invoke and casts results[0]. A short Async overload
 * forwards with a null userState to a long overload, which lazily caches a SendOrPostCallback
 * field and calls InvokeAsync. A private completion handler then turns the
 * InvokeCompletedEventArgs into a typed event. Subscribe to an operation's Completed event before
 * starting its Async call, because a handler that finds no subscriber drops the result. Every
 * operation takes a dealer code string as one of its arguments.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Starts the StockStatusDetails_Age operation without blocking; the eleven filter values
        /// are the same ones StockStatusDetails_AgeItems takes, and userState comes back unchanged
        /// in the completion event so a caller running several requests can tell the replies apart.
        /// </summary>
        public void StockStatusDetails_AgeAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit, object userState) {
            // The callback delegate is built only on the first asynchronous call and then kept in
            // the field, so later calls reuse the same delegate instead of allocating a new one
            // each time.
            if ((this.StockStatusDetails_AgeOperationCompleted == null)) {
                this.StockStatusDetails_AgeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockStatusDetails_AgeOperationCompleted);
            }
            // The first argument is the operation name that InvokeAsync uses to find the method
            // metadata. The array order must match the declared parameter order, because values go
            // onto the wire by position. Two swapped ints, such as intSiteID and intLocationID,
            // would still compile but would send the wrong filters.
            this.InvokeAsync("StockStatusDetails_Age", new object[] {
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
                        bSupCredit}, this.StockStatusDetails_AgeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the StockStatusDetails_Age call finishes, receiving the object that
        /// InvokeAsync passes to the callback; it only raises StockStatusDetails_AgeCompleted if a
        /// handler is attached, otherwise the reply, including any error, is discarded.
        /// </summary>
        private void OnStockStatusDetails_AgeOperationCompleted(object arg) {
            if ((this.StockStatusDetails_AgeCompleted != null)) {
                // InvokeAsync hands the callback an InvokeCompletedEventArgs, so this cast
                // recovers the result array, the exception if the call failed, the cancelled flag
                // and the caller's userState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four pieces are passed through untouched; the typed event args decide how
                // Results is exposed, and the handler must check Error and Cancelled itself before
                // using the result.
                this.StockStatusDetails_AgeCompleted(this, new StockStatusDetails_AgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The attribute sets the SOAPAction and namespaces used on the wire, with literal, wrapped
        /// encoding, so the parameters below travel as child elements of one request element named
        /// after the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_AgeItems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockStatusDetails_AgeItems(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit) {
            // Blocks the calling thread until the service replies. A SOAP fault from the server
            // surfaces here as a SoapException, and a transport failure as a web exception, before
            // any result is read.
            object[] results = this.Invoke("StockStatusDetails_AgeItems", new object[] {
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
            // With a wrapped response, the reply carries a single return value, so results has one
            // element and index 0 holds the DataSet; a reply of another type would fail this cast
            // with an InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that starts StockStatusDetails_AgeItems with no userState; results
        /// are still delivered only through StockStatusDetails_AgeItemsCompleted.
        /// </summary>
        public void StockStatusDetails_AgeItemsAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit) {
            // Passing null as userState means the completion event carries null back, so callers
            // using this overload cannot match concurrent replies to their requests by state.
            this.StockStatusDetails_AgeItemsAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit, null);
        }
        
        /// <summary>
        /// Asynchronous form of StockStatusDetails_AgeItems. It takes the same eleven filters as
        /// the blocking call, plus userState, which is echoed back in the completion event.
        /// </summary>
        public void StockStatusDetails_AgeItemsAsync(System.DateTime dtDateFrom, int intChannelID, int intRegionID, int intSiteID, int intLocationID, int intDepartmentID, int intProductCategoryID, int intTrackableItemStatus, string strDealerCode, int intSupplierID, bool bSupCredit, object userState) {
            // The callback field is created once per proxy instance on first use, then shared by
            // every later StockStatusDetails_AgeItems request on this instance.
            if ((this.StockStatusDetails_AgeItemsOperationCompleted == null)) {
                this.StockStatusDetails_AgeItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockStatusDetails_AgeItemsOperationCompleted);
            }
            // Uses the same operation name as the blocking method, so InvokeAsync finds the same
            // SOAP metadata and serialization rules, including the SOAPAction from the attribute
            // above.
            this.InvokeAsync("StockStatusDetails_AgeItems", new object[] {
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
                        bSupCredit}, this.StockStatusDetails_AgeItemsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for StockStatusDetails_AgeItemsAsync; with no handler subscribed the
        /// finished call produces no visible effect.
        /// </summary>
        private void OnStockStatusDetails_AgeItemsOperationCompleted(object arg) {
            if ((this.StockStatusDetails_AgeItemsCompleted != null)) {
                // The argument arrives typed as object because SendOrPostCallback has that
                // signature; InvokeAsync always supplies InvokeCompletedEventArgs here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The result array, error, cancel flag and userState are wrapped in the
                // operation-specific args type so subscribers get a typed view of the DataSet
                // reply.
                this.StockStatusDetails_AgeItemsCompleted(this, new StockStatusDetails_AgeItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the InventoryHistoryUpdate SOAP action. Its four scalar arguments are
        /// serialized as literal child elements in parameter order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryHistoryUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool InventoryHistoryUpdate(int intSiteID, int intLocationID, int intUpdatedBy, string strDealerCode) {
            // Sends site, location, updating user and dealer code and waits for the reply; the
            // service's answer comes back as one boolean.
            object[] results = this.Invoke("InventoryHistoryUpdate", new object[] {
                        intSiteID,
                        intLocationID,
                        intUpdatedBy,
                        strDealerCode});
            // The single return value is unboxed to bool, so a missing or non-boolean result would
            // throw here rather than return false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Fire-and-forget style overload for InventoryHistoryUpdate; the boolean outcome is only
        /// available through InventoryHistoryUpdateCompleted.
        /// </summary>
        public void InventoryHistoryUpdateAsync(int intSiteID, int intLocationID, int intUpdatedBy, string strDealerCode) {
            // Forwards every argument unchanged and supplies null as userState, so the completion
            // event reports null state.
            this.InventoryHistoryUpdateAsync(intSiteID, intLocationID, intUpdatedBy, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts InventoryHistoryUpdate without blocking. userState is opaque to this class and is
        /// only carried through to the completion event.
        /// </summary>
        public void InventoryHistoryUpdateAsync(int intSiteID, int intLocationID, int intUpdatedBy, string strDealerCode, object userState) {
            // Lazy one-time creation of the completion delegate for this operation, reused on
            // every later call on the same proxy.
            if ((this.InventoryHistoryUpdateOperationCompleted == null)) {
                this.InventoryHistoryUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryHistoryUpdateOperationCompleted);
            }
            // Argument order here must stay identical to the blocking method's, because both are
            // serialized by position against the same operation metadata.
            this.InvokeAsync("InventoryHistoryUpdate", new object[] {
                        intSiteID,
                        intLocationID,
                        intUpdatedBy,
                        strDealerCode}, this.InventoryHistoryUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InventoryHistoryUpdateCompleted once the call ends. It does this on success, on
        /// failure and on cancellation alike, and only when someone has subscribed.
        /// </summary>
        private void OnInventoryHistoryUpdateOperationCompleted(object arg) {
            if ((this.InventoryHistoryUpdateCompleted != null)) {
                // Recovers the generic completion data so it can be re-wrapped in the typed args
                // below.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passing this as sender lets a handler shared between several proxy instances
                // tell which one finished.
                this.InventoryHistoryUpdateCompleted(this, new InventoryHistoryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the RestockItemUpdate SOAP action. Its three DataSet arguments are serialized
        /// by the XML serializer alongside the scalar values.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RestockItemUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RestockItemUpdate(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, int iProductID, int iQty, int iStatusID, int iSiteID, int iLocationID, bool bIsAvailableForSaleLoc) {
            // The ten arguments mix DataSets and ints. iProductID, iQty, iStatusID, iSiteID and
            // iLocationID are all int, so the positional order in this array is the only thing
            // keeping each value in its slot.
            object[] results = this.Invoke("RestockItemUpdate", new object[] {
                        dsTrackableItem,
                        dsInventory,
                        dsInventoryAudit,
                        strDealerCode,
                        iProductID,
                        iQty,
                        iStatusID,
                        iSiteID,
                        iLocationID,
                        bIsAvailableForSaleLoc});
            // The service's single return value is unboxed to bool; a non-boolean reply throws
            // InvalidCastException.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Shortcut that starts RestockItemUpdate with a null userState.
        /// </summary>
        public void RestockItemUpdateAsync(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, int iProductID, int iQty, int iStatusID, int iSiteID, int iLocationID, bool bIsAvailableForSaleLoc) {
            // Simply delegates to the full overload; no argument is altered or validated on the
            // way.
            this.RestockItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc, null);
        }
        
        /// <summary>
        /// Non-blocking RestockItemUpdate. The DataSets are serialized when InvokeAsync builds the
        /// request, and the boolean result is delivered via RestockItemUpdateCompleted.
        /// </summary>
        public void RestockItemUpdateAsync(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, int iProductID, int iQty, int iStatusID, int iSiteID, int iLocationID, bool bIsAvailableForSaleLoc, object userState) {
            // The completion delegate is cached in its field on first use and shared by all later
            // restock calls on this instance.
            if ((this.RestockItemUpdateOperationCompleted == null)) {
                this.RestockItemUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRestockItemUpdateOperationCompleted);
            }
            // Keeps the same ten-element positional layout as the blocking RestockItemUpdate so
            // both send identical requests.
            this.InvokeAsync("RestockItemUpdate", new object[] {
                        dsTrackableItem,
                        dsInventory,
                        dsInventoryAudit,
                        strDealerCode,
                        iProductID,
                        iQty,
                        iStatusID,
                        iSiteID,
                        iLocationID,
                        bIsAvailableForSaleLoc}, this.RestockItemUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for RestockItemUpdateAsync; it does nothing unless a
        /// RestockItemUpdateCompleted subscriber exists.
        /// </summary>
        private void OnRestockItemUpdateOperationCompleted(object arg) {
            if ((this.RestockItemUpdateCompleted != null)) {
                // Unpacks the generic async result before wrapping it in the operation's typed
                // args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded as is; a subscriber should inspect them before
                // trusting the boolean result.
                this.RestockItemUpdateCompleted(this, new RestockItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the InternalTransferItemUpdate SOAP action, which takes five DataSets and a
        /// dealer code in one wrapped request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferItemUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool InternalTransferItemUpdate(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale) {
            // The DataSets and the dealer code are sent in a fixed order of six, and the call
            // blocks until the service answers with a boolean.
            object[] results = this.Invoke("InternalTransferItemUpdate", new object[] {
                        dsTrackableItem,
                        dsInventory,
                        dsInventoryAudit,
                        strDealerCode,
                        dsInventoryContainer,
                        dsAllocateSale});
            // results[0] is the lone wrapped return value, unboxed to bool.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Starts InternalTransferItemUpdate with a null userState.
        /// </summary>
        public void InternalTransferItemUpdateAsync(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale) {
            // Pure forwarding; the six arguments pass through unchanged to the userState overload.
            this.InternalTransferItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale, null);
        }
        
        /// <summary>
        /// Asynchronous InternalTransferItemUpdate. The reply is raised through
        /// InternalTransferItemUpdateCompleted, carrying the userState given here.
        /// </summary>
        public void InternalTransferItemUpdateAsync(System.Data.DataSet dsTrackableItem, System.Data.DataSet dsInventory, System.Data.DataSet dsInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale, object userState) {
            // One cached callback per proxy instance for this operation, created on the first
            // asynchronous transfer call.
            if ((this.InternalTransferItemUpdateOperationCompleted == null)) {
                this.InternalTransferItemUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInternalTransferItemUpdateOperationCompleted);
            }
            // The array layout must match the blocking method's six parameters exactly. The
            // request is serialized by position, and each of the five DataSets has the same static
            // type, so a swap would go unnoticed at compile time.
            this.InvokeAsync("InternalTransferItemUpdate", new object[] {
                        dsTrackableItem,
                        dsInventory,
                        dsInventoryAudit,
                        strDealerCode,
                        dsInventoryContainer,
                        dsAllocateSale}, this.InternalTransferItemUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the generic completion of an InternalTransferItemUpdate call into the typed event,
        /// if anyone listens.
        /// </summary>
        private void OnInternalTransferItemUpdateOperationCompleted(object arg) {
            if ((this.InternalTransferItemUpdateCompleted != null)) {
                // Cast is always valid here because InvokeAsync is the only caller of this
                // callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results, error, cancel flag and userState to subscribers in the
                // operation-specific args.
                this.InternalTransferItemUpdateCompleted(this, new InternalTransferItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Variant of the internal transfer in which the trackable items and the inventory audit
        /// are sent as byte arrays. The XmlElement attributes make the serializer write those two
        /// as base64Binary text instead of DataSets.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferItemUpdateByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool InternalTransferItemUpdateByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] arrTrackableItems, System.Data.DataSet dsInventory, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] arrInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale) {
            // The byte arrays are base64-encoded into the request, so the message grows by about a
            // third of their size; for example, a 3000-byte array becomes 4000 characters.
            object[] results = this.Invoke("InternalTransferItemUpdateByte", new object[] {
                        arrTrackableItems,
                        dsInventory,
                        arrInventoryAudit,
                        strDealerCode,
                        dsInventoryContainer,
                        dsAllocateSale});
            // Unboxes the single boolean reply from the wrapped response.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Starts InternalTransferItemUpdateByte with a null userState.
        /// </summary>
        public void InternalTransferItemUpdateByteAsync(byte[] arrTrackableItems, System.Data.DataSet dsInventory, byte[] arrInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale) {
            // Forwards all six arguments unchanged to the full overload.
            this.InternalTransferItemUpdateByteAsync(arrTrackableItems, dsInventory, arrInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale, null);
        }
        
        /// <summary>
        /// Non-blocking InternalTransferItemUpdateByte. Its byte[] parameters carry no XmlElement
        /// attributes, yet they are still sent as base64Binary, because InvokeAsync serializes
        /// against the metadata of the blocking method with the same operation name.
        /// </summary>
        public void InternalTransferItemUpdateByteAsync(byte[] arrTrackableItems, System.Data.DataSet dsInventory, byte[] arrInventoryAudit, string strDealerCode, System.Data.DataSet dsInventoryContainer, System.Data.DataSet dsAllocateSale, object userState) {
            // The callback is created on first use and kept for every later call of this operation
            // on the instance.
            if ((this.InternalTransferItemUpdateByteOperationCompleted == null)) {
                this.InternalTransferItemUpdateByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInternalTransferItemUpdateByteOperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking variant, so both
            // produce the same request shape.
            this.InvokeAsync("InternalTransferItemUpdateByte", new object[] {
                        arrTrackableItems,
                        dsInventory,
                        arrInventoryAudit,
                        strDealerCode,
                        dsInventoryContainer,
                        dsAllocateSale}, this.InternalTransferItemUpdateByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for InternalTransferItemUpdateByteAsync; silent when no handler is
        /// attached.
        /// </summary>
        private void OnInternalTransferItemUpdateByteOperationCompleted(object arg) {
            if ((this.InternalTransferItemUpdateByteCompleted != null)) {
                // Retrieves the generic completion data supplied by InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the data in the operation's typed args and raises the event with this
                // proxy as sender.
                this.InternalTransferItemUpdateByteCompleted(this, new InternalTransferItemUpdateByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the ListInventoryAllReport SOAP action. It takes two text filters, five integer
        /// selectors and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListInventoryAllReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListInventoryAllReport(string strProductCode, string strProductName, int intCategory, int intDepartment, int intCurrentStatus, int intSite, int intReportType, string strDealerCode) {
            // Sends the eight report filters in declared order and blocks until the DataSet report
            // returns.
            object[] results = this.Invoke("ListInventoryAllReport", new object[] {
                        strProductCode,
                        strProductName,
                        intCategory,
                        intDepartment,
                        intCurrentStatus,
                        intSite,
                        intReportType,
                        strDealerCode});
            // The report comes back as the single wrapped return value and is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts ListInventoryAllReport with no userState to echo back.
        /// </summary>
        public void ListInventoryAllReportAsync(string strProductCode, string strProductName, int intCategory, int intDepartment, int intCurrentStatus, int intSite, int intReportType, string strDealerCode) {
            // Forwards the eight filters untouched and adds a null userState.
            this.ListInventoryAllReportAsync(strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous ListInventoryAllReport; the DataSet arrives through
        /// ListInventoryAllReportCompleted.
        /// </summary>
        public void ListInventoryAllReportAsync(string strProductCode, string strProductName, int intCategory, int intDepartment, int intCurrentStatus, int intSite, int intReportType, string strDealerCode, object userState) {
            // Lazily builds and caches the completion delegate for this report operation.
            if ((this.ListInventoryAllReportOperationCompleted == null)) {
                this.ListInventoryAllReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListInventoryAllReportOperationCompleted);
            }
            // Same eight-value positional layout as the blocking call. intCategory through
            // intReportType are all int, so their order must be preserved by hand.
            this.InvokeAsync("ListInventoryAllReport", new object[] {
                        strProductCode,
                        strProductName,
                        intCategory,
                        intDepartment,
                        intCurrentStatus,
                        intSite,
                        intReportType,
                        strDealerCode}, this.ListInventoryAllReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListInventoryAllReportCompleted when the call ends, provided a handler is
        /// subscribed.
        /// </summary>
        private void OnListInventoryAllReportOperationCompleted(object arg) {
            if ((this.ListInventoryAllReportCompleted != null)) {
                // Unpacks the generic async outcome before re-wrapping it.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, error, cancel flag and userState pass through to the typed args
                // unchanged.
                this.ListInventoryAllReportCompleted(this, new ListInventoryAllReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// On the wire this operation uses element names with spaces: the request element, the
        /// response element and the result element all differ from the .NET method name. They are
        /// set explicitly here, while Invoke still refers to the operation by its .NET method name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Stock Inventory Search", RequestElementName="Stock Inventory Search", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Stock Inventory SearchResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("Stock Inventory SearchResult")]
        public System.Data.DataSet StockInventorySearch(int SiteID, string ProductCode, string ProductName, bool IsbActive, bool WithDetail, int DepartmentID, int ProductCategoryID, bool IsStockInHand, int LocationID, string DealerCode) {
            // Passes the .NET method name, not the spaced wire name, because Invoke locates the
            // SOAP metadata by the client method's name and takes the wire names from the
            // attributes above.
            object[] results = this.Invoke("StockInventorySearch", new object[] {
                        SiteID,
                        ProductCode,
                        ProductName,
                        IsbActive,
                        WithDetail,
                        DepartmentID,
                        ProductCategoryID,
                        IsStockInHand,
                        LocationID,
                        DealerCode});
            // Casts the single deserialized result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts StockInventorySearch with a null userState.
        /// </summary>
        public void StockInventorySearchAsync(int SiteID, string ProductCode, string ProductName, bool IsbActive, bool WithDetail, int DepartmentID, int ProductCategoryID, bool IsStockInHand, int LocationID, string DealerCode) {
            // Forwards the ten search criteria unchanged.
            this.StockInventorySearchAsync(SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking StockInventorySearch. It shares the blocking method's metadata, so the
        /// spaced wire element names apply to this request too.
        /// </summary>
        public void StockInventorySearchAsync(int SiteID, string ProductCode, string ProductName, bool IsbActive, bool WithDetail, int DepartmentID, int ProductCategoryID, bool IsStockInHand, int LocationID, string DealerCode, object userState) {
            // The callback is created once and reused by all later asynchronous searches on this
            // proxy.
            if ((this.StockInventorySearchOperationCompleted == null)) {
                this.StockInventorySearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockInventorySearchOperationCompleted);
            }
            // The ten values keep the blocking method's order. The four bool flags, IsbActive,
            // WithDetail, IsStockInHand and the others, are type-compatible, so a reorder would
            // silently change the search.
            this.InvokeAsync("StockInventorySearch", new object[] {
                        SiteID,
                        ProductCode,
                        ProductName,
                        IsbActive,
                        WithDetail,
                        DepartmentID,
                        ProductCategoryID,
                        IsStockInHand,
                        LocationID,
                        DealerCode}, this.StockInventorySearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for StockInventorySearchAsync; it has no effect without a subscriber.
        /// </summary>
        private void OnStockInventorySearchOperationCompleted(object arg) {
            if ((this.StockInventorySearchCompleted != null)) {
                // Recovers the generic async data that InvokeAsync passes in.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed search-completed event with this proxy as sender.
                this.StockInventorySearchCompleted(this, new StockInventorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the StockInventoryDetailSearch SOAP action: site, product, detail flag, detail
        /// type and dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockInventoryDetailSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StockInventoryDetailSearch(int SiteID, int ProductID, bool WithDetail, int DetailType, string DealerCode) {
            // Blocks until the detail DataSet for one product at one site is returned.
            object[] results = this.Invoke("StockInventoryDetailSearch", new object[] {
                        SiteID,
                        ProductID,
                        WithDetail,
                        DetailType,
                        DealerCode});
            // The single wrapped return value is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts StockInventoryDetailSearch with a null userState.
        /// </summary>
        public void StockInventoryDetailSearchAsync(int SiteID, int ProductID, bool WithDetail, int DetailType, string DealerCode) {
            // Forwards the five arguments unchanged.
            this.StockInventoryDetailSearchAsync(SiteID, ProductID, WithDetail, DetailType, DealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous StockInventoryDetailSearch; the result is delivered via
        /// StockInventoryDetailSearchCompleted.
        /// </summary>
        public void StockInventoryDetailSearchAsync(int SiteID, int ProductID, bool WithDetail, int DetailType, string DealerCode, object userState) {
            // Creates the completion delegate once, on the first asynchronous detail search.
            if ((this.StockInventoryDetailSearchOperationCompleted == null)) {
                this.StockInventoryDetailSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStockInventoryDetailSearchOperationCompleted);
            }
            // Preserves the blocking method's argument order, since values are matched to
            // parameters by position.
            this.InvokeAsync("StockInventoryDetailSearch", new object[] {
                        SiteID,
                        ProductID,
                        WithDetail,
                        DetailType,
                        DealerCode}, this.StockInventoryDetailSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StockInventoryDetailSearchCompleted when the call ends, if anyone subscribed.
        /// </summary>
        private void OnStockInventoryDetailSearchOperationCompleted(object arg) {
            if ((this.StockInventoryDetailSearchCompleted != null)) {
                // Unpacks the generic completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Re-wraps it in the operation-specific args and raises the event.
                this.StockInventoryDetailSearchCompleted(this, new StockInventoryDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermList SOAP action. isFormSetup is sent as an int, not a bool,
        /// exactly as declared.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermList(int CountryID, int isFormSetup, string strDealerCode) {
            // Sends country, form-setup flag and dealer code, and blocks for the DataSet of
            // payment terms.
            object[] results = this.Invoke("PaymentTermList", new object[] {
                        CountryID,
                        isFormSetup,
                        strDealerCode});
            // Casts the single wrapped return value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermList with a null userState.
        /// </summary>
        public void PaymentTermListAsync(int CountryID, int isFormSetup, string strDealerCode) {
            // Forwards the three arguments and adds null state.
            this.PaymentTermListAsync(CountryID, isFormSetup, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking PaymentTermList; the DataSet reply arrives through
        /// PaymentTermListCompleted.
        /// </summary>
        public void PaymentTermListAsync(int CountryID, int isFormSetup, string strDealerCode, object userState) {
            // Lazily creates and caches the completion delegate for this operation.
            if ((this.PaymentTermListOperationCompleted == null)) {
                this.PaymentTermListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermListOperationCompleted);
            }
            // Same three-value order as the blocking call. CountryID and isFormSetup are both int,
            // so swapping them would still compile.
            this.InvokeAsync("PaymentTermList", new object[] {
                        CountryID,
                        isFormSetup,
                        strDealerCode}, this.PaymentTermListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for PaymentTermListAsync; it only acts when a handler is attached.
        /// </summary>
        private void OnPaymentTermListOperationCompleted(object arg) {
            if ((this.PaymentTermListCompleted != null)) {
                // Recovers the generic async outcome.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event carrying results, error, cancel flag and userState.
                this.PaymentTermListCompleted(this, new PaymentTermListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermsSave SOAP action. A DataSet of changes goes up and a DataSet
        /// comes back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermsSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The changes DataSet is serialized into the request, and the call blocks until the
            // service returns its DataSet reply.
            object[] results = this.Invoke("PaymentTermsSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is a new object deserialized from the response, separate from the
            // dsChanges instance passed in.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermsSave with a null userState.
        /// </summary>
        public void PaymentTermsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards both arguments unchanged.
            this.PaymentTermsSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous PaymentTermsSave. The reply DataSet reaches subscribers through
        /// PaymentTermsSaveCompleted along with the given userState.
        /// </summary>
        public void PaymentTermsSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The completion delegate is built once and reused for later saves on this proxy.
            if ((this.PaymentTermsSaveOperationCompleted == null)) {
                this.PaymentTermsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermsSaveOperationCompleted);
            }
            // Keeps the blocking method's two-element order: changes first, then dealer code.
            this.InvokeAsync("PaymentTermsSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.PaymentTermsSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PaymentTermsSaveCompleted when the save call finishes, provided a handler is
        /// subscribed.
        /// </summary>
        private void OnPaymentTermsSaveOperationCompleted(object arg) {
            if ((this.PaymentTermsSaveCompleted != null)) {
                // Unpacks the generic async data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the data in the typed args and raises the event with this proxy as sender.
                this.PaymentTermsSaveCompleted(this, new PaymentTermsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermScheduleList SOAP action, keyed by a payment-term id and the
        /// dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermScheduleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermScheduleList(int PaymentTermID, string strDealerCode) {
            // Blocks until the schedule DataSet for the given PaymentTermID is returned.
            object[] results = this.Invoke("PaymentTermScheduleList", new object[] {
                        PaymentTermID,
                        strDealerCode});
            // Casts the single wrapped result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermScheduleList with a null userState.
        /// </summary>
        public void PaymentTermScheduleListAsync(int PaymentTermID, string strDealerCode) {
            // Forwards both arguments unchanged.
            this.PaymentTermScheduleListAsync(PaymentTermID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking PaymentTermScheduleList; the DataSet arrives via
        /// PaymentTermScheduleListCompleted.
        /// </summary>
        public void PaymentTermScheduleListAsync(int PaymentTermID, string strDealerCode, object userState) {
            // Creates the callback on first use and caches it for later schedule requests.
            if ((this.PaymentTermScheduleListOperationCompleted == null)) {
                this.PaymentTermScheduleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermScheduleListOperationCompleted);
            }
            // Same argument order as the blocking method, id then dealer code.
            this.InvokeAsync("PaymentTermScheduleList", new object[] {
                        PaymentTermID,
                        strDealerCode}, this.PaymentTermScheduleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for PaymentTermScheduleListAsync; it is silent when nobody listens.
        /// </summary>
        private void OnPaymentTermScheduleListOperationCompleted(object arg) {
            if ((this.PaymentTermScheduleListCompleted != null)) {
                // Recovers the generic completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed schedule-list event.
                this.PaymentTermScheduleListCompleted(this, new PaymentTermScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermScheduleSave SOAP action. Like PaymentTermsSave, it sends a
        /// changes DataSet and receives a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermScheduleSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermScheduleSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Serializes the schedule changes and blocks for the service's DataSet reply.
            object[] results = this.Invoke("PaymentTermScheduleSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Casts the single wrapped result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermScheduleSave with a null userState.
        /// </summary>
        public void PaymentTermScheduleSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the changes and dealer code unchanged.
            this.PaymentTermScheduleSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous PaymentTermScheduleSave; the reply is raised through
        /// PaymentTermScheduleSaveCompleted.
        /// </summary>
        public void PaymentTermScheduleSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazily creates the completion delegate, reused by later schedule saves on this
            // instance.
            if ((this.PaymentTermScheduleSaveOperationCompleted == null)) {
                this.PaymentTermScheduleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermScheduleSaveOperationCompleted);
            }
            // Keeps the changes-then-dealer-code order of the blocking method.
            this.InvokeAsync("PaymentTermScheduleSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.PaymentTermScheduleSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PaymentTermScheduleSaveCompleted when the call ends, if a handler exists.
        /// </summary>
        private void OnPaymentTermScheduleSaveOperationCompleted(object arg) {
            if ((this.PaymentTermScheduleSaveCompleted != null)) {
                // Unpacks the generic async outcome.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results, error, cancel flag and userState to subscribers in typed form.
                this.PaymentTermScheduleSaveCompleted(this, new PaymentTermScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermTypeList SOAP action, whose only argument is the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermTypeList(string strDealerCode) {
            // Sends a one-element argument array and blocks for the DataSet of term types.
            object[] results = this.Invoke("PaymentTermTypeList", new object[] {
                        strDealerCode});
            // Casts the single wrapped result to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermTypeList with a null userState.
        /// </summary>
        public void PaymentTermTypeListAsync(string strDealerCode) {
            // Forwards the dealer code and adds null state.
            this.PaymentTermTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking PaymentTermTypeList; the result arrives through
        /// PaymentTermTypeListCompleted.
        /// </summary>
        public void PaymentTermTypeListAsync(string strDealerCode, object userState) {
            // Builds the completion delegate once and caches it in its field.
            if ((this.PaymentTermTypeListOperationCompleted == null)) {
                this.PaymentTermTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermTypeListOperationCompleted);
            }
            // One-element request matching the blocking method's single parameter.
            this.InvokeAsync("PaymentTermTypeList", new object[] {
                        strDealerCode}, this.PaymentTermTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for PaymentTermTypeListAsync; it does nothing without a subscriber.
        /// </summary>
        private void OnPaymentTermTypeListOperationCompleted(object arg) {
            if ((this.PaymentTermTypeListCompleted != null)) {
                // Recovers the generic async data from InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed term-type event with this proxy as sender.
                this.PaymentTermTypeListCompleted(this, new PaymentTermTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the PaymentTermNewList SOAP action, filtered by a credit-terms flag and the
        /// dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermNewList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentTermNewList(bool bCreditTerms, string strDealerCode) {
            // Sends the flag and dealer code and blocks for the DataSet reply.
            object[] results = this.Invoke("PaymentTermNewList", new object[] {
                        bCreditTerms,
                        strDealerCode});
            // Casts the single wrapped return value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts PaymentTermNewList with a null userState; for example, a call with true and a
        /// dealer code forwards both plus null.
        /// </summary>
        public void PaymentTermNewListAsync(bool bCreditTerms, string strDealerCode) {
            // Pure forwarding to the userState overload.
            this.PaymentTermNewListAsync(bCreditTerms, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous PaymentTermNewList. Completion is routed through the
        /// PaymentTermNewListOperationCompleted callback field, which is assigned here on first
        /// use.
        /// </summary>
        public void PaymentTermNewListAsync(bool bCreditTerms, string strDealerCode, object userState) {
            // The delegate is created only when the field is still null, so every later call on
            // this proxy reuses it.
            if ((this.PaymentTermNewListOperationCompleted == null)) {
                this.PaymentTermNewListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentTermNewListOperationCompleted);
            }
            // Same two-value order as the blocking PaymentTermNewList: the flag first, then the
            // dealer code.
            this.InvokeAsync("PaymentTermNewList", new object[] {
                        bCreditTerms,
                        strDealerCode}, this.PaymentTermNewListOperationCompleted, userState);
        }
    }
}
