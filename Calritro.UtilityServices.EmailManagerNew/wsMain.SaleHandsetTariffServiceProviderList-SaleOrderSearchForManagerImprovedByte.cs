#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Cached callback for the asynchronous form of this operation. It stays null until the
        /// first asynchronous call creates it, and that delegate is then reused for every later
        /// call on this proxy instance.
        /// </summary>
        private System.Threading.SendOrPostCallback HandsetTariffPriceCommissionCashBackListRetailOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleHandsetTariffServiceProviderList. It is filled lazily by the full
        /// asynchronous overload and points at
        /// OnSaleHandsetTariffServiceProviderListOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleHandsetTariffServiceProviderListOperationCompleted;
        
        /// <summary>
        /// Callback field for CheckSaleOrderAvailability. It is created on the first asynchronous
        /// call and kept afterwards, so repeated calls do not allocate new delegates.
        /// </summary>
        private System.Threading.SendOrPostCallback CheckSaleOrderAvailabilityOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearch. It follows the same create-once rule as the other
        /// callback fields.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchAlt, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchAltOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchRetail, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchRetailOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManager, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerOperationCompleted;
        
        /// <summary>
        /// Callback field for ReturnRejectItemsForManager, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback ReturnRejectItemsForManagerOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManagerByte, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerByteOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManagerWithType, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerWithTypeOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManagerByteWithType, filled on first asynchronous
        /// use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerByteWithTypeOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManagerImproved, filled on first asynchronous use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedOperationCompleted;
        
        /// <summary>
        /// Callback field for SaleOrderSearchForManagerImprovedByte, filled on first asynchronous
        /// use.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForManagerImprovedByteOperationCompleted;
        
        /// <summary>
        /// Subscriber for this operation's completion. The completion method checks this field for
        /// null before calling it. When nobody is attached, the result and any error of the
        /// asynchronous call are dropped without notice.
        /// </summary>
        private HandsetTariffPriceCommissionCashBackListRetailCompletedEventHandler handsetTariffPriceCommissionCashBackListRetailCompleted;
        
        /// <summary>
        /// Handler called by OnSaleHandsetTariffServiceProviderListOperationCompleted. When it is
        /// null, a finished call produces no event at all.
        /// </summary>
        private SaleHandsetTariffServiceProviderListCompletedEventHandler saleHandsetTariffServiceProviderListCompleted;
        
        /// <summary>
        /// Handler for CheckSaleOrderAvailability completions. A null value means the outcome of
        /// the asynchronous call is discarded.
        /// </summary>
        private CheckSaleOrderAvailabilityCompletedEventHandler checkSaleOrderAvailabilityCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearch completions. A null value means the outcome is discarded.
        /// </summary>
        private SaleOrderSearchCompletedEventHandler saleOrderSearchCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchAlt completions. A null value means the outcome is discarded.
        /// </summary>
        private SaleOrderSearchAltCompletedEventHandler saleOrderSearchAltCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchRetail completions. A null value means the outcome is
        /// discarded.
        /// </summary>
        private SaleOrderSearchRetailCompletedEventHandler saleOrderSearchRetailCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManager completions. A null value means the outcome is
        /// discarded.
        /// </summary>
        private SaleOrderSearchForManagerCompletedEventHandler saleOrderSearchForManagerCompleted;
        
        /// <summary>
        /// Handler for ReturnRejectItemsForManager completions. A null value means the outcome is
        /// discarded.
        /// </summary>
        private ReturnRejectItemsForManagerCompletedEventHandler returnRejectItemsForManagerCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManagerByte completions. A null value means the outcome is
        /// discarded.
        /// </summary>
        private SaleOrderSearchForManagerByteCompletedEventHandler saleOrderSearchForManagerByteCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManagerWithType completions. A null value means the
        /// outcome is discarded.
        /// </summary>
        private SaleOrderSearchForManagerWithTypeCompletedEventHandler saleOrderSearchForManagerWithTypeCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManagerByteWithType completions. A null value means the
        /// outcome is discarded.
        /// </summary>
        private SaleOrderSearchForManagerByteWithTypeCompletedEventHandler saleOrderSearchForManagerByteWithTypeCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManagerImproved completions. A null value means the
        /// outcome is discarded.
        /// </summary>
        private SaleOrderSearchForManagerImprovedCompletedEventHandler saleOrderSearchForManagerImprovedCompleted;
        
        /// <summary>
        /// Handler for SaleOrderSearchForManagerImprovedByte completions. A null value means the
        /// outcome is discarded.
        /// </summary>
        private SaleOrderSearchForManagerImprovedByteCompletedEventHandler saleOrderSearchForManagerImprovedByteCompleted;

        /// <remarks/>
        public void HandsetTariffPriceCommissionCashBackListRetailAsync(int SiteID, int iHandsetID, int iTariffID, int iSupplierID, int iItemSupplierID, bool bIsContract, string strDealerCode, object userState) {
            // The null check makes the delegate get built only once per proxy instance. It happens
            // on the first asynchronous call and is shared by all later calls of this operation.
            if ((this.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted == null)) {
                // The callback points at the private completion method below. That method is what
                // turns the base class's generic completion data into this operation's typed
                // event.
                this.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffPriceCommissionCashBackListRetailOperationCompleted);
            }
            // InvokeAsync finds the SOAP method by this exact name on the proxy and serializes the
            // seven values by position against its parameters. It later posts the callback through
            // the synchronization context that was current when this call was made, so completion
            // can arrive on a UI thread if one started the call.
            this.InvokeAsync("HandsetTariffPriceCommissionCashBackListRetail", new object[] {
                        SiteID,
                        iHandsetID,
                        iTariffID,
                        iSupplierID,
                        iItemSupplierID,
                        bIsContract,
                        strDealerCode}, this.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call finishes. The base class passes an
        /// InvokeCompletedEventArgs as arg, which is why the unchecked cast below is used.
        /// </summary>
        private void OnHandsetTariffPriceCommissionCashBackListRetailOperationCompleted(object arg) {
            // Without a subscriber the method returns immediately, so a failure of the remote call
            // is not surfaced anywhere.
            if ((this.handsetTariffPriceCommissionCashBackListRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed on inside the event arguments rather than thrown
                // here. A failed call therefore reaches the subscriber as data, with the proxy
                // itself as sender.
                this.handsetTariffPriceCommissionCashBackListRetailCompleted(this, new HandsetTariffPriceCommissionCashBackListRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffServiceProviderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleHandsetTariffServiceProviderList(int NetworkID, int HandsetID, int TariffID, int SiteID, string strDealerCode) {
            // Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            // service comes back as an exception rather than as a result.
            object[] results = this.Invoke("SaleHandsetTariffServiceProviderList", new object[] {
                        NetworkID,
                        HandsetID,
                        TariffID,
                        SiteID,
                        strDealerCode});
            // Index 0 of the results array holds the method's return value. Casting a null element
            // yields a null DataSet rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleHandsetTariffServiceProviderListAsync(int NetworkID, int HandsetID, int TariffID, int SiteID, string strDealerCode) {
            // Forwards with a null user state. The completion event's UserState is then null, so
            // overlapping calls of this operation cannot be told apart by it.
            this.SaleHandsetTariffServiceProviderListAsync(NetworkID, HandsetID, TariffID, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleHandsetTariffServiceProviderListAsync(int NetworkID, int HandsetID, int TariffID, int SiteID, string strDealerCode, object userState) {
            // Lazily creates the shared callback, as the other full asynchronous overloads do.
            if ((this.SaleHandsetTariffServiceProviderListOperationCompleted == null)) {
                this.SaleHandsetTariffServiceProviderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffServiceProviderListOperationCompleted);
            }
            // The five values are sent in parameter order: NetworkID at index 0 through
            // strDealerCode at index 4. Reordering them would put each value under another
            // parameter's element.
            this.InvokeAsync("SaleHandsetTariffServiceProviderList", new object[] {
                        NetworkID,
                        HandsetID,
                        TariffID,
                        SiteID,
                        strDealerCode}, this.SaleHandsetTariffServiceProviderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for SaleHandsetTariffServiceProviderList. It unpacks the base class
        /// arguments and raises the typed event only when a handler is attached.
        /// </summary>
        private void OnSaleHandsetTariffServiceProviderListOperationCompleted(object arg) {
            if ((this.saleHandsetTariffServiceProviderListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results still holds the raw object array; the typed event-args object wraps it
                // together with Error, Cancelled and UserState.
                this.saleHandsetTariffServiceProviderListCompleted(this, new SaleHandsetTariffServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckSaleOrderAvailability", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CheckSaleOrderAvailability(int SaleOrderID, string CustomerOrderReferenece, int CustomerID, string strDealerCode) {
            // With wrapped literal style the parameter names become element names in the request.
            // CustomerOrderReferenece must keep its spelling as it stands to match the element the
            // service reads.
            object[] results = this.Invoke("CheckSaleOrderAvailability", new object[] {
                        SaleOrderID,
                        CustomerOrderReferenece,
                        CustomerID,
                        strDealerCode});
            // The response's first element is cast to DataSet; a null element comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CheckSaleOrderAvailabilityAsync(int SaleOrderID, string CustomerOrderReferenece, int CustomerID, string strDealerCode) {
            // Convenience overload that sends a null user state to the full overload.
            this.CheckSaleOrderAvailabilityAsync(SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckSaleOrderAvailabilityAsync(int SaleOrderID, string CustomerOrderReferenece, int CustomerID, string strDealerCode, object userState) {
            // Creates the callback once and reuses it for later asynchronous calls.
            if ((this.CheckSaleOrderAvailabilityOperationCompleted == null)) {
                this.CheckSaleOrderAvailabilityOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckSaleOrderAvailabilityOperationCompleted);
            }
            // Sends the same four values in the same order as the blocking form, so both forms
            // produce the same request body.
            this.InvokeAsync("CheckSaleOrderAvailability", new object[] {
                        SaleOrderID,
                        CustomerOrderReferenece,
                        CustomerID,
                        strDealerCode}, this.CheckSaleOrderAvailabilityOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the CheckSaleOrderAvailability completion to its handler, if one is attached.
        /// </summary>
        private void OnCheckSaleOrderAvailabilityOperationCompleted(object arg) {
            if ((this.checkSaleOrderAvailabilityCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.checkSaleOrderAvailabilityCompleted(this, new CheckSaleOrderAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearch(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            // The twelve values must stay in the same order as the method's parameters, because
            // they are serialized against that list by position. Swapping dtStartDate and
            // dtEndDate here, for example, would send each date under the other's element.
            object[] results = this.Invoke("SaleOrderSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        strDealerCode});
            // The result is cast from the first element of the response array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode) {
            // Passes all twelve search values through unchanged and adds a null user state.
            this.SaleOrderSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, string strDealerCode, object userState) {
            // Builds the shared callback on the first asynchronous search and keeps it for later
            // ones.
            if ((this.SaleOrderSearchOperationCompleted == null)) {
                this.SaleOrderSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchOperationCompleted);
            }
            // Same positional layout as the blocking SaleOrderSearch: strDealerCode is last at
            // index 11, and the two DateTime values sit at indexes 4 and 5.
            this.InvokeAsync("SaleOrderSearch", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        strDealerCode}, this.SaleOrderSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for SaleOrderSearch. It copies the base class outcome into
        /// SaleOrderSearchCompletedEventArgs for the subscriber.
        /// </summary>
        private void OnSaleOrderSearchOperationCompleted(object arg) {
            if ((this.saleOrderSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchCompleted(this, new SaleOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchAlt", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchAlt(string sSaleOrderRef, string sSupplierOrderNo, string sProductCode, string strDealerCode) {
            // Sends four strings whose positions match the parameter list: order reference,
            // supplier order number, product code, then dealer code.
            object[] results = this.Invoke("SaleOrderSearchAlt", new object[] {
                        sSaleOrderRef,
                        sSupplierOrderNo,
                        sProductCode,
                        strDealerCode});
            // Index 0 of the response array holds the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchAltAsync(string sSaleOrderRef, string sSupplierOrderNo, string sProductCode, string strDealerCode) {
            // Short form that leaves the user state null.
            this.SaleOrderSearchAltAsync(sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchAltAsync(string sSaleOrderRef, string sSupplierOrderNo, string sProductCode, string strDealerCode, object userState) {
            // Lazily creates the callback for SaleOrderSearchAlt.
            if ((this.SaleOrderSearchAltOperationCompleted == null)) {
                this.SaleOrderSearchAltOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchAltOperationCompleted);
            }
            // Keeps the same four-value order as the blocking SaleOrderSearchAlt.
            this.InvokeAsync("SaleOrderSearchAlt", new object[] {
                        sSaleOrderRef,
                        sSupplierOrderNo,
                        sProductCode,
                        strDealerCode}, this.SaleOrderSearchAltOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the SaleOrderSearchAlt outcome, including any Error or cancellation, to the
        /// attached handler.
        /// </summary>
        private void OnSaleOrderSearchAltOperationCompleted(object arg) {
            if ((this.saleOrderSearchAltCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchAltCompleted(this, new SaleOrderSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchRetail(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            // Uses the SaleOrderSearch layout with iChannelID inserted before the dealer code.
            // That makes thirteen values: Mobile at index 10, iChannelID at 11 and strDealerCode
            // at 12.
            object[] results = this.Invoke("SaleOrderSearchRetail", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        iChannelID,
                        strDealerCode});
            // The DataSet is taken from the first element of the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode) {
            // Forwards all thirteen values plus a null user state.
            this.SaleOrderSearchRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchRetailAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int iChannelID, string strDealerCode, object userState) {
            // Creates the callback once for SaleOrderSearchRetail.
            if ((this.SaleOrderSearchRetailOperationCompleted == null)) {
                this.SaleOrderSearchRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchRetailOperationCompleted);
            }
            // Must mirror the blocking method's thirteen-value order so that the asynchronous and
            // blocking calls send identical requests.
            this.InvokeAsync("SaleOrderSearchRetail", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        iChannelID,
                        strDealerCode}, this.SaleOrderSearchRetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for SaleOrderSearchRetail. It raises the typed event only when a handler
        /// is attached.
        /// </summary>
        private void OnSaleOrderSearchRetailOperationCompleted(object arg) {
            if ((this.saleOrderSearchRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchRetailCompleted(this, new SaleOrderSearchRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForManager(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode) {
            // Five values by position: site, order status, channel, employee, then dealer code.
            object[] results = this.Invoke("SaleOrderSearchForManager", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        DealerCode});
            // The returned DataSet is the first element of the response array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode) {
            // Short form with a null user state.
            this.SaleOrderSearchForManagerAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode, object userState) {
            // Creates the callback for SaleOrderSearchForManager once, on first use.
            if ((this.SaleOrderSearchForManagerOperationCompleted == null)) {
                this.SaleOrderSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerOperationCompleted);
            }
            // Same five-value order as the blocking SaleOrderSearchForManager.
            this.InvokeAsync("SaleOrderSearchForManager", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        DealerCode}, this.SaleOrderSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the SaleOrderSearchForManager outcome on to its handler when one is attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerCompleted(this, new SaleOrderSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnRejectItemsForManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ReturnRejectItemsForManager(int ChannelID, int EmployeeID, string DealerCode, string SaleOrderRef, string CustomerDealerName) {
            // Five values by position: channel, employee, dealer code, sale order reference,
            // customer dealer name.
            object[] results = this.Invoke("ReturnRejectItemsForManager", new object[] {
                        ChannelID,
                        EmployeeID,
                        DealerCode,
                        SaleOrderRef,
                        CustomerDealerName});
            // The return attribute declares the response element as base64Binary. The serializer
            // decodes that text into raw bytes, so results[0] is already a byte array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ReturnRejectItemsForManagerAsync(int ChannelID, int EmployeeID, string DealerCode, string SaleOrderRef, string CustomerDealerName) {
            // Forwards with a null user state.
            this.ReturnRejectItemsForManagerAsync(ChannelID, EmployeeID, DealerCode, SaleOrderRef, CustomerDealerName, null);
        }
        
        /// <remarks/>
        public void ReturnRejectItemsForManagerAsync(int ChannelID, int EmployeeID, string DealerCode, string SaleOrderRef, string CustomerDealerName, object userState) {
            // Creates the callback for ReturnRejectItemsForManager on the first asynchronous call.
            if ((this.ReturnRejectItemsForManagerOperationCompleted == null)) {
                this.ReturnRejectItemsForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnRejectItemsForManagerOperationCompleted);
            }
            // Keeps the blocking method's five-value order.
            this.InvokeAsync("ReturnRejectItemsForManager", new object[] {
                        ChannelID,
                        EmployeeID,
                        DealerCode,
                        SaleOrderRef,
                        CustomerDealerName}, this.ReturnRejectItemsForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the ReturnRejectItemsForManager outcome to its handler; the byte array stays
        /// inside Results until the typed event-args object exposes it.
        /// </summary>
        private void OnReturnRejectItemsForManagerOperationCompleted(object arg) {
            if ((this.returnRejectItemsForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.returnRejectItemsForManagerCompleted(this, new ReturnRejectItemsForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode) {
            // Takes exactly the same five inputs, in the same order, as SaleOrderSearchForManager.
            // The only difference is that the response is declared as base64Binary.
            object[] results = this.Invoke("SaleOrderSearchForManagerByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        DealerCode});
            // The decoded bytes from the first response element are returned as they are; a null
            // element gives a null array.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode) {
            // Short form with a null user state.
            this.SaleOrderSearchForManagerByteAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, string DealerCode, object userState) {
            // Creates the callback for SaleOrderSearchForManagerByte once.
            if ((this.SaleOrderSearchForManagerByteOperationCompleted == null)) {
                this.SaleOrderSearchForManagerByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerByteOperationCompleted);
            }
            // Same five values as the blocking form, in the same positions.
            this.InvokeAsync("SaleOrderSearchForManagerByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        DealerCode}, this.SaleOrderSearchForManagerByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the SaleOrderSearchForManagerByte completion if a handler is attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerByteOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerByteCompleted(this, new SaleOrderSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerWithType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForManagerWithType(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode) {
            // Extends the SaleOrderSearchForManager layout with iSaleOrderTypeID at index 4, which
            // moves DealerCode to index 5.
            object[] results = this.Invoke("SaleOrderSearchForManagerWithType", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode});
            // The DataSet comes from the first element of the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode) {
            // Forwards all six values with a null user state.
            this.SaleOrderSearchForManagerWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, object userState) {
            // Creates the callback for SaleOrderSearchForManagerWithType on first use.
            if ((this.SaleOrderSearchForManagerWithTypeOperationCompleted == null)) {
                this.SaleOrderSearchForManagerWithTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerWithTypeOperationCompleted);
            }
            // Six values in the same order as the blocking method, with the type id before
            // DealerCode.
            this.InvokeAsync("SaleOrderSearchForManagerWithType", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode}, this.SaleOrderSearchForManagerWithTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for SaleOrderSearchForManagerWithType, guarded by the null check on its
        /// handler.
        /// </summary>
        private void OnSaleOrderSearchForManagerWithTypeOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerWithTypeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerWithTypeCompleted(this, new SaleOrderSearchForManagerWithTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerByteWithType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerByteWithType(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode) {
            // Same six inputs in the same order as SaleOrderSearchForManagerWithType, but the
            // response is declared as base64Binary.
            object[] results = this.Invoke("SaleOrderSearchForManagerByteWithType", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode});
            // Returns the bytes decoded from the first response element.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerByteWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode) {
            // Short form that adds a null user state.
            this.SaleOrderSearchForManagerByteWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerByteWithTypeAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, object userState) {
            // Creates the callback for SaleOrderSearchForManagerByteWithType once.
            if ((this.SaleOrderSearchForManagerByteWithTypeOperationCompleted == null)) {
                this.SaleOrderSearchForManagerByteWithTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerByteWithTypeOperationCompleted);
            }
            // Keeps iSaleOrderTypeID at index 4 and DealerCode at index 5, as in the blocking
            // form.
            this.InvokeAsync("SaleOrderSearchForManagerByteWithType", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode}, this.SaleOrderSearchForManagerByteWithTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the SaleOrderSearchForManagerByteWithType outcome to its handler when one is
        /// attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerByteWithTypeOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerByteWithTypeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerByteWithTypeCompleted(this, new SaleOrderSearchForManagerByteWithTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImproved", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForManagerImproved(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Extends the WithType layout by appending iWithSaleOrderValue and sProductCode after
            // DealerCode, at indexes 6 and 7, for eight values in total.
            object[] results = this.Invoke("SaleOrderSearchForManagerImproved", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode});
            // The DataSet is taken from index 0 of the response array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerImprovedAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Forwards all eight values with a null user state.
            this.SaleOrderSearchForManagerImprovedAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerImprovedAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, object userState) {
            // Creates the callback for SaleOrderSearchForManagerImproved on the first asynchronous
            // call.
            if ((this.SaleOrderSearchForManagerImprovedOperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedOperationCompleted);
            }
            // Must keep the same eight-value order as the blocking
            // SaleOrderSearchForManagerImproved.
            this.InvokeAsync("SaleOrderSearchForManagerImproved", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode}, this.SaleOrderSearchForManagerImprovedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the SaleOrderSearchForManagerImproved completion to its handler, if one is
        /// attached.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerImprovedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.saleOrderSearchForManagerImprovedCompleted(this, new SaleOrderSearchForManagerImprovedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchForManagerImprovedByte(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Same eight inputs in the same order as SaleOrderSearchForManagerImproved; only the
            // base64Binary return differs.
            object[] results = this.Invoke("SaleOrderSearchForManagerImprovedByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode});
            // The first response element arrives already decoded to bytes and is returned without
            // change.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerImprovedByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode) {
            // Short form that passes a null user state.
            this.SaleOrderSearchForManagerImprovedByteAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForManagerImprovedByteAsync(int iSiteID, int iOrderStatusID, int ChannelID, int EmployeeID, int iSaleOrderTypeID, string DealerCode, int iWithSaleOrderValue, string sProductCode, object userState) {
            // Creates the callback for SaleOrderSearchForManagerImprovedByte once and reuses it
            // afterwards.
            if ((this.SaleOrderSearchForManagerImprovedByteOperationCompleted == null)) {
                this.SaleOrderSearchForManagerImprovedByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForManagerImprovedByteOperationCompleted);
            }
            // Eight values by position, ending with iWithSaleOrderValue and sProductCode, as in
            // the blocking form.
            this.InvokeAsync("SaleOrderSearchForManagerImprovedByte", new object[] {
                        iSiteID,
                        iOrderStatusID,
                        ChannelID,
                        EmployeeID,
                        iSaleOrderTypeID,
                        DealerCode,
                        iWithSaleOrderValue,
                        sProductCode}, this.SaleOrderSearchForManagerImprovedByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Last completion path. As with the others, nothing is raised when the handler field is
        /// null.
        /// </summary>
        private void OnSaleOrderSearchForManagerImprovedByteOperationCompleted(object arg) {
            if ((this.saleOrderSearchForManagerImprovedByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed event-args object receives the raw results together with Error,
                // Cancelled and the caller's UserState, with this proxy as sender.
                this.saleOrderSearchForManagerImprovedByteCompleted(this, new SaleOrderSearchForManagerImprovedByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
