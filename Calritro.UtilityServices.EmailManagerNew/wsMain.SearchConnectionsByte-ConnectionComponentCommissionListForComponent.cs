/*
 * Client-side SOAP calls to ten operations of the wsMain service, as part of a partial class built
 * on SoapHttpClientProtocol. Each operation has a blocking method that packs its arguments into an
 * object array in signature order and calls Invoke, which sends a document/literal wrapped request
 * and returns the response values; element 0 is cast to a byte array or a DataSet. Each operation
 * also has two Async overloads: the shorter passes a null userState to the longer, which lazily
 * creates that operation's SendOrPostCallback field and hands it to InvokeAsync. When the call
 * ends, the matching On...OperationCompleted method wraps the outcome in typed event args and
 * raises the ...Completed event if anyone subscribed. The first eight operations carry the SOAP
 * header held in the member named cCalritroAuthenticationValue; the two commission-list operations
 * do not.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// One callback delegate per operation, created on the first asynchronous call and reused
        /// by every later one; InvokeAsync posts the completion through it to the matching
        /// On...OperationCompleted method. This field serves SearchConnectionsByte.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchConnectionsByteOperationCompleted;
        /// <summary>
        /// Completion callback for ProofPendingConnectionSearchForManagerAsync, filled on first
        /// use.
        /// </summary>
        private System.Threading.SendOrPostCallback ProofPendingConnectionSearchForManagerOperationCompleted;
        /// <summary>
        /// Completion callback for PACNumberPendingConnectionSearchForManagerAsync, filled on first
        /// use.
        /// </summary>
        private System.Threading.SendOrPostCallback PACNumberPendingConnectionSearchForManagerOperationCompleted;
        /// <summary>
        /// Completion callback for CreditCheckPendingConnectionSearchForManagerAsync, filled on
        /// first use.
        /// </summary>
        private System.Threading.SendOrPostCallback CreditCheckPendingConnectionSearchForManagerOperationCompleted;
        /// <summary>
        /// Completion callback for ConnectionPendingConnectionSearchForManagerAsync, filled on
        /// first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ConnectionPendingConnectionSearchForManagerOperationCompleted;
        /// <summary>
        /// Completion callback for SearchConnectionsAsync, filled on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback SearchConnectionsOperationCompleted;

        /// <summary>
        /// Completion callback for DealerConnectionSearchWithEmployeeAsync, filled on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerConnectionSearchWithEmployeeOperationCompleted;

        /// <summary>
        /// Completion callback for DealerConnectionSearchAsync, filled on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerConnectionSearchOperationCompleted;

        /// <summary>
        /// Completion callback for ConnectionComponentCommissionListAsync, filled on first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ConnectionComponentCommissionListOperationCompleted;

        /// <summary>
        /// Completion callback for ConnectionComponentCommissionListForComponentAsync, filled on
        /// first use.
        /// </summary>
        private System.Threading.SendOrPostCallback ConnectionComponentCommissionListForComponentOperationCompleted;










        
        /// <summary>
        /// The SoapHeader attribute names the proxy member whose value is serialized as a SOAP
        /// header on this request. The SoapDocumentMethod attribute sets the SOAPAction, the
        /// request and response namespaces, literal use and wrapped parameters, so the body is one
        /// element named after the operation with the sixteen arguments as child elements in order.
        /// The return attribute reads the result element as base64 text and decodes it into a byte
        /// array.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SearchConnectionsByte(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode) {
            // Invoke looks up this method's metadata by the name given as its first argument, so
            // that string must equal the C# method name. The array must list the arguments in the
            // exact order of the signature, because they are mapped to parameters by position, not
            // by name. The call blocks until the response arrives, and a SOAP fault comes back as
            // a thrown SoapException.
            object[] results = this.Invoke("SearchConnectionsByte", new object[] {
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
                        DealerCode});
            // Invoke returns the return value first, followed by any out values; a null result
            // casts to null rather than throwing, so callers must allow for a null array.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Shorter overload that passes null as userState, so completions of overlapping calls
        /// started this way cannot be told apart by UserState in the event args.
        /// </summary>
        public void SearchConnectionsByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode) {
            this.SearchConnectionsByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, null);
        }
        
        /// <summary>
        /// Returns at once; the request runs in the background and its result reaches the caller
        /// only through the SearchConnectionsByteCompleted event. userState travels unchanged into
        /// the event args, so a caller can match a completion to its call or cancel it with
        /// CancelAsync.
        /// </summary>
        public void SearchConnectionsByteAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string DealerCode, object userState) {
            // The delegate is built only on the first asynchronous call and kept in the field, so
            // all later calls for this operation reuse the same instance.
            if ((this.SearchConnectionsByteOperationCompleted == null)) {
                this.SearchConnectionsByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchConnectionsByteOperationCompleted);
            }
            // Same operation name and argument order as the blocking method. InvokeAsync captures
            // the caller's synchronization context, so the callback below runs on the thread that
            // started the call when one exists, such as a UI thread.
            this.InvokeAsync("SearchConnectionsByte", new object[] {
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
                        DealerCode}, this.SearchConnectionsByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled; arg
        /// is the InvokeCompletedEventArgs that InvokeAsync built.
        /// </summary>
        private void OnSearchConnectionsByteOperationCompleted(object arg) {
            // With no subscriber the outcome, including any error, is dropped and nothing is
            // thrown.
            if ((this.SearchConnectionsByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on into the typed args. A
                // failure arrives in Error instead of being thrown here, so handlers must check
                // Error and Cancelled before reading the result.
                this.SearchConnectionsByteCompleted(this, new SearchConnectionsByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Eight string and int arguments, with the same header member and base64 byte-array result
        /// as SearchConnectionsByte. The SOAPAction literal is split over two lines with +, which
        /// still forms one constant string.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofPendingConnectionSearchForMana" +
            "ger", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ProofPendingConnectionSearchForManager(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode) {
            // Order here is connection reference, phone number, status, site, dealer name,
            // logged-in employee, sale order reference, dealer code; it must match both the
            // signature and the wrapped element order the service expects.
            object[] results = this.Invoke("ProofPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode});
            // The decoded bytes are returned as they are; no parsing happens on this side, and a
            // null result gives null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null userState.
        /// </summary>
        public void ProofPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode) {
            this.ProofPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the outcome comes only through
        /// ProofPendingConnectionSearchForManagerCompleted.
        /// </summary>
        public void ProofPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, object userState) {
            // First asynchronous call for this operation creates the shared callback; later calls
            // reuse it.
            if ((this.ProofPendingConnectionSearchForManagerOperationCompleted == null)) {
                this.ProofPendingConnectionSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofPendingConnectionSearchForManagerOperationCompleted);
            }
            // Argument order must stay identical to the blocking form, since both map to the same
            // operation by position.
            this.InvokeAsync("ProofPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode}, this.ProofPendingConnectionSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler posted back through the captured context for this operation.
        /// </summary>
        private void OnProofPendingConnectionSearchForManagerOperationCompleted(object arg) {
            if ((this.ProofPendingConnectionSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Errors and cancellation reach subscribers only through these args, never as an
                // exception from this method.
                this.ProofPendingConnectionSearchForManagerCompleted(this, new ProofPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same eight-parameter shape as ProofPendingConnectionSearchForManager, but a separate
        /// operation and SOAPAction; only the name string passed to Invoke decides which server
        /// operation runs.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PACNumberPendingConnectionSearchFor" +
            "Manager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] PACNumberPendingConnectionSearchForManager(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode) {
            // Positional packing; swapping two string arguments of the same type here would
            // compile but send values under the wrong element names.
            object[] results = this.Invoke("PACNumberPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode});
            // Element 0 is the base64-decoded result; a null result gives null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Delegates with userState null.
        /// </summary>
        public void PACNumberPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode) {
            this.PACNumberPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, null);
        }
        
        /// <summary>
        /// Returns immediately; subscribe to PACNumberPendingConnectionSearchForManagerCompleted
        /// before calling, or the outcome is lost.
        /// </summary>
        public void PACNumberPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, object userState) {
            // Lazily binds the callback field to
            // OnPACNumberPendingConnectionSearchForManagerOperationCompleted.
            if ((this.PACNumberPendingConnectionSearchForManagerOperationCompleted == null)) {
                this.PACNumberPendingConnectionSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPACNumberPendingConnectionSearchForManagerOperationCompleted);
            }
            // Sends the eight arguments in the same order as the blocking method.
            this.InvokeAsync("PACNumberPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode}, this.PACNumberPendingConnectionSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called once per finished asynchronous request for this operation.
        /// </summary>
        private void OnPACNumberPendingConnectionSearchForManagerOperationCompleted(object arg) {
            // Without subscribers the result is discarded.
            if ((this.PACNumberPendingConnectionSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the base-class outcome in the operation's typed args before raising the
                // event.
                this.PACNumberPendingConnectionSearchForManagerCompleted(this, new PACNumberPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Nine parameters: the eight of the two previous searches followed by NetworkStatus, which
        /// must stay last in both the signature and the array.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckPendingConnectionSearchFo" +
            "rManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CreditCheckPendingConnectionSearchForManager(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus) {
            // NetworkStatus is the ninth and final element of the wrapped request.
            object[] results = this.Invoke("CreditCheckPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode,
                        NetworkStatus});
            // Returns the decoded byte array, or null for a null result.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Passes every argument through, adding null as userState.
        /// </summary>
        public void CreditCheckPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus) {
            this.CreditCheckPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through
        /// CreditCheckPendingConnectionSearchForManagerCompleted.
        /// </summary>
        public void CreditCheckPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus, object userState) {
            if ((this.CreditCheckPendingConnectionSearchForManagerOperationCompleted == null)) {
                this.CreditCheckPendingConnectionSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCreditCheckPendingConnectionSearchForManagerOperationCompleted);
            }
            // Same nine-argument order as the blocking call, ending with NetworkStatus.
            this.InvokeAsync("CreditCheckPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode,
                        NetworkStatus}, this.CreditCheckPendingConnectionSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished CreditCheckPendingConnectionSearchForManager calls.
        /// </summary>
        private void OnCreditCheckPendingConnectionSearchForManagerOperationCompleted(object arg) {
            if ((this.CreditCheckPendingConnectionSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Any exception from the request is carried in Error rather than raised here.
                this.CreditCheckPendingConnectionSearchForManagerCompleted(this, new CreditCheckPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same nine-parameter shape and header as CreditCheckPendingConnectionSearchForManager,
        /// under its own operation name and SOAPAction.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionPendingConnectionSearchFor" +
            "Manager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ConnectionPendingConnectionSearchForManager(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus) {
            // Operation name string must match this method's name for Invoke to find the SOAP
            // metadata above.
            object[] results = this.Invoke("ConnectionPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode,
                        NetworkStatus});
            // Decoded byte array from the response element; null if the result was null.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ConnectionPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus) {
            this.ConnectionPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus, null);
        }
        
        /// <summary>
        /// Non-blocking form reporting through
        /// ConnectionPendingConnectionSearchForManagerCompleted.
        /// </summary>
        public void ConnectionPendingConnectionSearchForManagerAsync(string sConnectionReference, string sPhoneNumber, int iConnectionStatusID, int iSiteiD, string sDealerName, int iLogedInEmployeeID, string sSaleOrderRef, string DealerCode, int NetworkStatus, object userState) {
            if ((this.ConnectionPendingConnectionSearchForManagerOperationCompleted == null)) {
                this.ConnectionPendingConnectionSearchForManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionPendingConnectionSearchForManagerOperationCompleted);
            }
            // Nine arguments in signature order, NetworkStatus last.
            this.InvokeAsync("ConnectionPendingConnectionSearchForManager", new object[] {
                        sConnectionReference,
                        sPhoneNumber,
                        iConnectionStatusID,
                        iSiteiD,
                        sDealerName,
                        iLogedInEmployeeID,
                        sSaleOrderRef,
                        DealerCode,
                        NetworkStatus}, this.ConnectionPendingConnectionSearchForManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished ConnectionPendingConnectionSearchForManager calls.
        /// </summary>
        private void OnConnectionPendingConnectionSearchForManagerOperationCompleted(object arg) {
            if ((this.ConnectionPendingConnectionSearchForManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Typed args receive the raw results array; element 0 holds the byte array on
                // success.
                this.ConnectionPendingConnectionSearchForManagerCompleted(this, new ConnectionPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// No return attribute here, so the result element is read as a DataSet, schema and data,
        /// rather than as base64 bytes. Eighteen parameters: the first fifteen match
        /// SearchConnectionsByte in the same order, then SalePersonDealerManagerIDs, DealerCode and
        /// bShowAll.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnections", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchConnections(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll) {
            // DealerCode is the seventeenth element here, not the sixteenth as in
            // SearchConnectionsByte, because SalePersonDealerManagerIDs comes before it.
            object[] results = this.Invoke("SearchConnections", new object[] {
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
                        SalePersonDealerManagerIDs,
                        DealerCode,
                        bShowAll});
            // The cast yields the deserialized DataSet, or null for a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void SearchConnectionsAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll) {
            this.SearchConnectionsAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, SalePersonDealerManagerIDs, DealerCode, bShowAll, null);
        }
        
        /// <summary>
        /// Non-blocking form; the DataSet arrives through SearchConnectionsCompleted.
        /// </summary>
        public void SearchConnectionsAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int LogedInEmployeeID, bool bOnlyDespatchedConnection, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll, object userState) {
            // Lazy, one-time creation of the shared callback for this operation.
            if ((this.SearchConnectionsOperationCompleted == null)) {
                this.SearchConnectionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchConnectionsOperationCompleted);
            }
            // Eighteen arguments, same order as the blocking form.
            this.InvokeAsync("SearchConnections", new object[] {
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
                        SalePersonDealerManagerIDs,
                        DealerCode,
                        bShowAll}, this.SearchConnectionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished SearchConnections calls.
        /// </summary>
        private void OnSearchConnectionsOperationCompleted(object arg) {
            if ((this.SearchConnectionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the DataSet from the typed args after checking Error and
                // Cancelled.
                this.SearchConnectionsCompleted(this, new SearchConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Seventeen parameters returning a DataSet. Compared with SearchConnections, DealerID and
        /// strDealerName take the places of ConnectionStatusID and AllConnection, EmployeeID
        /// replaces LogedInEmployeeID, and there is no despatched flag. The empty "" appended to
        /// the SOAPAction does not change the string.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionSearchWithEmployee" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnectionSearchWithEmployee(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll) {
            // Positional order: DealerID sits seventh and strDealerName ninth, between SiteID and
            // sTarrifName.
            object[] results = this.Invoke("DealerConnectionSearchWithEmployee", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        DealerID,
                        SiteID,
                        strDealerName,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        EmployeeID,
                        SalePersonDealerManagerIDs,
                        strDealerCode,
                        bShowAll});
            // Deserialized DataSet, or null for a null result.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void DealerConnectionSearchWithEmployeeAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll) {
            this.DealerConnectionSearchWithEmployeeAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll, null);
        }

        /// <summary>
        /// Non-blocking form; the result arrives through
        /// DealerConnectionSearchWithEmployeeCompleted.
        /// </summary>
        public void DealerConnectionSearchWithEmployeeAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll, object userState) {
            if ((this.DealerConnectionSearchWithEmployeeOperationCompleted == null)) {
                this.DealerConnectionSearchWithEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnectionSearchWithEmployeeOperationCompleted);
            }
            // Seventeen arguments in signature order, ending with strDealerCode and bShowAll.
            this.InvokeAsync("DealerConnectionSearchWithEmployee", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        DealerID,
                        SiteID,
                        strDealerName,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        EmployeeID,
                        SalePersonDealerManagerIDs,
                        strDealerCode,
                        bShowAll}, this.DealerConnectionSearchWithEmployeeOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for finished DealerConnectionSearchWithEmployee calls.
        /// </summary>
        private void OnDealerConnectionSearchWithEmployeeOperationCompleted(object arg) {
            if ((this.DealerConnectionSearchWithEmployeeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the outcome on unchanged; subscribers must check Error before using the
                // DataSet.
                this.DealerConnectionSearchWithEmployeeCompleted(this, new DealerConnectionSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Fifteen parameters: the first thirteen match DealerConnectionSearchWithEmployee, then
        /// bOnlyDespatchedConnection and strDealerCode; there is no employee, manager-list or
        /// show-all argument.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnectionSearch(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, bool bOnlyDespatchedConnection, string strDealerCode) {
            // bOnlyDespatchedConnection is fourteenth and strDealerCode fifteenth; keep this order
            // in step with the signature.
            object[] results = this.Invoke("DealerConnectionSearch", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        DealerID,
                        SiteID,
                        strDealerName,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        bOnlyDespatchedConnection,
                        strDealerCode});
            // Deserialized DataSet, or null for a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void DealerConnectionSearchAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, bool bOnlyDespatchedConnection, string strDealerCode) {
            this.DealerConnectionSearchAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, bOnlyDespatchedConnection, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through DealerConnectionSearchCompleted.
        /// </summary>
        public void DealerConnectionSearchAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string PhoneNumber, string IMEI, int DealerID, int SiteID, string strDealerName, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, bool bOnlyDespatchedConnection, string strDealerCode, object userState) {
            if ((this.DealerConnectionSearchOperationCompleted == null)) {
                this.DealerConnectionSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnectionSearchOperationCompleted);
            }
            // Fifteen arguments in the same order as the blocking call.
            this.InvokeAsync("DealerConnectionSearch", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        PhoneNumber,
                        IMEI,
                        DealerID,
                        SiteID,
                        strDealerName,
                        sTarrifName,
                        sNote,
                        dtDisconnecteDateFrom,
                        dtDisconnectedDateTo,
                        bOnlyDespatchedConnection,
                        strDealerCode}, this.DealerConnectionSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished DealerConnectionSearch calls.
        /// </summary>
        private void OnDealerConnectionSearchOperationCompleted(object arg) {
            if ((this.DealerConnectionSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps results, error, cancel flag and userState for subscribers.
                this.DealerConnectionSearchCompleted(this, new DealerConnectionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Unlike the eight searches above, this method has no SoapHeader attribute, so the
        /// cCalritroAuthenticationValue member is not sent with the request. It takes a connection
        /// id and dealer code and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionComponentCommissionList(int ConnectionID, string DealerCode) {
            // Two positional arguments: ConnectionID first, DealerCode second.
            object[] results = this.Invoke("ConnectionComponentCommissionList", new object[] {
                        ConnectionID,
                        DealerCode});
            // Deserialized DataSet, or null for a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ConnectionComponentCommissionListAsync(int ConnectionID, string DealerCode) {
            this.ConnectionComponentCommissionListAsync(ConnectionID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through
        /// ConnectionComponentCommissionListCompleted, also without the SOAP header.
        /// </summary>
        public void ConnectionComponentCommissionListAsync(int ConnectionID, string DealerCode, object userState) {
            if ((this.ConnectionComponentCommissionListOperationCompleted == null)) {
                this.ConnectionComponentCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionComponentCommissionListOperationCompleted);
            }
            // Same two arguments and order as the blocking call.
            this.InvokeAsync("ConnectionComponentCommissionList", new object[] {
                        ConnectionID,
                        DealerCode}, this.ConnectionComponentCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished ConnectionComponentCommissionList calls.
        /// </summary>
        private void OnConnectionComponentCommissionListOperationCompleted(object arg) {
            if ((this.ConnectionComponentCommissionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The outcome reaches subscribers only through these args; with no subscriber it
                // is dropped.
                this.ConnectionComponentCommissionListCompleted(this, new ConnectionComponentCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Also sent without the SOAP header. It takes a ConnectionComponentID where
        /// ConnectionComponentCommissionList takes a ConnectionID, and both return a DataSet. The
        /// SOAPAction is split across two lines but forms one constant.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentCommissionListForC" +
            "omponent", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionComponentCommissionListForComponent(int ConnectionComponentID, string DealerCode) {
            // ConnectionComponentID first, DealerCode second; the names differ from the sibling
            // method, but the argument order is the same.
            object[] results = this.Invoke("ConnectionComponentCommissionListForComponent", new object[] {
                        ConnectionComponentID,
                        DealerCode});
            // Deserialized DataSet, or null for a null result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null userState overload.
        /// </summary>
        public void ConnectionComponentCommissionListForComponentAsync(int ConnectionComponentID, string DealerCode) {
            this.ConnectionComponentCommissionListForComponentAsync(ConnectionComponentID, DealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through
        /// ConnectionComponentCommissionListForComponentCompleted.
        /// </summary>
        public void ConnectionComponentCommissionListForComponentAsync(int ConnectionComponentID, string DealerCode, object userState) {
            // Lazily binds this operation's callback on first asynchronous use.
            if ((this.ConnectionComponentCommissionListForComponentOperationCompleted == null)) {
                this.ConnectionComponentCommissionListForComponentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionComponentCommissionListForComponentOperationCompleted);
            }
            // Two arguments in signature order.
            this.InvokeAsync("ConnectionComponentCommissionListForComponent", new object[] {
                        ConnectionComponentID,
                        DealerCode}, this.ConnectionComponentCommissionListForComponentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for finished ConnectionComponentCommissionListForComponent calls.
        /// </summary>
        private void OnConnectionComponentCommissionListForComponentOperationCompleted(object arg) {
            if ((this.ConnectionComponentCommissionListForComponentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers get the DataSet, any error, the cancel flag and the caller's
                // userState from these args.
                this.ConnectionComponentCommissionListForComponentCompleted(this, new ConnectionComponentCommissionListForComponentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
