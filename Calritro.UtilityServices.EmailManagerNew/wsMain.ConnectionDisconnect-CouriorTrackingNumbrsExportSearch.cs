/*
 * Client-side SOAP proxy members that call remote operations on connections, connection exports,
 * sale despatch and courier tracking numbers over HTTP through the base SoapHttpClientProtocol.
 * Each operation follows the same path: a synchronous method packs its arguments into an object
 * array in parameter order, calls Invoke, and casts the first result. An Async pair forwards to an
 * overload that lazily creates a per-operation SendOrPostCallback field and calls InvokeAsync. A
 * private On...Completed method then casts the completion argument and raises the matching
 * Completed event. The callback field and the event for each operation are state shared between
 * the Async overload and its completion method, and most calls end with a dealer code string.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Convenience overload that forwards with a null userState. The completion event's
        /// UserState is then null, so handlers can't use it to tell overlapping
        /// ConnectionComponentList calls apart.
        /// </summary>
        public void ConnectionComponentListAsync(int iConnectionID, string strDealerCode) {
            this.ConnectionComponentListAsync(iConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ConnectionComponentList without blocking and returns before the server answers.
        /// The result arrives only through the ConnectionComponentListCompleted event.
        /// </summary>
        public void ConnectionComponentListAsync(int iConnectionID, string strDealerCode, object userState) {
            // The completion delegate is built on the first async call for this proxy instance and
            // reused afterwards. It binds to OnConnectionComponentListOperationCompleted, which
            // turns the raw completion into the typed event.
            if ((this.ConnectionComponentListOperationCompleted == null)) {
                this.ConnectionComponentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionComponentListOperationCompleted);
            }
            // InvokeAsync runs the request in the background and posts the callback through the
            // synchronization context captured at this call, so handlers run on the caller's
            // context (for example a UI thread) when one exists. The name string selects this
            // class's SOAP method description, so it must match the synchronous method's name
            // exactly, and the values must follow its parameter order.
            this.InvokeAsync("ConnectionComponentList", new object[] {
                        iConnectionID,
                        strDealerCode}, this.ConnectionComponentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per async call, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnConnectionComponentListOperationCompleted(object arg) {
            // With no subscriber, the outcome, including any error, is discarded without notice.
            if ((this.ConnectionComponentListCompleted != null)) {
                // The cast holds because InvokeAsync completes with an InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are handed on unchanged, so a handler
                // gets the server's return values, or the exception if the call failed, along with
                // whatever state object the caller passed in.
                this.ConnectionComponentListCompleted(this, new ConnectionComponentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The attribute fixes the wire format. The action string becomes the SOAPAction header,
        /// and request and response elements live in the given namespace. Literal means no
        /// SOAP-encoding type annotations, and Wrapped puts all parameters inside one element named
        /// after the operation. Each child element is named after its C# parameter, so renaming a
        /// parameter changes the XML the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDisconnect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ConnectionDisconnect(bool bTerminateOnly, int ConnectionID, System.DateTime Disconnectdate, int ClawbackReasonID, string ClawbackComment, int UpdatedEmployeeID, System.DateTime UpdatedDate, string strDealerCode) {
            // Invoke blocks the calling thread until the response arrives or fails. A SOAP fault
            // from the server surfaces as a SoapException and a transport failure as a
            // WebException, so no bool is returned in those cases. The eight values must stay in
            // signature order because they are serialized by position.
            object[] results = this.Invoke("ConnectionDisconnect", new object[] {
                        bTerminateOnly,
                        ConnectionID,
                        Disconnectdate,
                        ClawbackReasonID,
                        ClawbackComment,
                        UpdatedEmployeeID,
                        UpdatedDate,
                        strDealerCode});
            // results[0] holds the decoded return element. Unboxing to bool throws if it is null.
            // For example, a response whose return element reads true yields true here.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, which then comes back as UserState in
        /// ConnectionDisconnectCompleted.
        /// </summary>
        public void ConnectionDisconnectAsync(bool bTerminateOnly, int ConnectionID, System.DateTime Disconnectdate, int ClawbackReasonID, string ClawbackComment, int UpdatedEmployeeID, System.DateTime UpdatedDate, string strDealerCode) {
            this.ConnectionDisconnectAsync(bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionDisconnect; the bool result reaches handlers of
        /// ConnectionDisconnectCompleted instead of being returned.
        /// </summary>
        public void ConnectionDisconnectAsync(bool bTerminateOnly, int ConnectionID, System.DateTime Disconnectdate, int ClawbackReasonID, string ClawbackComment, int UpdatedEmployeeID, System.DateTime UpdatedDate, string strDealerCode, object userState) {
            // Lazily creates the shared completion delegate once, so repeated calls don't allocate
            // a new one each time.
            if ((this.ConnectionDisconnectOperationCompleted == null)) {
                this.ConnectionDisconnectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDisconnectOperationCompleted);
            }
            // Sends the same eight values in the same order as the synchronous call. userState
            // travels alongside the request, not inside it, and is never sent to the server.
            this.InvokeAsync("ConnectionDisconnect", new object[] {
                        bTerminateOnly,
                        ConnectionID,
                        Disconnectdate,
                        ClawbackReasonID,
                        ClawbackComment,
                        UpdatedEmployeeID,
                        UpdatedDate,
                        strDealerCode}, this.ConnectionDisconnectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionDisconnectAsync, invoked through the posted
        /// SendOrPostCallback.
        /// </summary>
        private void OnConnectionDisconnectOperationCompleted(object arg) {
            if ((this.ConnectionDisconnectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion in ConnectionDisconnectCompletedEventArgs so
                // subscribers see the typed outcome. The sender is this proxy instance.
                this.ConnectionDisconnectCompleted(this, new ConnectionDisconnectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike ConnectionViewList and ConnectionViewSearch, this operation carries no SoapHeader
        /// attribute, so the cCalritroAuthenticationValue header is not attached to its request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DisconnectConnectionComponent", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DisconnectConnectionComponent(int ReturnOrderID, int ConnectionID, int UpdatedEmployeeID, string strDealerCode) {
            // Four values are sent in signature order: ReturnOrderID, ConnectionID,
            // UpdatedEmployeeID, strDealerCode.
            object[] results = this.Invoke("DisconnectConnectionComponent", new object[] {
                        ReturnOrderID,
                        ConnectionID,
                        UpdatedEmployeeID,
                        strDealerCode});
            // The bool comes straight from the response. A null there would make this unboxing
            // throw instead of returning false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void DisconnectConnectionComponentAsync(int ReturnOrderID, int ConnectionID, int UpdatedEmployeeID, string strDealerCode) {
            this.DisconnectConnectionComponentAsync(ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts DisconnectConnectionComponent in the background; the bool result arrives via
        /// DisconnectConnectionComponentCompleted.
        /// </summary>
        public void DisconnectConnectionComponentAsync(int ReturnOrderID, int ConnectionID, int UpdatedEmployeeID, string strDealerCode, object userState) {
            // The delegate field stays null until the first async call on this instance, then is
            // reused.
            if ((this.DisconnectConnectionComponentOperationCompleted == null)) {
                this.DisconnectConnectionComponentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDisconnectConnectionComponentOperationCompleted);
            }
            // The argument order must match the synchronous method, because the operation's
            // description is taken from that method by name.
            this.InvokeAsync("DisconnectConnectionComponent", new object[] {
                        ReturnOrderID,
                        ConnectionID,
                        UpdatedEmployeeID,
                        strDealerCode}, this.DisconnectConnectionComponentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DisconnectConnectionComponentAsync.
        /// </summary>
        private void OnDisconnectConnectionComponentOperationCompleted(object arg) {
            if ((this.DisconnectConnectionComponentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the same Results array, error, cancel flag and user state
                // that InvokeAsync produced.
                this.DisconnectConnectionComponentCompleted(this, new DisconnectConnectionComponentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same Literal, Wrapped, document-style settings as the other operations; only the action
        /// string differs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDateChange", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ConnectionDateChange(int ConnectionID, System.DateTime Activateddate, System.DateTime RenewalDate, string strDealerCode) {
            // Both dates are serialized by XmlSerializer as xs:dateTime values inside the request
            // element.
            object[] results = this.Invoke("ConnectionDateChange", new object[] {
                        ConnectionID,
                        Activateddate,
                        RenewalDate,
                        strDealerCode});
            // Returns the server's bool. A fault throws before this line is reached.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionDateChangeAsync(int ConnectionID, System.DateTime Activateddate, System.DateTime RenewalDate, string strDealerCode) {
            this.ConnectionDateChangeAsync(ConnectionID, Activateddate, RenewalDate, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionDateChange; the result is read from
        /// ConnectionDateChangeCompleted.
        /// </summary>
        public void ConnectionDateChangeAsync(int ConnectionID, System.DateTime Activateddate, System.DateTime RenewalDate, string strDealerCode, object userState) {
            // Created once per instance and shared by every later ConnectionDateChangeAsync call.
            if ((this.ConnectionDateChangeOperationCompleted == null)) {
                this.ConnectionDateChangeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDateChangeOperationCompleted);
            }
            // Sends the values in the same order as the synchronous call.
            this.InvokeAsync("ConnectionDateChange", new object[] {
                        ConnectionID,
                        Activateddate,
                        RenewalDate,
                        strDealerCode}, this.ConnectionDateChangeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionDateChangeAsync.
        /// </summary>
        private void OnConnectionDateChangeOperationCompleted(object arg) {
            if ((this.ConnectionDateChangeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionDateChangeCompleted on the context captured when the call
                // started.
                this.ConnectionDateChangeCompleted(this, new ConnectionDateChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SoapHeader attribute on the following line makes the proxy read the member named
        /// cCalritroAuthenticationValue on this instance at call time and send it as a SOAP header.
        /// That member must therefore be set before calling for the header to carry a value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet ConnectionViewList(int iConnectionID, bool bUseDealerPriceAsCost, string strDealerCode) {
            // The flag bUseDealerPriceAsCost is sent between the connection ID and the dealer
            // code, matching the signature order.
            object[] results = this.Invoke("ConnectionViewList", new object[] {
                        iConnectionID,
                        bUseDealerPriceAsCost,
                        strDealerCode});
            // The DataSet is rebuilt from the XML in the response. A null result passes through
            // this reference cast unchanged rather than throwing.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionViewListAsync(int iConnectionID, bool bUseDealerPriceAsCost, string strDealerCode) {
            this.ConnectionViewListAsync(iConnectionID, bUseDealerPriceAsCost, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ConnectionViewList. The SoapHeader attribute belongs to the synchronous
        /// method, and the description taken from it by name is used here too.
        /// </summary>
        public void ConnectionViewListAsync(int iConnectionID, bool bUseDealerPriceAsCost, string strDealerCode, object userState) {
            // Lazily created completion delegate, reused for every later call on this instance.
            if ((this.ConnectionViewListOperationCompleted == null)) {
                this.ConnectionViewListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionViewListOperationCompleted);
            }
            // Same three values, same order.
            this.InvokeAsync("ConnectionViewList", new object[] {
                        iConnectionID,
                        bUseDealerPriceAsCost,
                        strDealerCode}, this.ConnectionViewListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionViewListAsync.
        /// </summary>
        private void OnConnectionViewListOperationCompleted(object arg) {
            if ((this.ConnectionViewListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers get the DataSet through the typed ConnectionViewListCompletedEventArgs
                // built from Results.
                this.ConnectionViewListCompleted(this, new ConnectionViewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Attribute order has no effect. This operation also sends the
        /// cCalritroAuthenticationValue member as a SOAP header.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionViewSearch(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, string DealerCode) {
            // All seventeen values are sent on every call. The int, bool and DateTime filters
            // can't be left out, so a caller who wants no filtering on one of them must pass
            // whatever value the service treats that way.
            object[] results = this.Invoke("ConnectionViewSearch", new object[] {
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
                        sDealerName,
                        sCustomerName,
                        sPostCode,
                        DealerCode});
            // Returns the deserialized DataSet, or null if the response carried none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all seventeen filters with a null userState.
        /// </summary>
        public void ConnectionViewSearchAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, string DealerCode) {
            this.ConnectionViewSearchAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionViewSearch; the DataSet arrives via
        /// ConnectionViewSearchCompleted.
        /// </summary>
        public void ConnectionViewSearchAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, string DealerCode, object userState) {
            // One delegate per proxy instance, created on first use.
            if ((this.ConnectionViewSearchOperationCompleted == null)) {
                this.ConnectionViewSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionViewSearchOperationCompleted);
            }
            // Keeps the exact order of the synchronous signature, from ServiceProviderID through
            // DealerCode.
            this.InvokeAsync("ConnectionViewSearch", new object[] {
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
                        sDealerName,
                        sCustomerName,
                        sPostCode,
                        DealerCode}, this.ConnectionViewSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionViewSearchAsync.
        /// </summary>
        private void OnConnectionViewSearchOperationCompleted(object arg) {
            if ((this.ConnectionViewSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the outcome to subscribers as ConnectionViewSearchCompletedEventArgs.
                this.ConnectionViewSearchCompleted(this, new ConnectionViewSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// No SoapHeader attribute here, so only the two body parameters are sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewHistory", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionViewHistory(int iConnectionID, string strDealerCode) {
            // Sends the connection ID and dealer code in that order.
            object[] results = this.Invoke("ConnectionViewHistory", new object[] {
                        iConnectionID,
                        strDealerCode});
            // Returns the DataSet from the response, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionViewHistoryAsync(int iConnectionID, string strDealerCode) {
            this.ConnectionViewHistoryAsync(iConnectionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ConnectionViewHistory.
        /// </summary>
        public void ConnectionViewHistoryAsync(int iConnectionID, string strDealerCode, object userState) {
            // Created once per instance and reused afterwards.
            if ((this.ConnectionViewHistoryOperationCompleted == null)) {
                this.ConnectionViewHistoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionViewHistoryOperationCompleted);
            }
            // Same two values, same order as the synchronous call.
            this.InvokeAsync("ConnectionViewHistory", new object[] {
                        iConnectionID,
                        strDealerCode}, this.ConnectionViewHistoryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionViewHistoryAsync.
        /// </summary>
        private void OnConnectionViewHistoryOperationCompleted(object arg) {
            if ((this.ConnectionViewHistoryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionViewHistoryCompleted with the typed args.
                this.ConnectionViewHistoryCompleted(this, new ConnectionViewHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The dealer code is the only input to this operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionExportLoadLookups", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionExportLoadLookups(string strDealerCode) {
            // A one-element array still has to be passed, because Invoke always takes the
            // parameters as an array.
            object[] results = this.Invoke("ConnectionExportLoadLookups", new object[] {
                        strDealerCode});
            // Returns the lookup DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionExportLoadLookupsAsync(string strDealerCode) {
            this.ConnectionExportLoadLookupsAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionExportLoadLookups.
        /// </summary>
        public void ConnectionExportLoadLookupsAsync(string strDealerCode, object userState) {
            // The delegate is built on first use and shared thereafter.
            if ((this.ConnectionExportLoadLookupsOperationCompleted == null)) {
                this.ConnectionExportLoadLookupsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionExportLoadLookupsOperationCompleted);
            }
            // Single argument, as in the synchronous call.
            this.InvokeAsync("ConnectionExportLoadLookups", new object[] {
                        strDealerCode}, this.ConnectionExportLoadLookupsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionExportLoadLookupsAsync.
        /// </summary>
        private void OnConnectionExportLoadLookupsOperationCompleted(object arg) {
            if ((this.ConnectionExportLoadLookupsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionExportLoadLookupsCompleted with the typed args.
                this.ConnectionExportLoadLookupsCompleted(this, new ConnectionExportLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document/literal wrapped call taking six parameters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDetailsForExporting", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDetailsForExporting(int NetworkID, int iServiceProviderID, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode) {
            // The order is NetworkID, iServiceProviderID, the two dates, iExportingStatusID, then
            // the dealer code; swapping two ints of the same type would still compile but send the
            // wrong values.
            object[] results = this.Invoke("ConnectionDetailsForExporting", new object[] {
                        NetworkID,
                        iServiceProviderID,
                        dDateFrom,
                        dDateTo,
                        iExportingStatusID,
                        strDealerCode});
            // Returns the DataSet produced by the server, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionDetailsForExportingAsync(int NetworkID, int iServiceProviderID, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode) {
            this.ConnectionDetailsForExportingAsync(NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ConnectionDetailsForExporting.
        /// </summary>
        public void ConnectionDetailsForExportingAsync(int NetworkID, int iServiceProviderID, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode, object userState) {
            // Lazily created, per-instance completion delegate.
            if ((this.ConnectionDetailsForExportingOperationCompleted == null)) {
                this.ConnectionDetailsForExportingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDetailsForExportingOperationCompleted);
            }
            // Same six values in the same order.
            this.InvokeAsync("ConnectionDetailsForExporting", new object[] {
                        NetworkID,
                        iServiceProviderID,
                        dDateFrom,
                        dDateTo,
                        iExportingStatusID,
                        strDealerCode}, this.ConnectionDetailsForExportingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionDetailsForExportingAsync.
        /// </summary>
        private void OnConnectionDetailsForExportingOperationCompleted(object arg) {
            if ((this.ConnectionDetailsForExportingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionDetailsForExportingCompleted with the typed args.
                this.ConnectionDetailsForExportingCompleted(this, new ConnectionDetailsForExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action string is split across two lines with +. Both parts are constants, so the
        /// compiler joins them and the attribute receives the full, unbroken action name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentDetailsForExportin" +
            "g", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionComponentDetailsForExporting(int iSupplierID, string ConnectionIDList, string strDealerCode) {
            // ConnectionIDList is one string, so any set of IDs must be joined by the caller into
            // the form the service expects before this call.
            object[] results = this.Invoke("ConnectionComponentDetailsForExporting", new object[] {
                        iSupplierID,
                        ConnectionIDList,
                        strDealerCode});
            // Returns the DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionComponentDetailsForExportingAsync(int iSupplierID, string ConnectionIDList, string strDealerCode) {
            this.ConnectionComponentDetailsForExportingAsync(iSupplierID, ConnectionIDList, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionComponentDetailsForExporting.
        /// </summary>
        public void ConnectionComponentDetailsForExportingAsync(int iSupplierID, string ConnectionIDList, string strDealerCode, object userState) {
            // Created on first use and reused for the lifetime of this proxy instance.
            if ((this.ConnectionComponentDetailsForExportingOperationCompleted == null)) {
                this.ConnectionComponentDetailsForExportingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionComponentDetailsForExportingOperationCompleted);
            }
            // Same three values, same order.
            this.InvokeAsync("ConnectionComponentDetailsForExporting", new object[] {
                        iSupplierID,
                        ConnectionIDList,
                        strDealerCode}, this.ConnectionComponentDetailsForExportingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionComponentDetailsForExportingAsync.
        /// </summary>
        private void OnConnectionComponentDetailsForExportingOperationCompleted(object arg) {
            if ((this.ConnectionComponentDetailsForExportingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionComponentDetailsForExportingCompleted with the typed args.
                this.ConnectionComponentDetailsForExportingCompleted(this, new ConnectionComponentDetailsForExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A one-way-looking call that still waits for the response, since the operation is an
        /// ordinary request/response exchange with no return value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionUpdateExportedFlag", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void ConnectionUpdateExportedFlag(System.Data.DataSet ds, string strDealerCode) {
            // The array returned by Invoke is ignored because there is no return value. A server
            // fault or transport failure still throws here.
            this.Invoke("ConnectionUpdateExportedFlag", new object[] {
                        ds,
                        strDealerCode});
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionUpdateExportedFlagAsync(System.Data.DataSet ds, string strDealerCode) {
            this.ConnectionUpdateExportedFlagAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ConnectionUpdateExportedFlag.
        /// </summary>
        public void ConnectionUpdateExportedFlagAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // Built once per instance, then reused.
            if ((this.ConnectionUpdateExportedFlagOperationCompleted == null)) {
                this.ConnectionUpdateExportedFlagOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionUpdateExportedFlagOperationCompleted);
            }
            // The DataSet is serialized into the request body together with the dealer code.
            this.InvokeAsync("ConnectionUpdateExportedFlag", new object[] {
                        ds,
                        strDealerCode}, this.ConnectionUpdateExportedFlagOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionUpdateExportedFlagAsync.
        /// </summary>
        private void OnConnectionUpdateExportedFlagOperationCompleted(object arg) {
            if ((this.ConnectionUpdateExportedFlagCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Plain AsyncCompletedEventArgs is used because there is no result to carry.
                // Handlers learn of failure only through Error and of cancellation through
                // Cancelled.
                this.ConnectionUpdateExportedFlagCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// sUserName and sPassword travel as ordinary body elements of this request, not as a SOAP
        /// header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDetailsForDirectExporting", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDetailsForDirectExporting(int NetworkID, string sUserName, string sPassword, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode, int iFilterTables) {
            // Eight values are sent, and iFilterTables comes after the dealer code, unlike most
            // operations here where the dealer code is last.
            object[] results = this.Invoke("ConnectionDetailsForDirectExporting", new object[] {
                        NetworkID,
                        sUserName,
                        sPassword,
                        dDateFrom,
                        dDateTo,
                        iExportingStatusID,
                        strDealerCode,
                        iFilterTables});
            // Returns the DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionDetailsForDirectExportingAsync(int NetworkID, string sUserName, string sPassword, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode, int iFilterTables) {
            this.ConnectionDetailsForDirectExportingAsync(NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables, null);
        }
        
        /// <summary>
        /// Non-blocking form of ConnectionDetailsForDirectExporting.
        /// </summary>
        public void ConnectionDetailsForDirectExportingAsync(int NetworkID, string sUserName, string sPassword, System.DateTime dDateFrom, System.DateTime dDateTo, int iExportingStatusID, string strDealerCode, int iFilterTables, object userState) {
            // Lazily created, per-instance completion delegate.
            if ((this.ConnectionDetailsForDirectExportingOperationCompleted == null)) {
                this.ConnectionDetailsForDirectExportingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDetailsForDirectExportingOperationCompleted);
            }
            // Same eight values, with iFilterTables last as in the synchronous signature.
            this.InvokeAsync("ConnectionDetailsForDirectExporting", new object[] {
                        NetworkID,
                        sUserName,
                        sPassword,
                        dDateFrom,
                        dDateTo,
                        iExportingStatusID,
                        strDealerCode,
                        iFilterTables}, this.ConnectionDetailsForDirectExportingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ConnectionDetailsForDirectExportingAsync.
        /// </summary>
        private void OnConnectionDetailsForDirectExportingOperationCompleted(object arg) {
            if ((this.ConnectionDetailsForDirectExportingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionDetailsForDirectExportingCompleted with the typed args.
                this.ConnectionDetailsForDirectExportingCompleted(this, new ConnectionDetailsForDirectExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return element is deserialized as an int, matching the declared return type.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchGetAvailableQty", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaleDespatchGetAvailableQty(int SaleOrderDetailID, string strDealerCode) {
            // Sends the sale order detail ID and the dealer code, in that order.
            object[] results = this.Invoke("SaleDespatchGetAvailableQty", new object[] {
                        SaleOrderDetailID,
                        strDealerCode});
            // Unboxes the result; a null here would throw instead of yielding 0.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaleDespatchGetAvailableQtyAsync(int SaleOrderDetailID, string strDealerCode) {
            this.SaleDespatchGetAvailableQtyAsync(SaleOrderDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of SaleDespatchGetAvailableQty; the int arrives via the completed event.
        /// </summary>
        public void SaleDespatchGetAvailableQtyAsync(int SaleOrderDetailID, string strDealerCode, object userState) {
            // Created once per instance and reused afterwards.
            if ((this.SaleDespatchGetAvailableQtyOperationCompleted == null)) {
                this.SaleDespatchGetAvailableQtyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchGetAvailableQtyOperationCompleted);
            }
            // Same two values, same order.
            this.InvokeAsync("SaleDespatchGetAvailableQty", new object[] {
                        SaleOrderDetailID,
                        strDealerCode}, this.SaleDespatchGetAvailableQtyOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SaleDespatchGetAvailableQtyAsync.
        /// </summary>
        private void OnSaleDespatchGetAvailableQtyOperationCompleted(object arg) {
            if ((this.SaleDespatchGetAvailableQtyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleDespatchGetAvailableQtyCompleted with the typed args.
                this.SaleDespatchGetAvailableQtyCompleted(this, new SaleDespatchGetAvailableQtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a string from the server rather than a bool, so callers interpret the text
        /// themselves.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LockSaleOrderForDespatch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string LockSaleOrderForDespatch(int SaleOrderID, int EmployeeID, bool IsLockOrReleale, string Description, string strDealerCode) {
            // IsLockOrReleale is sent as a plain bool in third position, between EmployeeID and
            // Description.
            object[] results = this.Invoke("LockSaleOrderForDespatch", new object[] {
                        SaleOrderID,
                        EmployeeID,
                        IsLockOrReleale,
                        Description,
                        strDealerCode});
            // The reference cast passes a null string through unchanged.
            return ((string)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void LockSaleOrderForDespatchAsync(int SaleOrderID, int EmployeeID, bool IsLockOrReleale, string Description, string strDealerCode) {
            this.LockSaleOrderForDespatchAsync(SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of LockSaleOrderForDespatch.
        /// </summary>
        public void LockSaleOrderForDespatchAsync(int SaleOrderID, int EmployeeID, bool IsLockOrReleale, string Description, string strDealerCode, object userState) {
            // Lazily created, per-instance completion delegate.
            if ((this.LockSaleOrderForDespatchOperationCompleted == null)) {
                this.LockSaleOrderForDespatchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLockSaleOrderForDespatchOperationCompleted);
            }
            // Same five values, same order.
            this.InvokeAsync("LockSaleOrderForDespatch", new object[] {
                        SaleOrderID,
                        EmployeeID,
                        IsLockOrReleale,
                        Description,
                        strDealerCode}, this.LockSaleOrderForDespatchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for LockSaleOrderForDespatchAsync.
        /// </summary>
        private void OnLockSaleOrderForDespatchOperationCompleted(object arg) {
            if ((this.LockSaleOrderForDespatchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises LockSaleOrderForDespatchCompleted with the typed args.
                this.LockSaleOrderForDespatchCompleted(this, new LockSaleOrderForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Document/literal wrapped search taking a date range and the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CouriorTrackingNumbrsExportSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CouriorTrackingNumbrsExportSearch(System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            // Both DateTime values are always sent, so the range can't be left open from this
            // side.
            object[] results = this.Invoke("CouriorTrackingNumbrsExportSearch", new object[] {
                        DateFrom,
                        DateTo,
                        strDealerCode});
            // Returns the DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void CouriorTrackingNumbrsExportSearchAsync(System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode) {
            this.CouriorTrackingNumbrsExportSearchAsync(DateFrom, DateTo, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of CouriorTrackingNumbrsExportSearch.
        /// </summary>
        public void CouriorTrackingNumbrsExportSearchAsync(System.DateTime DateFrom, System.DateTime DateTo, string strDealerCode, object userState) {
            // The delegate is created on first use and bound to
            // OnCouriorTrackingNumbrsExportSearchOperationCompleted.
            if ((this.CouriorTrackingNumbrsExportSearchOperationCompleted == null)) {
                this.CouriorTrackingNumbrsExportSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCouriorTrackingNumbrsExportSearchOperationCompleted);
            }
            // Same three values in the same order. The request runs in the background and
            // completion is posted through the captured synchronization context.
            this.InvokeAsync("CouriorTrackingNumbrsExportSearch", new object[] {
                        DateFrom,
                        DateTo,
                        strDealerCode}, this.CouriorTrackingNumbrsExportSearchOperationCompleted, userState);
        }
    }
}
