/*
 * Client-side SOAP calls to the wsMain web service for purchase-order status lists, purchase-order
 * and pending-invoice searches, and address delete, save and type lookups, each sending a dealer
 * code along with its own arguments. A synchronous method packs its arguments into an object array
 * in parameter order, hands it to the base class Invoke, which blocks until the reply arrives, and
 * casts element 0 of the reply to a DataSet, byte array or bool. Each Async overload hands the
 * same array to InvokeAsync with a SendOrPostCallback field that is created on first use and then
 * reused. When the reply arrives, the matching private completion method unpacks the
 * InvokeCompletedEventArgs and raises that operation's completed event. A handler must be attached
 * before the call finishes, or the result, including any error, is dropped.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Convenience overload that forwards with a null user state, so the completed event later
        /// reports a null UserState and a handler cannot use it to tell overlapping calls of this
        /// operation apart.
        /// </summary>
        public void CustomerCashBackKitFundDetailListAsync(int iInvoieID, string strDealerCode) {
            this.CustomerCashBackKitFundDetailListAsync(iInvoieID, strDealerCode, null);
        }

        /// <summary>
        /// Starts the call without blocking and returns at once. The invoice ID and the dealer code
        /// go out in that order, and the result is delivered later through
        /// CustomerCashBackKitFundDetailListCompleted rather than returned here.
        /// </summary>
        public void CustomerCashBackKitFundDetailListAsync(int iInvoieID, string strDealerCode, object userState) {
            // The callback delegate is built the first time any async call of this operation runs
            // on this proxy instance. It is kept in the field, so later calls reuse it instead of
            // allocating a new one.
            if ((this.CustomerCashBackKitFundDetailListOperationCompleted == null)) {
                this.CustomerCashBackKitFundDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCashBackKitFundDetailListOperationCompleted);
            }
            // InvokeAsync captures the caller's synchronization context here and posts the
            // callback through it. The handler therefore runs on that context, for example a UI
            // thread, when one exists. userState is passed through unchanged and comes back in the
            // completion arguments.
            this.InvokeAsync("CustomerCashBackKitFundDetailList", new object[] {
                        iInvoieID,
                        strDealerCode}, this.CustomerCashBackKitFundDetailListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once per finished async call, whether it succeeded, failed or was cancelled. The
        /// error and the cancel flag are forwarded to subscribers, not thrown here.
        /// </summary>
        private void OnCustomerCashBackKitFundDetailListOperationCompleted(object arg) {
            // When no handler is attached, nothing is raised and the reply is discarded without
            // notice.
            if ((this.CustomerCashBackKitFundDetailListCompleted != null)) {
                // arg is the InvokeCompletedEventArgs that the base class built for this call,
                // carrying the raw reply array, any error, the cancel flag and the caller's state.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array is handed on as it is, along with the error, cancel flag
                // and user state, so the subscriber gets everything the base class reported.
                this.CustomerCashBackKitFundDetailListCompleted(this, new CustomerCashBackKitFundDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Document/literal wrapped style: the arguments become child elements of one request
        /// element in the service namespace, and the SOAP action string names the operation for the
        /// service.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderStatusTypeList(string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives. A SOAP fault returned by
            // the service surfaces here as an exception, not as a return value.
            object[] results = this.Invoke("PurchaseOrderStatusTypeList", new object[] {
                        strDealerCode});
            // Element 0 of the reply array is the operation's return value. Casting a null element
            // to DataSet gives null rather than throwing, so callers should allow for a null
            // result.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderStatusTypeListAsync(string strDealerCode) {
            this.PurchaseOrderStatusTypeListAsync(strDealerCode, null);
        }

        /// <summary>
        /// Same cached-callback pattern as the other async methods; only the operation name and the
        /// argument array differ.
        /// </summary>
        public void PurchaseOrderStatusTypeListAsync(string strDealerCode, object userState) {
            if ((this.PurchaseOrderStatusTypeListOperationCompleted == null)) {
                this.PurchaseOrderStatusTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderStatusTypeListOperationCompleted);
            }
            // The dealer code is the only argument. The reply is delivered through
            // OnPurchaseOrderStatusTypeListOperationCompleted on the captured context.
            this.InvokeAsync("PurchaseOrderStatusTypeList", new object[] {
                        strDealerCode}, this.PurchaseOrderStatusTypeListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises PurchaseOrderStatusTypeListCompleted only when a handler is attached.
        /// </summary>
        private void OnPurchaseOrderStatusTypeListOperationCompleted(object arg) {
            if ((this.PurchaseOrderStatusTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderStatusTypeListCompleted(this, new PurchaseOrderStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountrySelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderStatusByCountrySelect(int CountryID, string strDealerCode) {
            // Invoke serializes the array by position against this method's parameters. CountryID
            // must therefore stay first and the dealer code second, matching the signature above.
            object[] results = this.Invoke("PurchaseOrderStatusByCountrySelect", new object[] {
                        CountryID,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderStatusByCountrySelectAsync(int CountryID, string strDealerCode) {
            this.PurchaseOrderStatusByCountrySelectAsync(CountryID, strDealerCode, null);
        }

        /// <summary>
        /// Same arguments and order as the synchronous PurchaseOrderStatusByCountrySelect, but the
        /// DataSet arrives later through PurchaseOrderStatusByCountrySelectCompleted.
        /// </summary>
        public void PurchaseOrderStatusByCountrySelectAsync(int CountryID, string strDealerCode, object userState) {
            if ((this.PurchaseOrderStatusByCountrySelectOperationCompleted == null)) {
                // Created once and cached, like the callback fields of the other operations.
                this.PurchaseOrderStatusByCountrySelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderStatusByCountrySelectOperationCompleted);
            }
            // userState comes back unchanged in the completion arguments, so a handler can match
            // the reply to this request.
            this.InvokeAsync("PurchaseOrderStatusByCountrySelect", new object[] {
                        CountryID,
                        strDealerCode}, this.PurchaseOrderStatusByCountrySelectOperationCompleted, userState);
        }

        /// <summary>
        /// Unpacks the base class's completion arguments and raises
        /// PurchaseOrderStatusByCountrySelectCompleted when subscribed.
        /// </summary>
        private void OnPurchaseOrderStatusByCountrySelectOperationCompleted(object arg) {
            if ((this.PurchaseOrderStatusByCountrySelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderStatusByCountrySelectCompleted(this, new PurchaseOrderStatusByCountrySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountryForTypeSelect" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderStatusByCountryForTypeSelect(int CountryID, int OrderStatusTypeID, string strDealerCode) {
            // Filters by both country and order status type. Both are int and the array is
            // positional, so swapping CountryID and OrderStatusTypeID would still compile but send
            // each value in the other's slot.
            object[] results = this.Invoke("PurchaseOrderStatusByCountryForTypeSelect", new object[] {
                        CountryID,
                        OrderStatusTypeID,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderStatusByCountryForTypeSelectAsync(int CountryID, int OrderStatusTypeID, string strDealerCode) {
            this.PurchaseOrderStatusByCountryForTypeSelectAsync(CountryID, OrderStatusTypeID, strDealerCode, null);
        }

        /// <summary>
        /// Async form of the country-and-type filter. It takes the same three arguments in the same
        /// order as the synchronous method.
        /// </summary>
        public void PurchaseOrderStatusByCountryForTypeSelectAsync(int CountryID, int OrderStatusTypeID, string strDealerCode, object userState) {
            if ((this.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted == null)) {
                this.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderStatusByCountryForTypeSelectOperationCompleted);
            }
            // The array order here must match the synchronous method's, since both go out under
            // the same operation name.
            this.InvokeAsync("PurchaseOrderStatusByCountryForTypeSelect", new object[] {
                        CountryID,
                        OrderStatusTypeID,
                        strDealerCode}, this.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted, userState);
        }

        /// <summary>
        /// Raises PurchaseOrderStatusByCountryForTypeSelectCompleted only when a handler is
        /// attached.
        /// </summary>
        private void OnPurchaseOrderStatusByCountryForTypeSelectOperationCompleted(object arg) {
            if ((this.PurchaseOrderStatusByCountryForTypeSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderStatusByCountryForTypeSelectCompleted(this, new PurchaseOrderStatusByCountryForTypeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountryUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderStatusByCountryUpdate(System.Data.DataSet dsChanges, int CountryID, string strDealerCode) {
            // Sends the caller's DataSet of changes for one country and returns the DataSet the
            // service sends back. Nothing here writes the reply into dsChanges, so any result from
            // the service is visible only through the return value.
            object[] results = this.Invoke("PurchaseOrderStatusByCountryUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        strDealerCode});
            // The returned DataSet is a separate object from dsChanges, built from the reply.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderStatusByCountryUpdateAsync(System.Data.DataSet dsChanges, int CountryID, string strDealerCode) {
            this.PurchaseOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode, null);
        }

        /// <summary>
        /// Async form of the update. The outcome, including any SOAP fault, is reported through
        /// PurchaseOrderStatusByCountryUpdateCompleted, not thrown to this caller.
        /// </summary>
        public void PurchaseOrderStatusByCountryUpdateAsync(System.Data.DataSet dsChanges, int CountryID, string strDealerCode, object userState) {
            if ((this.PurchaseOrderStatusByCountryUpdateOperationCompleted == null)) {
                this.PurchaseOrderStatusByCountryUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderStatusByCountryUpdateOperationCompleted);
            }
            // dsChanges, CountryID and the dealer code go out in the same positional order as in
            // the synchronous update.
            this.InvokeAsync("PurchaseOrderStatusByCountryUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        strDealerCode}, this.PurchaseOrderStatusByCountryUpdateOperationCompleted, userState);
        }

        /// <summary>
        /// Raises PurchaseOrderStatusByCountryUpdateCompleted only when a handler is attached.
        /// </summary>
        private void OnPurchaseOrderStatusByCountryUpdateOperationCompleted(object arg) {
            if ((this.PurchaseOrderStatusByCountryUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderStatusByCountryUpdateCompleted(this, new PurchaseOrderStatusByCountryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSearchByWarehouseStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderSearchByWarehouseStatus(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo) {
            // Ten filters are sent by position, in the order of the parameter list. DateTime is a
            // value type, so both date ranges, order date and estimated delivery, are always sent;
            // this proxy has no null to stand for an open range.
            object[] results = this.Invoke("PurchaseOrderSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        strDealerCode,
                        sPurchaseOrderRef,
                        iSupplierID,
                        dtDateFrom,
                        dtDateTo,
                        iPurchaseOrderStatusID,
                        dtEstimatedDeliveryFrom,
                        dtEstimatedDeliveryTo});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Forwards all ten filters with a null user state.
        /// </summary>
        public void PurchaseOrderSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo) {
            this.PurchaseOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo, null);
        }

        /// <summary>
        /// Async form of the warehouse-status search. The filters must be given in the same order
        /// as in the synchronous method.
        /// </summary>
        public void PurchaseOrderSearchByWarehouseStatusAsync(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo, object userState) {
            if ((this.PurchaseOrderSearchByWarehouseStatusOperationCompleted == null)) {
                // The cached delegate points at this operation's own completion method, so replies
                // from the two warehouse-status searches do not cross over.
                this.PurchaseOrderSearchByWarehouseStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSearchByWarehouseStatusOperationCompleted);
            }
            // Same ten-element array as the synchronous call, with the callback and user state
            // added.
            this.InvokeAsync("PurchaseOrderSearchByWarehouseStatus", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        strDealerCode,
                        sPurchaseOrderRef,
                        iSupplierID,
                        dtDateFrom,
                        dtDateTo,
                        iPurchaseOrderStatusID,
                        dtEstimatedDeliveryFrom,
                        dtEstimatedDeliveryTo}, this.PurchaseOrderSearchByWarehouseStatusOperationCompleted, userState);
        }

        /// <summary>
        /// Raises PurchaseOrderSearchByWarehouseStatusCompleted only when a handler is attached.
        /// </summary>
        private void OnPurchaseOrderSearchByWarehouseStatusOperationCompleted(object arg) {
            if ((this.PurchaseOrderSearchByWarehouseStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSearchByWarehouseStatusCompleted(this, new PurchaseOrderSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSearchByWarehouseStatusByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PurchaseOrderSearchByWarehouseStatusByte(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo) {
            // Takes the same ten arguments in the same order as
            // PurchaseOrderSearchByWarehouseStatus, but calls a separate operation that returns
            // raw bytes instead of a DataSet. What those bytes hold is decided by the service.
            object[] results = this.Invoke("PurchaseOrderSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        strDealerCode,
                        sPurchaseOrderRef,
                        iSupplierID,
                        dtDateFrom,
                        dtDateTo,
                        iPurchaseOrderStatusID,
                        dtEstimatedDeliveryFrom,
                        dtEstimatedDeliveryTo});
            // A null element gives a null array, not an empty one.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo) {
            this.PurchaseOrderSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo, null);
        }
        
        /// <summary>
        /// Async form of the byte-returning search. Its completion goes to its own callback field
        /// and event, separate from the DataSet search's.
        /// </summary>
        public void PurchaseOrderSearchByWarehouseStatusByteAsync(int iWarehouseStatus, int iStockSiteID, string strDealerCode, string sPurchaseOrderRef, int iSupplierID, System.DateTime dtDateFrom, System.DateTime dtDateTo, int iPurchaseOrderStatusID, System.DateTime dtEstimatedDeliveryFrom, System.DateTime dtEstimatedDeliveryTo, object userState) {
            if ((this.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted == null)) {
                this.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSearchByWarehouseStatusByteOperationCompleted);
            }
            // Argument order is identical to the synchronous byte search.
            this.InvokeAsync("PurchaseOrderSearchByWarehouseStatusByte", new object[] {
                        iWarehouseStatus,
                        iStockSiteID,
                        strDealerCode,
                        sPurchaseOrderRef,
                        iSupplierID,
                        dtDateFrom,
                        dtDateTo,
                        iPurchaseOrderStatusID,
                        dtEstimatedDeliveryFrom,
                        dtEstimatedDeliveryTo}, this.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PurchaseOrderSearchByWarehouseStatusByteCompleted only when a handler is
        /// attached.
        /// </summary>
        private void OnPurchaseOrderSearchByWarehouseStatusByteOperationCompleted(object arg) {
            if ((this.PurchaseOrderSearchByWarehouseStatusByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSearchByWarehouseStatusByteCompleted(this, new PurchaseOrderSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoicePendingListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DistributionInvoicePendingListByte(string strDealerCode, string sSaleOrderRef, string sDespatchRef, System.DateTime dtFromDate, System.DateTime dtToDate, ref int iCustomerID, int iDealerCategoryID) {
            // iCustomerID is a ref parameter: its current value is sent with the request, and the
            // value the service returns replaces it once the call completes.
            object[] results = this.Invoke("DistributionInvoicePendingListByte", new object[] {
                        strDealerCode,
                        sSaleOrderRef,
                        sDespatchRef,
                        dtFromDate,
                        dtToDate,
                        iCustomerID,
                        iDealerCategoryID});
            // The reply array holds the return value first, then each ref or out parameter in
            // order, so element 1 is the returned customer ID. For example, calling with
            // iCustomerID = 0 sends 0; if the reply is [bytes, 57], iCustomerID is 57 on return.
            // Unboxing a null element here throws.
            iCustomerID = ((int)(results[1]));
            // The byte result is returned only after the ref value has been written back.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// The async form takes iCustomerID by value, since the call returns before any reply
        /// exists. The service's customer ID comes back only inside the completion arguments'
        /// Results array, as its second element.
        /// </summary>
        public void DistributionInvoicePendingListByteAsync(string strDealerCode, string sSaleOrderRef, string sDespatchRef, System.DateTime dtFromDate, System.DateTime dtToDate, int iCustomerID, int iDealerCategoryID) {
            this.DistributionInvoicePendingListByteAsync(strDealerCode, sSaleOrderRef, sDespatchRef, dtFromDate, dtToDate, iCustomerID, iDealerCategoryID, null);
        }
        
        /// <summary>
        /// Takes the same seven values as the synchronous call, with iCustomerID passed by value.
        /// </summary>
        public void DistributionInvoicePendingListByteAsync(string strDealerCode, string sSaleOrderRef, string sDespatchRef, System.DateTime dtFromDate, System.DateTime dtToDate, int iCustomerID, int iDealerCategoryID, object userState) {
            if ((this.DistributionInvoicePendingListByteOperationCompleted == null)) {
                this.DistributionInvoicePendingListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDistributionInvoicePendingListByteOperationCompleted);
            }
            // iCustomerID is sent in the same sixth position as in the synchronous call, so the
            // service sees the same request shape.
            this.InvokeAsync("DistributionInvoicePendingListByte", new object[] {
                        strDealerCode,
                        sSaleOrderRef,
                        sDespatchRef,
                        dtFromDate,
                        dtToDate,
                        iCustomerID,
                        iDealerCategoryID}, this.DistributionInvoicePendingListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DistributionInvoicePendingListByteCompleted only when a handler is attached. The
        /// raw Results array, with the bytes and the customer ID, goes to the handler.
        /// </summary>
        private void OnDistributionInvoicePendingListByteOperationCompleted(object arg) {
            if ((this.DistributionInvoicePendingListByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DistributionInvoicePendingListByteCompleted(this, new DistributionInvoicePendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The C# name and the wire names differ. Requests go out as POSearchGeneral and the reply
        /// is read from POSearchGeneralResponse and POSearchGeneralResult, as set by these
        /// attributes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/POSearchGeneral", RequestElementName="POSearchGeneral", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="POSearchGeneralResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("POSearchGeneralResult")]
        public System.Data.DataSet PurchaseOrderSearch(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode) {
            // The string given to Invoke is this method's own name, not the wire name. This
            // overload has no MessageName of its own, so the base class finds its SOAP metadata
            // under that name.
            object[] results = this.Invoke("PurchaseOrderSearch", new object[] {
                        PurchaseOrderID,
                        Reference,
                        SiteID,
                        SupplierID,
                        OrderStatusTypeID,
                        FromDate,
                        ToDate,
                        ProductName,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// OrderStatusTypeID is a short here, unlike the int used by the status-by-country methods,
        /// so an int variable needs an explicit cast. Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderSearchAsync(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode) {
            this.PurchaseOrderSearchAsync(PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, null);
        }
        
        /// <summary>
        /// Nine-filter async search. Its callback and event are separate from those of the
        /// eleven-argument overload.
        /// </summary>
        public void PurchaseOrderSearchAsync(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode, object userState) {
            if ((this.PurchaseOrderSearchOperationCompleted == null)) {
                this.PurchaseOrderSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSearchOperationCompleted);
            }
            // The operation name must stay PurchaseOrderSearch so that it matches the synchronous
            // overload with the same nine parameters.
            this.InvokeAsync("PurchaseOrderSearch", new object[] {
                        PurchaseOrderID,
                        Reference,
                        SiteID,
                        SupplierID,
                        OrderStatusTypeID,
                        FromDate,
                        ToDate,
                        ProductName,
                        strDealerCode}, this.PurchaseOrderSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PurchaseOrderSearchCompleted only when a handler is attached.
        /// </summary>
        private void OnPurchaseOrderSearchOperationCompleted(object arg) {
            if ((this.PurchaseOrderSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSearchCompleted(this, new PurchaseOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// MessageName gives this overload the distinct name PurchaseOrderSearch1, which keeps it
        /// apart from the nine-argument overload. On the wire it still goes out as
        /// POSearchWithPOBatchRef, set by the attribute below.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="PurchaseOrderSearch1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/POSearchWithPOBatchRef", RequestElementName="POSearchWithPOBatchRef", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="POSearchWithPOBatchRefResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("POSearchWithPOBatchRefResult")]
        public System.Data.DataSet PurchaseOrderSearch(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode, string PurchaseOrderBatchRef, string SaleOrderRef) {
            // Invoke is given the MessageName PurchaseOrderSearch1, not the C# name. This selects
            // the eleven-parameter metadata that matches this eleven-element array; the batch
            // reference and sale order reference are added after the dealer code.
            object[] results = this.Invoke("PurchaseOrderSearch1", new object[] {
                        PurchaseOrderID,
                        Reference,
                        SiteID,
                        SupplierID,
                        OrderStatusTypeID,
                        FromDate,
                        ToDate,
                        ProductName,
                        strDealerCode,
                        PurchaseOrderBatchRef,
                        SaleOrderRef});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The async pair and its event take the 1 suffix from the MessageName, not the C# method
        /// name. Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderSearch1Async(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode, string PurchaseOrderBatchRef, string SaleOrderRef) {
            this.PurchaseOrderSearch1Async(PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, PurchaseOrderBatchRef, SaleOrderRef, null);
        }
        
        /// <summary>
        /// Async form of the eleven-filter search. The two trailing references follow the same
        /// order as in the synchronous overload.
        /// </summary>
        public void PurchaseOrderSearch1Async(int PurchaseOrderID, string Reference, int SiteID, int SupplierID, short OrderStatusTypeID, System.DateTime FromDate, System.DateTime ToDate, string ProductName, string strDealerCode, string PurchaseOrderBatchRef, string SaleOrderRef, object userState) {
            if ((this.PurchaseOrderSearch1OperationCompleted == null)) {
                this.PurchaseOrderSearch1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderSearch1OperationCompleted);
            }
            // Uses the MessageName, for the same reason as the synchronous overload.
            this.InvokeAsync("PurchaseOrderSearch1", new object[] {
                        PurchaseOrderID,
                        Reference,
                        SiteID,
                        SupplierID,
                        OrderStatusTypeID,
                        FromDate,
                        ToDate,
                        ProductName,
                        strDealerCode,
                        PurchaseOrderBatchRef,
                        SaleOrderRef}, this.PurchaseOrderSearch1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Reports through PurchaseOrderSearch1CompletedEvent. Both the null test and the
        /// null-conditional call skip raising it when no handler is attached.
        /// </summary>
        private void OnPurchaseOrderSearch1OperationCompleted(object arg) {
            if ((this.PurchaseOrderSearch1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderSearch1CompletedEvent?.Invoke(this, new PurchaseOrderSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderBatchSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PurchaseOrderBatchSearch(int SupplierID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Searches batches by supplier and date range only, with the dealer code last. There
            // is no status or site filter for this operation.
            object[] results = this.Invoke("PurchaseOrderBatchSearch", new object[] {
                        SupplierID,
                        FromDate,
                        ToDate,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void PurchaseOrderBatchSearchAsync(int SupplierID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            this.PurchaseOrderBatchSearchAsync(SupplierID, FromDate, ToDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Async batch search, completed through PurchaseOrderBatchSearchCompletedEvent.
        /// </summary>
        public void PurchaseOrderBatchSearchAsync(int SupplierID, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            if ((this.PurchaseOrderBatchSearchOperationCompleted == null)) {
                this.PurchaseOrderBatchSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPurchaseOrderBatchSearchOperationCompleted);
            }
            // Same four positional values as the synchronous batch search.
            this.InvokeAsync("PurchaseOrderBatchSearch", new object[] {
                        SupplierID,
                        FromDate,
                        ToDate,
                        strDealerCode}, this.PurchaseOrderBatchSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the batch-search event only when a handler is attached, passing on the raw reply,
        /// error, cancel flag and state.
        /// </summary>
        private void OnPurchaseOrderBatchSearchOperationCompleted(object arg) {
            if ((this.PurchaseOrderBatchSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PurchaseOrderBatchSearchCompletedEvent?.Invoke(this, new PurchaseOrderBatchSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddressDelete(int addressID, int employeeID, string strDealerCode) {
            // Sends the address ID, the employee ID and the dealer code, in that order, and gets
            // back only a success flag.
            object[] results = this.Invoke("AddressDelete", new object[] {
                        addressID,
                        employeeID,
                        strDealerCode});
            // results[0] is unboxed to bool, so a null element throws here instead of reading as
            // false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void AddressDeleteAsync(int addressID, int employeeID, string strDealerCode) {
            this.AddressDeleteAsync(addressID, employeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async delete. The flag arrives through AddressDeleteCompletedEvent, and a failure shows
        /// up there as an error, not as an exception at this call.
        /// </summary>
        public void AddressDeleteAsync(int addressID, int employeeID, string strDealerCode, object userState) {
            if ((this.AddressDeleteOperationCompleted == null)) {
                this.AddressDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressDeleteOperationCompleted);
            }
            // Same three positional values as the synchronous delete.
            this.InvokeAsync("AddressDelete", new object[] {
                        addressID,
                        employeeID,
                        strDealerCode}, this.AddressDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AddressDeleteCompletedEvent only when a handler is attached.
        /// </summary>
        private void OnAddressDeleteOperationCompleted(object arg) {
            if ((this.AddressDeleteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AddressDeleteCompletedEvent?.Invoke(this, new AddressDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressSaveWithOut", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AddressSaveWithOut(System.Data.DataSet ds, string strDealerCode) {
            // Sends a whole DataSet and gets a DataSet back. Nothing here copies the reply into
            // ds, so whatever the service changes is visible only in the returned set.
            object[] results = this.Invoke("AddressSaveWithOut", new object[] {
                        ds,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null user state.
        /// </summary>
        public void AddressSaveWithOutAsync(System.Data.DataSet ds, string strDealerCode) {
            this.AddressSaveWithOutAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// Async save. The returned DataSet arrives through AddressSaveWithOutCompletedEvent.
        /// </summary>
        public void AddressSaveWithOutAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            if ((this.AddressSaveWithOutOperationCompleted == null)) {
                this.AddressSaveWithOutOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressSaveWithOutOperationCompleted);
            }
            // The DataSet goes first and the dealer code second, as in the synchronous save.
            this.InvokeAsync("AddressSaveWithOut", new object[] {
                        ds,
                        strDealerCode}, this.AddressSaveWithOutOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AddressSaveWithOutCompletedEvent only when a handler is attached.
        /// </summary>
        private void OnAddressSaveWithOutOperationCompleted(object arg) {
            if ((this.AddressSaveWithOutCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AddressSaveWithOutCompletedEvent?.Invoke(this, new AddressSaveWithOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AddressTypeList(int AddressTypeID, string strDealerCode) {
            // AddressTypeID is sent first and the dealer code second, by position.
            object[] results = this.Invoke("AddressTypeList", new object[] {
                        AddressTypeID,
                        strDealerCode});
            // Returns the reply's DataSet, or null if element 0 is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the overload that also takes a user state, passing null, so the completion
        /// reports no caller state.
        /// </summary>
        public void AddressTypeListAsync(int AddressTypeID, string strDealerCode) {
            this.AddressTypeListAsync(AddressTypeID, strDealerCode, null);
        }
    }
}
