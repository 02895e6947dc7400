/*
 * Client-side SOAP proxy calls to a remote service: each operation sends its typed arguments as a
 * document-literal, wrapped request, and every blocking call shown returns the DataSet the service
 * sends back. An operation comes as a blocking method that calls Invoke and casts the first
 * result, an async overload that passes a null state token, an async overload that creates a
 * cached SendOrPostCallback on first use and calls InvokeAsync, and a private handler. When an
 * async request finishes, the base class posts an InvokeCompletedEventArgs to that cached
 * callback. The handler re-raises it through the operation's Completed event as a typed event-args
 * object. The only state these members share is the cached callbacks and the Completed events. The
 * operation-name string, the argument order and the SOAP action attribute must all agree with the
 * method's declaration for requests to serialize and route correctly.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Starts a SaleOrderSearchForChannel request without blocking and returns at once. The
        /// fifteen arguments go, in parameter order, into the array that InvokeAsync serializes.
        /// The result arrives later through SaleOrderSearchForChannelCompleted, which carries
        /// userState back. A caller with several searches in flight can use that token to match
        /// each completion to its request, and can pass it to CancelAsync to cancel just that one.
        /// </summary>
        public void SaleOrderSearchForChannelAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, object userState) {
            // The completion delegate is created on the first async call and kept in the field, so
            // every later call reuses the same delegate instead of allocating one per request. The
            // null check only guards that first creation.
            if ((this.SaleOrderSearchForChannelOperationCompleted == null)) {
                this.SaleOrderSearchForChannelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelOperationCompleted);
            }
            // The first argument names the proxy method whose SOAP metadata the base class reads
            // to build the request, so it must match the declared method name exactly. Values are
            // matched to parameters by position. If the array is reordered, each value is sent
            // under another parameter's element name, or it fails to serialize when the types
            // differ.
            this.InvokeAsync("SaleOrderSearchForChannel", new object[] {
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
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode}, this.SaleOrderSearchForChannelOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the base class finishes the request. It runs on the synchronization context
        /// captured when the call started, for example the UI thread of a forms application, so
        /// subscribers may touch that thread's controls. It turns the generic completion arguments
        /// into this operation's typed event arguments.
        /// </summary>
        private void OnSaleOrderSearchForChannelOperationCompleted(object arg) {
            // With no subscriber attached, the completion is dropped, including any Error it
            // carries. A caller using the async overloads must subscribe to the Completed event
            // before starting the call, or failures go unnoticed.
            if ((this.SaleOrderSearchForChannelCompleted != null)) {
                // The cast holds because InvokeAsync hands an InvokeCompletedEventArgs to the
                // SendOrPostCallback it was given.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged, and the
                // proxy itself is the sender. A handler should check Error and Cancelled before it
                // reads the result.
                this.SaleOrderSearchForChannelCompleted(this, new SaleOrderSearchForChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document-literal, wrapped binding. The request body is one element named after the
        /// operation in the given request namespace, with one child element per parameter, and the
        /// first argument is sent as the SOAPAction header. The action URI and both namespaces must
        /// match what the service publishes, or the service cannot route the call.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAccountDetailSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerAccountDetailSelect(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, string strDealerCode) {
            // Blocks the calling thread until the whole response has been read. A SOAP fault from
            // the service surfaces as a SoapException thrown by Invoke, and a transport failure as
            // a WebException; both propagate to the caller.
            object[] results = this.Invoke("CustomerAccountDetailSelect", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        bOnlyPurchaseLedger,
                        bOnlySalesLedger,
                        strDealerCode});
            // The wrapped response carries a single return value, which the base class
            // deserializes into the first slot of the results array. Casting it gives the caller
            // the DataSet with the tables the service built.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the overload that takes a state token, passing null. Completions of calls
        /// started this way all report a null UserState, so a handler cannot tell them apart by
        /// that value.
        /// </summary>
        public void CustomerAccountDetailSelectAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, string strDealerCode) {
            this.CustomerAccountDetailSelectAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the same request as the blocking method without waiting for it. Keep the seven
        /// arguments in the blocking method's parameter order, because InvokeAsync builds the
        /// request from that method's metadata, found by the name given.
        /// </summary>
        public void CustomerAccountDetailSelectAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, string strDealerCode, object userState) {
            // Same create-once pattern as the other operations; the cached delegate points at
            // OnCustomerAccountDetailSelectOperationCompleted.
            if ((this.CustomerAccountDetailSelectOperationCompleted == null)) {
                this.CustomerAccountDetailSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAccountDetailSelectOperationCompleted);
            }
            // bOnlyUnallocated, bOnlyPurchaseLedger and bOnlySalesLedger are plain bools. Each
            // call sends an explicit true or false for all three, and the proxy does not check
            // their combination, so the service alone decides what a given mix means.
            this.InvokeAsync("CustomerAccountDetailSelect", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        bOnlyPurchaseLedger,
                        bOnlySalesLedger,
                        strDealerCode}, this.CustomerAccountDetailSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base-class completion into CustomerAccountDetailSelectCompletedEventArgs.
        /// It raises the event only when something is subscribed.
        /// </summary>
        private void OnCustomerAccountDetailSelectOperationCompleted(object arg) {
            if ((this.CustomerAccountDetailSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerAccountDetailSelectCompleted(this, new CustomerAccountDetailSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action URI is split across two string literals, which the compiler joins into one
        /// constant. The joined text, spelled exactly as shown, is what goes in the SOAPAction
        /// header, and it must match the operation name the service publishes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAccountDetailSelectForFoerignCusto" +
            "mers", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerAccountDetailSelectForFoerignCustomers(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, bool bUseCustomersCurrency, string strDealerCode) {
            // Same request shape as CustomerAccountDetailSelect, with bUseCustomersCurrency added
            // as the seventh value, just before strDealerCode. A new parameter must go into this
            // array at the same position it has in the signature.
            object[] results = this.Invoke("CustomerAccountDetailSelectForFoerignCustomers", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        bOnlyPurchaseLedger,
                        bOnlySalesLedger,
                        bUseCustomersCurrency,
                        strDealerCode});
            // Like the other blocking calls, this hands back the first deserialized result cast to
            // DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as the state token, so the completion cannot be picked out from other
        /// null-token calls by its UserState.
        /// </summary>
        public void CustomerAccountDetailSelectForFoerignCustomersAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, bool bUseCustomersCurrency, string strDealerCode) {
            this.CustomerAccountDetailSelectForFoerignCustomersAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the request without waiting. The eight arguments mirror the blocking method's
        /// parameters in order, and the result arrives only through the matching Completed event.
        /// </summary>
        public void CustomerAccountDetailSelectForFoerignCustomersAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, bool bOnlyPurchaseLedger, bool bOnlySalesLedger, bool bUseCustomersCurrency, string strDealerCode, object userState) {
            // Creates the completion delegate on first use and reuses it for every later call to
            // this operation.
            if ((this.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted == null)) {
                this.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAccountDetailSelectForFoerignCustomersOperationCompleted);
            }
            // The operation name given here must match the blocking method's name, spelling
            // included, because the base class looks that method up to find its SOAP attributes
            // and parameter types.
            this.InvokeAsync("CustomerAccountDetailSelectForFoerignCustomers", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        bOnlyPurchaseLedger,
                        bOnlySalesLedger,
                        bUseCustomersCurrency,
                        strDealerCode}, this.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the generic completion into the foreign-customers event-args type. Without a
        /// subscriber, the result and any error are discarded.
        /// </summary>
        private void OnCustomerAccountDetailSelectForFoerignCustomersOperationCompleted(object arg) {
            if ((this.CustomerAccountDetailSelectForFoerignCustomersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerAccountDetailSelectForFoerignCustomersCompleted(this, new CustomerAccountDetailSelectForFoerignCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ExceedingDebt is a decimal, so XmlSerializer writes it as xs:decimal with no binary
        /// rounding on the client side. ReportOptionID and GroupByOptionID are shorts and go out as
        /// xs:short, so option values outside the short range cannot be expressed through this
        /// signature.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorReportSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AgedDebtorReportSelect(int CustomerID, int AgeExceedingDays, decimal ExceedingDebt, short ReportOptionID, short GroupByOptionID, int ChannelID, bool bExcludeOutstandingSales, string strDealerCode) {
            // Sends eight values in signature order. AgeExceedingDays and ExceedingDebt are value
            // types, so they always travel as concrete numbers, never as absent elements.
            object[] results = this.Invoke("AgedDebtorReportSelect", new object[] {
                        CustomerID,
                        AgeExceedingDays,
                        ExceedingDebt,
                        ReportOptionID,
                        GroupByOptionID,
                        ChannelID,
                        bExcludeOutstandingSales,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as the state token to the full async overload.
        /// </summary>
        public void AgedDebtorReportSelectAsync(int CustomerID, int AgeExceedingDays, decimal ExceedingDebt, short ReportOptionID, short GroupByOptionID, int ChannelID, bool bExcludeOutstandingSales, string strDealerCode) {
            this.AgedDebtorReportSelectAsync(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of AgedDebtorReportSelect. The decimal and short arguments are
        /// serialized exactly as in the blocking call, so both forms send identical requests for
        /// identical inputs.
        /// </summary>
        public void AgedDebtorReportSelectAsync(int CustomerID, int AgeExceedingDays, decimal ExceedingDebt, short ReportOptionID, short GroupByOptionID, int ChannelID, bool bExcludeOutstandingSales, string strDealerCode, object userState) {
            if ((this.AgedDebtorReportSelectOperationCompleted == null)) {
                this.AgedDebtorReportSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAgedDebtorReportSelectOperationCompleted);
            }
            // Argument order matches the blocking method: CustomerID through
            // bExcludeOutstandingSales, then strDealerCode last.
            this.InvokeAsync("AgedDebtorReportSelect", new object[] {
                        CustomerID,
                        AgeExceedingDays,
                        ExceedingDebt,
                        ReportOptionID,
                        GroupByOptionID,
                        ChannelID,
                        bExcludeOutstandingSales,
                        strDealerCode}, this.AgedDebtorReportSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AgedDebtorReportSelectCompleted with the outcome. It is skipped entirely when
        /// there are no subscribers.
        /// </summary>
        private void OnAgedDebtorReportSelectOperationCompleted(object arg) {
            if ((this.AgedDebtorReportSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AgedDebtorReportSelectCompleted(this, new AgedDebtorReportSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two-parameter operation. CustomerIDs carries any number of customer identifiers as a
        /// single string element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorReportPrint", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AgedDebtorReportPrint(string CustomerIDs, string strDealerCode) {
            // The proxy neither splits nor validates CustomerIDs. Whatever list format the service
            // parses has to be built by the caller before this call, and a malformed list only
            // shows up in the service's response or fault.
            object[] results = this.Invoke("AgedDebtorReportPrint", new object[] {
                        CustomerIDs,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void AgedDebtorReportPrintAsync(string CustomerIDs, string strDealerCode) {
            this.AgedDebtorReportPrintAsync(CustomerIDs, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the print request without waiting. CustomerIDs is sent unchanged, exactly as in
        /// the blocking form.
        /// </summary>
        public void AgedDebtorReportPrintAsync(string CustomerIDs, string strDealerCode, object userState) {
            if ((this.AgedDebtorReportPrintOperationCompleted == null)) {
                this.AgedDebtorReportPrintOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAgedDebtorReportPrintOperationCompleted);
            }
            this.InvokeAsync("AgedDebtorReportPrint", new object[] {
                        CustomerIDs,
                        strDealerCode}, this.AgedDebtorReportPrintOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the completion into AgedDebtorReportPrintCompletedEventArgs for subscribers.
        /// </summary>
        private void OnAgedDebtorReportPrintOperationCompleted(object arg) {
            if ((this.AgedDebtorReportPrintCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AgedDebtorReportPrintCompleted(this, new AgedDebtorReportPrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// FromDate is a DateTime. XmlSerializer writes it as xs:dateTime, and its Kind decides the
        /// time-zone part: Local values carry the machine's offset, Utc values end in Z, and
        /// Unspecified values carry no offset.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorGridSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AgedDebtorGridSelect(int CustomerID, decimal CreditAmount, System.DateTime FromDate, string strDealerCode) {
            // CreditAmount goes out as xs:decimal, and FromDate cannot be left out because
            // DateTime is a value type. Every call sends a concrete date, so a default DateTime is
            // transmitted as its minimum value rather than omitted.
            object[] results = this.Invoke("AgedDebtorGridSelect", new object[] {
                        CustomerID,
                        CreditAmount,
                        FromDate,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void AgedDebtorGridSelectAsync(int CustomerID, decimal CreditAmount, System.DateTime FromDate, string strDealerCode) {
            this.AgedDebtorGridSelectAsync(CustomerID, CreditAmount, FromDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the grid request. The four arguments must stay in the same order as the blocking
        /// method's parameters.
        /// </summary>
        public void AgedDebtorGridSelectAsync(int CustomerID, decimal CreditAmount, System.DateTime FromDate, string strDealerCode, object userState) {
            if ((this.AgedDebtorGridSelectOperationCompleted == null)) {
                this.AgedDebtorGridSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAgedDebtorGridSelectOperationCompleted);
            }
            this.InvokeAsync("AgedDebtorGridSelect", new object[] {
                        CustomerID,
                        CreditAmount,
                        FromDate,
                        strDealerCode}, this.AgedDebtorGridSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Re-raises the completion as AgedDebtorGridSelectCompletedEventArgs, on the context
        /// captured when the call started.
        /// </summary>
        private void OnAgedDebtorGridSelectOperationCompleted(object arg) {
            if ((this.AgedDebtorGridSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AgedDebtorGridSelectCompleted(this, new AgedDebtorGridSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lists external connections for one CustomerID. The request carries just the customer ID
        /// and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerExternalConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerExternalConnectionList(int CustomerID, string strDealerCode) {
            // Two values in signature order: CustomerID, then strDealerCode.
            object[] results = this.Invoke("CustomerExternalConnectionList", new object[] {
                        CustomerID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void CustomerExternalConnectionListAsync(int CustomerID, string strDealerCode) {
            this.CustomerExternalConnectionListAsync(CustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form. Its completion is reported only through
        /// CustomerExternalConnectionListCompleted.
        /// </summary>
        public void CustomerExternalConnectionListAsync(int CustomerID, string strDealerCode, object userState) {
            if ((this.CustomerExternalConnectionListOperationCompleted == null)) {
                this.CustomerExternalConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerExternalConnectionListOperationCompleted);
            }
            this.InvokeAsync("CustomerExternalConnectionList", new object[] {
                        CustomerID,
                        strDealerCode}, this.CustomerExternalConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the typed Completed event when it has subscribers; otherwise the result is
        /// dropped.
        /// </summary>
        private void OnCustomerExternalConnectionListOperationCompleted(object arg) {
            if ((this.CustomerExternalConnectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerExternalConnectionListCompleted(this, new CustomerExternalConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The widest request in this group: eleven arguments, including three From/To pairs
        /// (renewal dates, callback dates and fees) and filter IDs for band, status and dealer
        /// manager.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerExternalConnectionsReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerExternalConnectionsReport(int NetworkID, System.DateTime RenewalFromDate, System.DateTime RenewalTodate, System.DateTime CallBackDateFrom, System.DateTime CallBackDateTo, decimal FeeFrom, decimal FeeTo, int BandID, int StatusID, int iDealerManager, string strDealerCode) {
            // Each From/To bound is passed as given, without being compared to its partner, so any
            // rule about ranges is left to the service. Being value types, the dates and fees are
            // always sent, even when the caller means no limit.
            object[] results = this.Invoke("CustomerExternalConnectionsReport", new object[] {
                        NetworkID,
                        RenewalFromDate,
                        RenewalTodate,
                        CallBackDateFrom,
                        CallBackDateTo,
                        FeeFrom,
                        FeeTo,
                        BandID,
                        StatusID,
                        iDealerManager,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eleven values plus a null state token.
        /// </summary>
        public void CustomerExternalConnectionsReportAsync(int NetworkID, System.DateTime RenewalFromDate, System.DateTime RenewalTodate, System.DateTime CallBackDateFrom, System.DateTime CallBackDateTo, decimal FeeFrom, decimal FeeTo, int BandID, int StatusID, int iDealerManager, string strDealerCode) {
            this.CustomerExternalConnectionsReportAsync(NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form. The eleven values must keep the blocking method's order, because the
        /// base class pairs them with that method's parameters by position.
        /// </summary>
        public void CustomerExternalConnectionsReportAsync(int NetworkID, System.DateTime RenewalFromDate, System.DateTime RenewalTodate, System.DateTime CallBackDateFrom, System.DateTime CallBackDateTo, decimal FeeFrom, decimal FeeTo, int BandID, int StatusID, int iDealerManager, string strDealerCode, object userState) {
            // Creates the completion delegate once and reuses it for later report requests.
            if ((this.CustomerExternalConnectionsReportOperationCompleted == null)) {
                this.CustomerExternalConnectionsReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerExternalConnectionsReportOperationCompleted);
            }
            this.InvokeAsync("CustomerExternalConnectionsReport", new object[] {
                        NetworkID,
                        RenewalFromDate,
                        RenewalTodate,
                        CallBackDateFrom,
                        CallBackDateTo,
                        FeeFrom,
                        FeeTo,
                        BandID,
                        StatusID,
                        iDealerManager,
                        strDealerCode}, this.CustomerExternalConnectionsReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the outcome into CustomerExternalConnectionsReportCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnCustomerExternalConnectionsReportOperationCompleted(object arg) {
            if ((this.CustomerExternalConnectionsReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerExternalConnectionsReportCompleted(this, new CustomerExternalConnectionsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches band data for a BandID and a dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BandList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BandList(int BandID, string strDealerCode) {
            // Sends BandID and strDealerCode in that order.
            object[] results = this.Invoke("BandList", new object[] {
                        BandID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void BandListAsync(int BandID, string strDealerCode) {
            this.BandListAsync(BandID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the band request without waiting.
        /// </summary>
        public void BandListAsync(int BandID, string strDealerCode, object userState) {
            if ((this.BandListOperationCompleted == null)) {
                this.BandListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBandListOperationCompleted);
            }
            this.InvokeAsync("BandList", new object[] {
                        BandID,
                        strDealerCode}, this.BandListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises BandListCompleted with the result, error, cancellation flag and state token.
        /// </summary>
        private void OnBandListOperationCompleted(object arg) {
            if ((this.BandListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.BandListCompleted(this, new BandListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same two-argument shape as BandList, with a StatusID in place of the BandID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet StatusList(int StatusID, string strDealerCode) {
            // Sends StatusID and strDealerCode in that order.
            object[] results = this.Invoke("StatusList", new object[] {
                        StatusID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void StatusListAsync(int StatusID, string strDealerCode) {
            this.StatusListAsync(StatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the status request without waiting.
        /// </summary>
        public void StatusListAsync(int StatusID, string strDealerCode, object userState) {
            if ((this.StatusListOperationCompleted == null)) {
                this.StatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStatusListOperationCompleted);
            }
            this.InvokeAsync("StatusList", new object[] {
                        StatusID,
                        strDealerCode}, this.StatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises StatusListCompleted when something is subscribed.
        /// </summary>
        private void OnStatusListOperationCompleted(object arg) {
            if ((this.StatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.StatusListCompleted(this, new StatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes only the dealer code, so the request element holds a single child.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllLookupDataDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerAllLookupDataDataLoad(string strDealerCode) {
            // A one-element argument array. The base class still wraps it in the operation element
            // named by the attribute.
            object[] results = this.Invoke("CustomerAllLookupDataDataLoad", new object[] {
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void CustomerAllLookupDataDataLoadAsync(string strDealerCode) {
            this.CustomerAllLookupDataDataLoadAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the lookup load.
        /// </summary>
        public void CustomerAllLookupDataDataLoadAsync(string strDealerCode, object userState) {
            if ((this.CustomerAllLookupDataDataLoadOperationCompleted == null)) {
                this.CustomerAllLookupDataDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAllLookupDataDataLoadOperationCompleted);
            }
            this.InvokeAsync("CustomerAllLookupDataDataLoad", new object[] {
                        strDealerCode}, this.CustomerAllLookupDataDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerAllLookupDataDataLoadCompleted with the outcome.
        /// </summary>
        private void OnCustomerAllLookupDataDataLoadOperationCompleted(object arg) {
            if ((this.CustomerAllLookupDataDataLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerAllLookupDataDataLoadCompleted(this, new CustomerAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Tells the base class to send the value held in the member named
        /// cCalritroAuthenticationValue as a SOAP header on this request. That member therefore has
        /// to be set on the proxy before calling. Among the operations here, only LeadAllDataLoad
        /// and LeadDetailLoad carry this attribute, so the header is not attached to LeadSave or
        /// LeadAddressList requests.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAllDataLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadAllDataLoad(int iLeadID, string strDealerCode) {
            // Sends iLeadID and strDealerCode. The header named by the attribute is written
            // alongside them in the same envelope.
            object[] results = this.Invoke("LeadAllDataLoad", new object[] {
                        iLeadID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token. The async path reads the same method's attributes, so
        /// the header is sent here too.
        /// </summary>
        public void LeadAllDataLoadAsync(int iLeadID, string strDealerCode) {
            this.LeadAllDataLoadAsync(iLeadID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the lead load without waiting. InvokeAsync reads the header attribute from the
        /// LeadAllDataLoad method's metadata, just as Invoke does.
        /// </summary>
        public void LeadAllDataLoadAsync(int iLeadID, string strDealerCode, object userState) {
            if ((this.LeadAllDataLoadOperationCompleted == null)) {
                this.LeadAllDataLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadAllDataLoadOperationCompleted);
            }
            this.InvokeAsync("LeadAllDataLoad", new object[] {
                        iLeadID,
                        strDealerCode}, this.LeadAllDataLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LeadAllDataLoadCompleted. A rejected header shows up as the Error in the event
        /// args, not as an exception at the call site.
        /// </summary>
        private void OnLeadAllDataLoadOperationCompleted(object arg) {
            if ((this.LeadAllDataLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LeadAllDataLoadCompleted(this, new LeadAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The request carries seven whole DataSets and the dealer code. XmlSerializer writes each
        /// DataSet with its schema and its data, so the request grows with every table and row
        /// passed in.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadSave(System.Data.DataSet dsLead, System.Data.DataSet dsLeadContact, System.Data.DataSet dsLeadContactAddress, System.Data.DataSet dsContactCommuni, System.Data.DataSet dsLeadOpportunity, string strDealerCode, System.Data.DataSet dsLeadContactOther, System.Data.DataSet dsContactCommuniOther) {
            // strDealerCode is the sixth value, placed between DataSets rather than at the end.
            // Keeping the array in signature order keeps each DataSet under its own element name,
            // whereas a swap would pair a string with a DataSet parameter and fail to serialize.
            object[] results = this.Invoke("LeadSave", new object[] {
                        dsLead,
                        dsLeadContact,
                        dsLeadContactAddress,
                        dsContactCommuni,
                        dsLeadOpportunity,
                        strDealerCode,
                        dsLeadContactOther,
                        dsContactCommuniOther});
            // Returns the first result cast to DataSet; what the saved data looks like in it is
            // decided by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eight values plus a null state token.
        /// </summary>
        public void LeadSaveAsync(System.Data.DataSet dsLead, System.Data.DataSet dsLeadContact, System.Data.DataSet dsLeadContactAddress, System.Data.DataSet dsContactCommuni, System.Data.DataSet dsLeadOpportunity, string strDealerCode, System.Data.DataSet dsLeadContactOther, System.Data.DataSet dsContactCommuniOther) {
            this.LeadSaveAsync(dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther, null);
        }
        
        /// <summary>
        /// Non-blocking save. The DataSets are serialized when the request is sent rather than when
        /// this method is called, so changing them before the call completes risks sending altered
        /// data.
        /// </summary>
        public void LeadSaveAsync(System.Data.DataSet dsLead, System.Data.DataSet dsLeadContact, System.Data.DataSet dsLeadContactAddress, System.Data.DataSet dsContactCommuni, System.Data.DataSet dsLeadOpportunity, string strDealerCode, System.Data.DataSet dsLeadContactOther, System.Data.DataSet dsContactCommuniOther, object userState) {
            // Creates the completion delegate on the first async save and reuses it afterwards.
            if ((this.LeadSaveOperationCompleted == null)) {
                this.LeadSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadSaveOperationCompleted);
            }
            // Same positional order as the blocking LeadSave, with strDealerCode sixth.
            this.InvokeAsync("LeadSave", new object[] {
                        dsLead,
                        dsLeadContact,
                        dsLeadContactAddress,
                        dsContactCommuni,
                        dsLeadOpportunity,
                        strDealerCode,
                        dsLeadContactOther,
                        dsContactCommuniOther}, this.LeadSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LeadSaveCompleted. Without a subscriber, a failed save is never reported to the
        /// caller.
        /// </summary>
        private void OnLeadSaveOperationCompleted(object arg) {
            if ((this.LeadSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LeadSaveCompleted(this, new LeadSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// As with LeadAllDataLoad, this request carries the header taken from the member named
        /// cCalritroAuthenticationValue.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDetailLoad", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadDetailLoad(int iLeadID, string strDealerCode) {
            // Sends iLeadID and strDealerCode with the header attached.
            object[] results = this.Invoke("LeadDetailLoad", new object[] {
                        iLeadID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void LeadDetailLoadAsync(int iLeadID, string strDealerCode) {
            this.LeadDetailLoadAsync(iLeadID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the detail load. It picks up the header attribute through the LeadDetailLoad
        /// method's metadata.
        /// </summary>
        public void LeadDetailLoadAsync(int iLeadID, string strDealerCode, object userState) {
            if ((this.LeadDetailLoadOperationCompleted == null)) {
                this.LeadDetailLoadOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadDetailLoadOperationCompleted);
            }
            this.InvokeAsync("LeadDetailLoad", new object[] {
                        iLeadID,
                        strDealerCode}, this.LeadDetailLoadOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LeadDetailLoadCompleted with the outcome.
        /// </summary>
        private void OnLeadDetailLoadOperationCompleted(object arg) {
            if ((this.LeadDetailLoadCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LeadDetailLoadCompleted(this, new LeadDetailLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a generic iID rather than a lead ID, together with the dealer code, and carries no
        /// header attribute.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadAddressList(int iID, string strDealerCode) {
            // Sends iID and strDealerCode in signature order.
            object[] results = this.Invoke("LeadAddressList", new object[] {
                        iID,
                        strDealerCode});
            // Returns the first result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null state token.
        /// </summary>
        public void LeadAddressListAsync(int iID, string strDealerCode) {
            this.LeadAddressListAsync(iID, strDealerCode, null);
        }
        
        /// <summary>
        /// Queues the address request without waiting.
        /// </summary>
        public void LeadAddressListAsync(int iID, string strDealerCode, object userState) {
            // Creates the completion delegate on first use, like every operation in this class.
            if ((this.LeadAddressListOperationCompleted == null)) {
                this.LeadAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadAddressListOperationCompleted);
            }
            this.InvokeAsync("LeadAddressList", new object[] {
                        iID,
                        strDealerCode}, this.LeadAddressListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Last handler. It wraps the completion into LeadAddressListCompletedEventArgs and raises
        /// the event only when it has subscribers.
        /// </summary>
        private void OnLeadAddressListOperationCompleted(object arg) {
            if ((this.LeadAddressListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LeadAddressListCompleted(this, new LeadAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
