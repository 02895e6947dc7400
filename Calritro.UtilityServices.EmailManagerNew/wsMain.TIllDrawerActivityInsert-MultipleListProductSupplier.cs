/*
 * Calls the operations of a SOAP web service over HTTP through the wsMain client. Most operations
 * come as a blocking method plus an event-based asynchronous pair. A blocking method packs its
 * arguments, in declared order, into an object array for Invoke and casts the first reply element
 * to its return type. An Async method creates one SendOrPostCallback per operation on first use
 * and hands the arguments and that callback to InvokeAsync. When the reply or failure arrives, the
 * matching private On...OperationCompleted handler wraps the outcome in event arguments and raises
 * the public Completed event. Four operations also send the value of the member named
 * cCalritroAuthenticationValue as a SOAP header.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion delegate for the report operation; it stays null until the first
        /// TIllDrawerActivityReportAsync call creates it, and that one delegate is then passed to
        /// InvokeAsync on every later call.
        /// </summary>
        private System.Threading.SendOrPostCallback TIllDrawerActivityReportOperationCompleted;
        
        /// <summary>
        /// Cached callback for TIllDrawerActivityInsertAsync, built on the first asynchronous
        /// insert and pointing at OnTIllDrawerActivityInsertOperationCompleted from then on.
        /// </summary>
        private System.Threading.SendOrPostCallback TIllDrawerActivityInsertOperationCompleted;
        
        /// <summary>
        /// Cached callback for the loyalty customer search; created lazily by
        /// CustomerSearchForLoyaltyAsync and reused for each later call.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerSearchForLoyaltyOperationCompleted;
        
        /// <summary>
        /// Cached callback for LoadPromotionsAsync; null until the first asynchronous promotions
        /// request.
        /// </summary>
        private System.Threading.SendOrPostCallback LoadPromotionsOperationCompleted;
        
        /// <summary>
        /// Cached callback for LoadWelcomeLetterSaleDetailsAsync, set once and shared by all later
        /// calls of that operation.
        /// </summary>
        private System.Threading.SendOrPostCallback LoadWelcomeLetterSaleDetailsOperationCompleted;
        
        /// <summary>
        /// Cached callback for TrackableItemByteListAsync, whose completion carries a byte array
        /// rather than a DataSet.
        /// </summary>
        private System.Threading.SendOrPostCallback TrackableItemByteListOperationCompleted;
        
        /// <summary>
        /// Cached callback for SaleOrderRetailSaveByteAsync; like the others it is assigned only
        /// when found null.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderRetailSaveByteOperationCompleted;
        
        /// <summary>
        /// Cached callback for InitDataByteListAsync, routing its completion to
        /// OnInitDataByteListOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback InitDataByteListOperationCompleted;
        
        /// <summary>
        /// Cached callback for SaveNetworkIntegTransactionAsync, whose completion carries an int
        /// result.
        /// </summary>
        private System.Threading.SendOrPostCallback SaveNetworkIntegTransactionOperationCompleted;
        
        /// <summary>
        /// Cached callback for the byte-array form of the pending-connections search.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchEquipmentPendingConnectionsByteOperationCompleted;
        
        /// <summary>
        /// Cached callback for the DataSet form of the pending-connections search; kept apart from
        /// the byte-array form so each raises its own event.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchEquipmentPendingConnectionsOperationCompleted;
        
        /// <summary>
        /// Cached callback for UpdateEquipmentPendingStatusAsync.
        /// </summary>
        private System.Threading.SendOrPostCallback UpdateEquipmentPendingStatusOperationCompleted;
        
        /// <summary>
        /// Cached callback for MultipleListProductSupplierAsync, the last operation in this part of
        /// the class.
        /// </summary>
        private System.Threading.SendOrPostCallback MultipleListProductSupplierOperationCompleted;
        
        /// <remarks/>
        public event TIllDrawerActivityReportCompletedEventHandler TIllDrawerActivityReportCompleted;
        
        /// <remarks/>
        public event TIllDrawerActivityInsertCompletedEventHandler TIllDrawerActivityInsertCompleted;
        
        /// <remarks/>
        public event CustomerSearchForLoyaltyCompletedEventHandler CustomerSearchForLoyaltyCompleted;
        
        /// <remarks/>
        public event LoadPromotionsCompletedEventHandler LoadPromotionsCompleted;
        
        /// <remarks/>
        public event LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted;
        
        /// <remarks/>
        public event TrackableItemByteListCompletedEventHandler TrackableItemByteListCompleted;
        
        /// <remarks/>
        public event SaleOrderRetailSaveByteCompletedEventHandler SaleOrderRetailSaveByteCompleted;
        
        /// <remarks/>
        public event InitDataByteListCompletedEventHandler InitDataByteListCompleted;
        
        /// <remarks/>
        public event SaveNetworkIntegTransactionCompletedEventHandler SaveNetworkIntegTransactionCompleted;
        
        /// <remarks/>
        public event SearchEquipmentPendingConnectionsByteCompletedEventHandler SearchEquipmentPendingConnectionsByteCompleted;
        
        /// <remarks/>
        public event SearchEquipmentPendingConnectionsCompletedEventHandler SearchEquipmentPendingConnectionsCompleted;
        
        /// <remarks/>
        public event UpdateEquipmentPendingStatusCompletedEventHandler UpdateEquipmentPendingStatusCompleted;
        
        /// <remarks/>
        public event MultipleListProductSupplierCompletedEventHandler MultipleListProductSupplierCompleted;
        
        /// <remarks/>
        public void TIllDrawerActivityReportAsync(int SiteID, System.DateTime ToDate, int EmployeeID, System.DateTime FromDate, string strDealerCode, object userState) {
            // The null check makes only the first call build the delegate; later calls reuse it
            // instead of allocating one per request.
            if ((this.TIllDrawerActivityReportOperationCompleted == null)) {
                this.TIllDrawerActivityReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTIllDrawerActivityReportOperationCompleted);
            }
            // Queues the request and returns at once without waiting for the reply. The userState
            // object travels with the call and comes back in the event arguments, so a caller with
            // several requests in flight can tell replies apart, and can pass the same object to
            // CancelAsync. Values are matched to the operation's parameters by position, so ToDate
            // must stay before FromDate here exactly as in the method signature.
            this.InvokeAsync("TIllDrawerActivityReport", new object[] {
                        SiteID,
                        ToDate,
                        EmployeeID,
                        FromDate,
                        strDealerCode}, this.TIllDrawerActivityReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the asynchronous call finishes, whether it succeeded, failed or was cancelled.
        /// It is posted through the synchronization context captured when InvokeAsync started, so a
        /// UI caller's handlers run on its own thread.
        /// </summary>
        private void OnTIllDrawerActivityReportOperationCompleted(object arg) {
            // With no subscribers the outcome, including any error, is dropped without notice; a
            // caller that needs to see failures must subscribe before starting the call.
            if ((this.TIllDrawerActivityReportCompleted != null)) {
                // The cast holds because InvokeAsync always hands its callback an
                // InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is passed on even when Error is set or the call was cancelled;
                // interpreting the result is left to the typed event arguments.
                this.TIllDrawerActivityReportCompleted(this, new TIllDrawerActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void TIllDrawerActivityInsert(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode) {
            // Blocks the calling thread until the reply arrives. The operation returns nothing, so
            // the result array from Invoke is ignored. A SOAP fault or a transport failure
            // surfaces here as an exception, not as a return value.
            this.Invoke("TIllDrawerActivityInsert", new object[] {
                        SiteID,
                        EmployeeID,
                        WorkstationID,
                        Date,
                        Time,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void TIllDrawerActivityInsertAsync(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode) {
            // Convenience overload that passes a null userState, so completions of concurrent
            // inserts carry no object to tell them apart.
            this.TIllDrawerActivityInsertAsync(SiteID, EmployeeID, WorkstationID, Date, Time, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TIllDrawerActivityInsertAsync(int SiteID, int EmployeeID, int WorkstationID, System.DateTime Date, System.DateTime Time, string strDealerCode, object userState) {
            // Creates the insert callback on first use only, so every later asynchronous insert
            // shares the same delegate.
            if ((this.TIllDrawerActivityInsertOperationCompleted == null)) {
                this.TIllDrawerActivityInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTIllDrawerActivityInsertOperationCompleted);
            }
            // Sends the same six values in the same order as the blocking
            // TIllDrawerActivityInsert, so both paths reach the service identically; the method
            // returns before the insert is done.
            this.InvokeAsync("TIllDrawerActivityInsert", new object[] {
                        SiteID,
                        EmployeeID,
                        WorkstationID,
                        Date,
                        Time,
                        strDealerCode}, this.TIllDrawerActivityInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous insert. It reports only success, failure or
        /// cancellation, since there is no result to return.
        /// </summary>
        private void OnTIllDrawerActivityInsertOperationCompleted(object arg) {
            if ((this.TIllDrawerActivityInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Uses the plain AsyncCompletedEventArgs because a void operation has no result to
                // carry; invokeArgs.Results is discarded here.
                this.TIllDrawerActivityInsertCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForLoyalty", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchForLoyalty(string LoyaltyCardNumber, string DealerCode) {
            // Because of the SoapHeader attribute on this method, the value held in the member
            // named cCalritroAuthenticationValue is read at call time and written into the request
            // as a SOAP header alongside the two arguments.
            object[] results = this.Invoke("CustomerSearchForLoyalty", new object[] {
                        LoyaltyCardNumber,
                        DealerCode});
            // In a wrapped document-literal reply the return value is the first element. The cast
            // passes a null element through as null and throws InvalidCastException only if that
            // element is some other type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerSearchForLoyaltyAsync(string LoyaltyCardNumber, string DealerCode) {
            // Delegates with a null userState, so the event arguments carry no caller state.
            this.CustomerSearchForLoyaltyAsync(LoyaltyCardNumber, DealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerSearchForLoyaltyAsync(string LoyaltyCardNumber, string DealerCode, object userState) {
            // First asynchronous loyalty search builds the callback; later ones find it set and
            // skip this step.
            if ((this.CustomerSearchForLoyaltyOperationCompleted == null)) {
                this.CustomerSearchForLoyaltyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchForLoyaltyOperationCompleted);
            }
            // The authentication header is attached here as well, since InvokeAsync serializes the
            // request from the same method metadata as the blocking Invoke.
            this.InvokeAsync("CustomerSearchForLoyalty", new object[] {
                        LoyaltyCardNumber,
                        DealerCode}, this.CustomerSearchForLoyaltyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the raw completion into CustomerSearchForLoyaltyCompletedEventArgs so subscribers
        /// receive the DataSet through a typed wrapper.
        /// </summary>
        private void OnCustomerSearchForLoyaltyOperationCompleted(object arg) {
            if ((this.CustomerSearchForLoyaltyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The sender is this client instance, so one handler attached to several clients
                // can tell which one finished.
                this.CustomerSearchForLoyaltyCompleted(this, new CustomerSearchForLoyaltyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadPromotions", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoadPromotions(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode) {
            // Sends five values under the authentication header; CustomerID, SiteID and ChannelID
            // are ints and the two codes are strings, serialized in this order to match the
            // method's parameters.
            object[] results = this.Invoke("LoadPromotions", new object[] {
                        CustomerID,
                        SiteID,
                        ChannelID,
                        LoyaltyCardNumber,
                        DealerCode});
            // The promotions come back as a DataSet in the first reply element; a null element
            // yields null rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoadPromotionsAsync(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode) {
            // Overload for callers that do not need to match completions to requests; it forwards
            // with a null userState.
            this.LoadPromotionsAsync(CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode, null);
        }
        
        /// <remarks/>
        public void LoadPromotionsAsync(int CustomerID, int SiteID, int ChannelID, string LoyaltyCardNumber, string DealerCode, object userState) {
            // Lazily creates the promotions callback; the field keeps it for all later requests on
            // this instance.
            if ((this.LoadPromotionsOperationCompleted == null)) {
                this.LoadPromotionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLoadPromotionsOperationCompleted);
            }
            // Returns immediately; the DataSet arrives later through LoadPromotionsCompleted, not
            // as a return value.
            this.InvokeAsync("LoadPromotions", new object[] {
                        CustomerID,
                        SiteID,
                        ChannelID,
                        LoyaltyCardNumber,
                        DealerCode}, this.LoadPromotionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Does nothing when no handler is attached, so an unobserved promotions request disappears
        /// silently even on failure.
        /// </summary>
        private void OnLoadPromotionsOperationCompleted(object arg) {
            if ((this.LoadPromotionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps Results, Error, Cancelled and UserState unchanged into
                // LoadPromotionsCompletedEventArgs for the subscriber.
                this.LoadPromotionsCompleted(this, new LoadPromotionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadWelcomeLetterSaleDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LoadWelcomeLetterSaleDetails(string DealarCode, string SaleOrderID) {
            // No SOAP header is declared for this operation, so only the two string arguments are
            // sent; the sale order identifier travels as text, not as a number.
            object[] results = this.Invoke("LoadWelcomeLetterSaleDetails", new object[] {
                        DealarCode,
                        SaleOrderID});
            // Hands back the first reply element as a DataSet; the cast fails only if the service
            // returned a different type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LoadWelcomeLetterSaleDetailsAsync(string DealarCode, string SaleOrderID) {
            // Forwards to the overload below with no userState.
            this.LoadWelcomeLetterSaleDetailsAsync(DealarCode, SaleOrderID, null);
        }
        
        /// <remarks/>
        public void LoadWelcomeLetterSaleDetailsAsync(string DealarCode, string SaleOrderID, object userState) {
            // Builds the welcome-letter callback once and stores it for reuse.
            if ((this.LoadWelcomeLetterSaleDetailsOperationCompleted == null)) {
                this.LoadWelcomeLetterSaleDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLoadWelcomeLetterSaleDetailsOperationCompleted);
            }
            // Queues the request with the two strings in declared order; the completion is
            // reported through LoadWelcomeLetterSaleDetailsCompleted.
            this.InvokeAsync("LoadWelcomeLetterSaleDetails", new object[] {
                        DealarCode,
                        SaleOrderID}, this.LoadWelcomeLetterSaleDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the welcome-letter event only when someone has subscribed.
        /// </summary>
        private void OnLoadWelcomeLetterSaleDetailsOperationCompleted(object arg) {
            if ((this.LoadWelcomeLetterSaleDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the DataSet, or the error, through
                // LoadWelcomeLetterSaleDetailsCompletedEventArgs.
                this.LoadWelcomeLetterSaleDetailsCompleted(this, new LoadWelcomeLetterSaleDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] TrackableItemByteList(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            // Sends four ints and the dealer code; the reply element is declared base64Binary, so
            // the XML serializer decodes its text into raw bytes before Invoke returns.
            object[] results = this.Invoke("TrackableItemByteList", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode});
            // The cast assumes the first reply element is a byte array; what those bytes encode is
            // up to the caller to interpret.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemByteListAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            // Shorthand overload with a null userState.
            this.TrackableItemByteListAsync(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemByteListAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode, object userState) {
            // Lazily creates the trackable-item callback on the first asynchronous request.
            if ((this.TrackableItemByteListOperationCompleted == null)) {
                this.TrackableItemByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemByteListOperationCompleted);
            }
            // Sends the same five values in the same order as the blocking form and returns before
            // the reply arrives.
            this.InvokeAsync("TrackableItemByteList", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode}, this.TrackableItemByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the byte-array request; the bytes reach subscribers through the
        /// typed event arguments.
        /// </summary>
        private void OnTrackableItemByteListOperationCompleted(object arg) {
            if ((this.TrackableItemByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the whole Results array on; the typed wrapper decides how the byte array
                // is exposed.
                this.TrackableItemByteListCompleted(this, new TrackableItemByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderRetailSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytChanges, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Both byte arrays are sent as base64 text because of the XmlElement attributes on
            // their parameters, so the request grows by about a third: a 3,000 byte array becomes
            // 4,000 characters. The four flags and three ids must stay in declared order, since
            // the service matches them to its parameters by position, and swapping two bools of
            // the same type would compile yet change the meaning of the call.
            object[] results = this.Invoke("SaleOrderRetailSaveByte", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode});
            // The service answers the save with a DataSet in the first reply element; a null
            // element gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveByteAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode) {
            // Eleven-argument shorthand that forwards everything unchanged plus a null userState.
            this.SaleOrderRetailSaveByteAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderRetailSaveByteAsync(byte[] bytChanges, byte[] bytInvoiceChanges, bool bIsLayawaySale, bool bIsSaleReturn, int iLoginSiteID, int iLoginEmployeeID, int iWorkstationID, bool bSettleCreditNoteWithOutstandingCredit, int iOriginalSaleOrderIDForReturnSale, bool bCalculateStaffCommission, string strDealerCode, object userState) {
            // Creates the save callback on the first asynchronous save; later saves reuse it.
            if ((this.SaleOrderRetailSaveByteOperationCompleted == null)) {
                this.SaleOrderRetailSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderRetailSaveByteOperationCompleted);
            }
            // Queues the save with both byte arrays and all flags. Since this returns at once, the
            // caller must not treat the sale as saved until SaleOrderRetailSaveByteCompleted
            // reports no error.
            this.InvokeAsync("SaleOrderRetailSaveByte", new object[] {
                        bytChanges,
                        bytInvoiceChanges,
                        bIsLayawaySale,
                        bIsSaleReturn,
                        iLoginSiteID,
                        iLoginEmployeeID,
                        iWorkstationID,
                        bSettleCreditNoteWithOutstandingCredit,
                        iOriginalSaleOrderIDForReturnSale,
                        bCalculateStaffCommission,
                        strDealerCode}, this.SaleOrderRetailSaveByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the save-completed event only when a handler is attached, so an unobserved failed
        /// save leaves no trace.
        /// </summary>
        private void OnSaleOrderRetailSaveByteOperationCompleted(object arg) {
            if ((this.SaleOrderRetailSaveByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the reply, error, cancel flag and caller state unchanged in
                // SaleOrderRetailSaveByteCompletedEventArgs.
                this.SaleOrderRetailSaveByteCompleted(this, new SaleOrderRetailSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitDataByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InitDataByteList(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Sends the employee, site and application ids plus the dealer code; the reply is
            // decoded from base64 into bytes.
            object[] results = this.Invoke("InitDataByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode});
            // Returns the decoded bytes, or null when the first reply element is null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void InitDataByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode) {
            // Forwards with a null userState.
            this.InitDataByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void InitDataByteListAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, object userState) {
            // Builds the init-data callback on first use only.
            if ((this.InitDataByteListOperationCompleted == null)) {
                this.InitDataByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitDataByteListOperationCompleted);
            }
            // Queues the request with four values in declared order; the result arrives later
            // through InitDataByteListCompleted.
            this.InvokeAsync("InitDataByteList", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode}, this.InitDataByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the init-data request; it skips all work when nobody listens.
        /// </summary>
        private void OnInitDataByteListOperationCompleted(object arg) {
            if ((this.InitDataByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the byte-array reply and status into InitDataByteListCompletedEventArgs.
                this.InitDataByteListCompleted(this, new InitDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveNetworkIntegTransaction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveNetworkIntegTransaction(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet argument is serialized into the request XML, then the call blocks until
            // the service replies with a single int.
            object[] results = this.Invoke("SaveNetworkIntegTransaction", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxing into int requires the first reply element to be a boxed int; a null element
            // would throw NullReferenceException and any other type InvalidCastException.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SaveNetworkIntegTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Shorthand overload with no caller state.
            this.SaveNetworkIntegTransactionAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveNetworkIntegTransactionAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazily assigns the network transaction callback.
            if ((this.SaveNetworkIntegTransactionOperationCompleted == null)) {
                this.SaveNetworkIntegTransactionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveNetworkIntegTransactionOperationCompleted);
            }
            // The DataSet is read for serialization when the request is built, and the call
            // returns before the reply arrives.
            this.InvokeAsync("SaveNetworkIntegTransaction", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveNetworkIntegTransactionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler delivering the int result of the asynchronous save.
        /// </summary>
        private void OnSaveNetworkIntegTransactionOperationCompleted(object arg) {
            if ((this.SaveNetworkIntegTransactionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the int through SaveNetworkIntegTransactionCompletedEventArgs,
                // along with any error.
                this.SaveNetworkIntegTransactionCompleted(this, new SaveNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchEquipmentPendingConnectionsByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SearchEquipmentPendingConnectionsByte(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID) {
            // Sends seventeen filter values under the authentication header. Four DateTime values,
            // two for the connection date range and two for the disconnected date range, are
            // serialized as XML dates. The order here must follow the signature exactly, since
            // several neighbours share a type and a swap would go unnoticed.
            object[] results = this.Invoke("SearchEquipmentPendingConnectionsByte", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        NetworkStatusID});
            // Returns the base64-decoded reply bytes from the first element, or null if that
            // element is null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SearchEquipmentPendingConnectionsByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID) {
            // Forwards all seventeen filters and a null userState.
            this.SearchEquipmentPendingConnectionsByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID, null);
        }
        
        /// <remarks/>
        public void SearchEquipmentPendingConnectionsByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID, object userState) {
            // Creates the callback for the byte-array search on the first asynchronous call.
            if ((this.SearchEquipmentPendingConnectionsByteOperationCompleted == null)) {
                this.SearchEquipmentPendingConnectionsByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchEquipmentPendingConnectionsByteOperationCompleted);
            }
            // Queues the search with the same header and argument order as the blocking form; the
            // bytes arrive through SearchEquipmentPendingConnectionsByteCompleted.
            this.InvokeAsync("SearchEquipmentPendingConnectionsByte", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        NetworkStatusID}, this.SearchEquipmentPendingConnectionsByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the byte-array search, kept apart from the DataSet search handler
        /// so each form raises its own event.
        /// </summary>
        private void OnSearchEquipmentPendingConnectionsByteOperationCompleted(object arg) {
            if ((this.SearchEquipmentPendingConnectionsByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the result in SearchEquipmentPendingConnectionsByteCompletedEventArgs and
                // raises it with this client as sender.
                this.SearchEquipmentPendingConnectionsByteCompleted(this, new SearchEquipmentPendingConnectionsByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchEquipmentPendingConnections", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchEquipmentPendingConnections(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID) {
            // Takes the same seventeen filters as the byte-array search, also under the
            // authentication header, but asks the service for a DataSet reply instead of bytes.
            object[] results = this.Invoke("SearchEquipmentPendingConnections", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        NetworkStatusID});
            // Casts the first reply element to DataSet; a null element comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchEquipmentPendingConnectionsAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID) {
            // Shorthand overload forwarding every filter with a null userState.
            this.SearchEquipmentPendingConnectionsAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID, null);
        }
        
        /// <remarks/>
        public void SearchEquipmentPendingConnectionsAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, int NetworkStatusID, object userState) {
            // Builds the DataSet search callback once; it is a separate field from the byte-array
            // search callback.
            if ((this.SearchEquipmentPendingConnectionsOperationCompleted == null)) {
                this.SearchEquipmentPendingConnectionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchEquipmentPendingConnectionsOperationCompleted);
            }
            // Returns at once; the DataSet reaches subscribers of
            // SearchEquipmentPendingConnectionsCompleted when the reply arrives.
            this.InvokeAsync("SearchEquipmentPendingConnections", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        ConnectionStatusID,
                        SiteID,
                        AllConnection,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        LogedInEmployeeID,
                        bOnlyDespatchedConnection,
                        DealerCode,
                        NetworkStatusID}, this.SearchEquipmentPendingConnectionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the DataSet search event only when handlers exist, otherwise the result is
        /// dropped.
        /// </summary>
        private void OnSearchEquipmentPendingConnectionsOperationCompleted(object arg) {
            if ((this.SearchEquipmentPendingConnectionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState on unchanged in the typed event
                // arguments.
                this.SearchEquipmentPendingConnectionsCompleted(this, new SearchEquipmentPendingConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateEquipmentPendingStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdateEquipmentPendingStatus(int ConnectionID, bool bEquipmentPending, string strDealerCode) {
            // Sends the connection id, the new pending flag and the dealer code, then blocks for
            // an int reply.
            object[] results = this.Invoke("UpdateEquipmentPendingStatus", new object[] {
                        ConnectionID,
                        bEquipmentPending,
                        strDealerCode});
            // Unboxes the int reply; this throws if the first element is null or not an int.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateEquipmentPendingStatusAsync(int ConnectionID, bool bEquipmentPending, string strDealerCode) {
            // Forwards with no caller state.
            this.UpdateEquipmentPendingStatusAsync(ConnectionID, bEquipmentPending, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateEquipmentPendingStatusAsync(int ConnectionID, bool bEquipmentPending, string strDealerCode, object userState) {
            // Lazily creates the status-update callback.
            if ((this.UpdateEquipmentPendingStatusOperationCompleted == null)) {
                this.UpdateEquipmentPendingStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateEquipmentPendingStatusOperationCompleted);
            }
            // Queues the update and returns; the int result comes back through
            // UpdateEquipmentPendingStatusCompleted.
            this.InvokeAsync("UpdateEquipmentPendingStatus", new object[] {
                        ConnectionID,
                        bEquipmentPending,
                        strDealerCode}, this.UpdateEquipmentPendingStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous status update.
        /// </summary>
        private void OnUpdateEquipmentPendingStatusOperationCompleted(object arg) {
            if ((this.UpdateEquipmentPendingStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the int result and status in
                // UpdateEquipmentPendingStatusCompletedEventArgs for subscribers.
                this.UpdateEquipmentPendingStatusCompleted(this, new UpdateEquipmentPendingStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MultipleListProductSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MultipleListProductSupplier(string sProductID, string strDealerCode) {
            // The product identifier is sent as a string, so any list or format it carries is
            // passed through untouched for the service to parse.
            object[] results = this.Invoke("MultipleListProductSupplier", new object[] {
                        sProductID,
                        strDealerCode});
            // Returns the suppliers DataSet from the first reply element, or null if that element
            // is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MultipleListProductSupplierAsync(string sProductID, string strDealerCode) {
            // Forwards with a null userState.
            this.MultipleListProductSupplierAsync(sProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MultipleListProductSupplierAsync(string sProductID, string strDealerCode, object userState) {
            // Creates the supplier-list callback on the first asynchronous call and keeps it for
            // reuse.
            if ((this.MultipleListProductSupplierOperationCompleted == null)) {
                this.MultipleListProductSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMultipleListProductSupplierOperationCompleted);
            }
            // Queues the request with the two strings in declared order and returns at once.
            this.InvokeAsync("MultipleListProductSupplier", new object[] {
                        sProductID,
                        strDealerCode}, this.MultipleListProductSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the supplier list; it does nothing when no handler is attached.
        /// </summary>
        private void OnMultipleListProductSupplierOperationCompleted(object arg) {
            if ((this.MultipleListProductSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivers the DataSet, error and caller state to subscribers through
                // MultipleListProductSupplierCompletedEventArgs.
                this.MultipleListProductSupplierCompleted(this, new MultipleListProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
