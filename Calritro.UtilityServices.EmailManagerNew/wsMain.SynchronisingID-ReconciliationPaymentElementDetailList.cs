#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisingID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SynchronisingID() {
            // Invoke looks the operation up by this name, serializes the empty argument array into
            // the SOAP body, sends the request and blocks until the reply is parsed. A SOAP fault
            // or transport failure is raised here as an exception, so no value comes back in that
            // case.
            object[] results = this.Invoke("SynchronisingID", new object[0]);
            // Element 0 of the results holds the return value. The unboxing cast throws at runtime
            // if that element is null or is not a boxed int.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SynchronisingIDAsync() {
            // Passes a null userState, so the completion event cannot tell this call apart from
            // other pending calls that were also started with null.
            this.SynchronisingIDAsync(null);
        }
        
        /// <remarks/>
        public void SynchronisingIDAsync(object userState) {
            // The callback delegate is built once per proxy instance and kept in this field, so
            // later async calls reuse the same SendOrPostCallback instead of allocating another.
            if ((this.SynchronisingIDOperationCompleted == null)) {
                // The delegate points at the private handler below, which is the only route by
                // which an async SynchronisingID outcome reaches callers.
                this.SynchronisingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSynchronisingIDOperationCompleted);
            }
            // InvokeAsync returns at once. When the reply, an error or a cancellation arrives, the
            // base class posts the callback through the synchronization context captured when the
            // call started, so in a UI application the handler runs on the starting thread.
            // userState comes back unchanged in the event args and is the key that CancelAsync
            // takes.
            this.InvokeAsync("SynchronisingID", new object[0], this.SynchronisingIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked once for each completed async SynchronisingID call, with arg set to the
        /// InvokeCompletedEventArgs the base class hands to the callback.
        /// </summary>
        private void OnSynchronisingIDOperationCompleted(object arg) {
            // With no subscriber, the result, any error and the cancellation flag are all dropped
            // without notice.
            if ((this.SynchronisingIDCompleted != null)) {
                // The cast matches what the base class passes to a SendOrPostCallback it was given
                // through InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is passed on unread, together with Error, Cancelled and UserState.
                // Subscribers must therefore check Error and Cancelled before they rely on any
                // result value.
                this.SynchronisingIDCompleted(this, new SynchronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ProductSynchronizing(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, ref int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID) {
            // The array order must match the method's parameter order, because the base class maps
            // entries by position to request elements. Swapping two entries of the same type, such
            // as the two DataSets or two strings, would still compile and send values under the
            // wrong names. The ref parameter goes out with its current value as input.
            object[] results = this.Invoke("ProductSynchronizing", new object[] {
                        DSConsideredProduct,
                        DSProductType,
                        EmployeeID,
                        RepositoryURL,
                        FinacialDetailFrom,
                        Latest,
                        RepositoryCode,
                        DealerCode,
                        SynchronizingID,
                        IsSynchronizeWithRRP,
                        iSiteID});
            // Because SynchronizingID is a ref parameter, the reply carries its new value right
            // after the return value, and results[1] is written back to the caller's variable. For
            // example, passing 0 and receiving a return of 5 with SynchronizingID 42 leaves the
            // caller's variable at 42 and returns 5.
            SynchronizingID = ((int)(results[1]));
            // The return value is unboxed only after the ref value has been assigned. If the
            // earlier cast throws, the caller's variable keeps its old value and nothing is
            // returned.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSynchronizingAsync(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID) {
            // Passes a null userState. SynchronizingID is taken by value here, because the async
            // pattern cannot write back to the caller's variable.
            this.ProductSynchronizingAsync(DSConsideredProduct, DSProductType, EmployeeID, RepositoryURL, FinacialDetailFrom, Latest, RepositoryCode, DealerCode, SynchronizingID, IsSynchronizeWithRRP, iSiteID, null);
        }
        
        /// <remarks/>
        public void ProductSynchronizingAsync(System.Data.DataSet DSConsideredProduct, System.Data.DataSet DSProductType, int EmployeeID, string RepositoryURL, System.DateTime FinacialDetailFrom, bool Latest, string RepositoryCode, string DealerCode, int SynchronizingID, bool IsSynchronizeWithRRP, int iSiteID, object userState) {
            // Built on first use only and then shared by every later ProductSynchronizing async
            // call on this instance.
            if ((this.ProductSynchronizingOperationCompleted == null)) {
                this.ProductSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSynchronizingOperationCompleted);
            }
            // SynchronizingID is sent as input only. The server's updated value reaches the caller
            // only through the Results array in the completion event, after the return value at
            // index 0, in the same order Invoke uses.
            this.InvokeAsync("ProductSynchronizing", new object[] {
                        DSConsideredProduct,
                        DSProductType,
                        EmployeeID,
                        RepositoryURL,
                        FinacialDetailFrom,
                        Latest,
                        RepositoryCode,
                        DealerCode,
                        SynchronizingID,
                        IsSynchronizeWithRRP,
                        iSiteID}, this.ProductSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ProductSynchronizing, run through the posted callback once the
        /// async call finishes, fails or is cancelled.
        /// </summary>
        private void OnProductSynchronizingOperationCompleted(object arg) {
            // Does nothing when nobody listens, so the updated SynchronizingID from the reply is
            // lost unless a handler is attached before the call ends.
            if ((this.ProductSynchronizingCompleted != null)) {
                // Recovers the base class's completion data from the untyped callback argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the full Results array, which holds the return value and then the ref
                // value, to the typed args together with the error and cancellation state.
                this.ProductSynchronizingCompleted(this, new ProductSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionSearch(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, string strDealerCode) {
            // The two DateTime bounds, the search strings, the site number and the dealer code are
            // sent in this order. Nothing here validates, trims or defaults them, so an empty or
            // null string means whatever the receiving service makes of it.
            object[] results = this.Invoke("ConnectionSearch", new object[] {
                        iServiceproviderID,
                        dtActivatedDateFrom,
                        dtActivatedDateTo,
                        sConnectionReference,
                        sPhoneNo,
                        sIMEI,
                        sNote,
                        iSiteID,
                        strDealerCode});
            // The DataSet is rebuilt from the reply XML by the serializer, and the cast only fixes
            // its static type. A null element yields null rather than an exception, because a
            // reference cast of null succeeds.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionSearchAsync(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, string strDealerCode) {
            // Forwards with a null userState and the same argument order as the full overload.
            this.ConnectionSearchAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionSearchAsync(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, string strDealerCode, object userState) {
            // Caches the ConnectionSearch callback on first use.
            if ((this.ConnectionSearchOperationCompleted == null)) {
                this.ConnectionSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionSearchOperationCompleted);
            }
            // Starts the search without blocking. The DataSet arrives later, inside the Results
            // array of the completion event.
            this.InvokeAsync("ConnectionSearch", new object[] {
                        iServiceproviderID,
                        dtActivatedDateFrom,
                        dtActivatedDateTo,
                        sConnectionReference,
                        sPhoneNo,
                        sIMEI,
                        sNote,
                        iSiteID,
                        strDealerCode}, this.ConnectionSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on completion of an async ConnectionSearch, through the context captured at start.
        /// </summary>
        private void OnConnectionSearchOperationCompleted(object arg) {
            // A missing subscriber means the returned DataSet is never surfaced.
            if ((this.ConnectionSearchCompleted != null)) {
                // The cast mirrors the other handlers because every InvokeAsync callback gets the
                // same base args type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies results, error, cancellation and user state into the typed args without
                // inspecting them.
                this.ConnectionSearchCompleted(this, new ConnectionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchWithEmployee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionSearchWithEmployee(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll) {
            // Adds employee, manager-list and show-all arguments to the plain connection search.
            // SalePersonDealerManagerIDs is sent as a single string, so any list format inside it
            // is an agreement with the service that nothing in this method enforces.
            object[] results = this.Invoke("ConnectionSearchWithEmployee", new object[] {
                        iServiceproviderID,
                        dtActivatedDateFrom,
                        dtActivatedDateTo,
                        sConnectionReference,
                        sPhoneNo,
                        sIMEI,
                        sNote,
                        iSiteID,
                        EmployeeID,
                        SalePersonDealerManagerIDs,
                        strDealerCode,
                        bShowAll});
            // Same result handling as ConnectionSearch: a reference cast, so a null DataSet passes
            // through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionSearchWithEmployeeAsync(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll) {
            // Forwards all twelve arguments unchanged and adds a null userState.
            this.ConnectionSearchWithEmployeeAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll, null);
        }
        
        /// <remarks/>
        public void ConnectionSearchWithEmployeeAsync(int iServiceproviderID, System.DateTime dtActivatedDateFrom, System.DateTime dtActivatedDateTo, string sConnectionReference, string sPhoneNo, string sIMEI, string sNote, int iSiteID, int EmployeeID, string SalePersonDealerManagerIDs, string strDealerCode, bool bShowAll, object userState) {
            // Lazily creates the callback for this operation.
            if ((this.ConnectionSearchWithEmployeeOperationCompleted == null)) {
                this.ConnectionSearchWithEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionSearchWithEmployeeOperationCompleted);
            }
            // Same positional order as the synchronous call. Reordering only one of the two arrays
            // would make the sync and async paths send different requests.
            this.InvokeAsync("ConnectionSearchWithEmployee", new object[] {
                        iServiceproviderID,
                        dtActivatedDateFrom,
                        dtActivatedDateTo,
                        sConnectionReference,
                        sPhoneNo,
                        sIMEI,
                        sNote,
                        iSiteID,
                        EmployeeID,
                        SalePersonDealerManagerIDs,
                        strDealerCode,
                        bShowAll}, this.ConnectionSearchWithEmployeeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion path for the employee-filtered connection search.
        /// </summary>
        private void OnConnectionSearchWithEmployeeOperationCompleted(object arg) {
            // Skips all work when the event has no subscribers.
            if ((this.ConnectionSearchWithEmployeeCompleted != null)) {
                // Reads the completion data passed to the callback by the base class.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw outcome in the operation-specific args type before raising the
                // event.
                this.ConnectionSearchWithEmployeeCompleted(this, new ConnectionSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewSearchWithEmployee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet ConnectionViewSearchWithEmployee(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string SaleOrderReferance, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, int EmployeeID, int iConStatusID, System.DateTime dtRenivalDateFrom, System.DateTime dtRenivalDateTo, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll) {
            // This is the only operation here marked with the SoapHeader attribute, so Invoke also
            // reads the proxy member named cCalritroAuthenticationValue and writes it into this
            // request's SOAP header; set that member before calling. Twenty-four arguments go by
            // position, and several neighbours share a type (the three date pairs and the two
            // status ints), so a swapped entry compiles and is sent without complaint.
            object[] results = this.Invoke("ConnectionViewSearchWithEmployee", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        SaleOrderReferance,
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
                        EmployeeID,
                        iConStatusID,
                        dtRenivalDateFrom,
                        dtRenivalDateTo,
                        SalePersonDealerManagerIDs,
                        DealerCode,
                        bShowAll});
            // Returns the DataSet from element 0. Reading it does not depend on the header, which
            // affects only the outgoing request.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionViewSearchWithEmployeeAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string SaleOrderReferance, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, int EmployeeID, int iConStatusID, System.DateTime dtRenivalDateFrom, System.DateTime dtRenivalDateTo, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll) {
            // Forwards the twenty-four arguments with a null userState.
            this.ConnectionViewSearchWithEmployeeAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, SaleOrderReferance, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, EmployeeID, iConStatusID, dtRenivalDateFrom, dtRenivalDateTo, SalePersonDealerManagerIDs, DealerCode, bShowAll, null);
        }
        
        /// <remarks/>
        public void ConnectionViewSearchWithEmployeeAsync(int ServiceProviderID, System.DateTime DateFrom, System.DateTime DateTo, string ConnectionReference, string SaleOrderReferance, string PhoneNumber, string IMEI, int ConnectionStatusID, int SiteID, bool AllConnection, string sTarrifName, string sNote, System.DateTime dtDisconnecteDateFrom, System.DateTime dtDisconnectedDateTo, string sDealerName, string sCustomerName, string sPostCode, int EmployeeID, int iConStatusID, System.DateTime dtRenivalDateFrom, System.DateTime dtRenivalDateTo, string SalePersonDealerManagerIDs, string DealerCode, bool bShowAll, object userState) {
            // Creates the view-search callback once and reuses it afterwards.
            if ((this.ConnectionViewSearchWithEmployeeOperationCompleted == null)) {
                // Binds the cached callback to the handler that raises
                // ConnectionViewSearchWithEmployeeCompleted.
                this.ConnectionViewSearchWithEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionViewSearchWithEmployeeOperationCompleted);
            }
            // The async request is built from the same operation description, including its SOAP
            // header, and keeps the same argument order as the synchronous call above.
            this.InvokeAsync("ConnectionViewSearchWithEmployee", new object[] {
                        ServiceProviderID,
                        DateFrom,
                        DateTo,
                        ConnectionReference,
                        SaleOrderReferance,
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
                        EmployeeID,
                        iConStatusID,
                        dtRenivalDateFrom,
                        dtRenivalDateTo,
                        SalePersonDealerManagerIDs,
                        DealerCode,
                        bShowAll}, this.ConnectionViewSearchWithEmployeeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of the async view search.
        /// </summary>
        private void OnConnectionViewSearchWithEmployeeOperationCompleted(object arg) {
            // Ignores the outcome when no handler is attached.
            if ((this.ConnectionViewSearchWithEmployeeCompleted != null)) {
                // Unpacks the base completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed event with results, error, cancellation flag and user state.
                this.ConnectionViewSearchWithEmployeeCompleted(this, new ConnectionViewSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedConnectionListByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SuspendedConnectionListByte(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Takes the same six filters, in the same order, as SuspendedConnectionList and
            // BackorderProductsList, but the reply is raw bytes instead of a DataSet.
            object[] results = this.Invoke("SuspendedConnectionListByte", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode});
            // The return element is declared as base64Binary, so the bytes travel as base64 text
            // and the serializer decodes them into this array. Their content is not interpreted
            // here.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SuspendedConnectionListByteAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Forwards with a null userState.
            this.SuspendedConnectionListByteAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SuspendedConnectionListByteAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode, object userState) {
            // Lazily creates the callback for the byte-returning suspended list.
            if ((this.SuspendedConnectionListByteOperationCompleted == null)) {
                this.SuspendedConnectionListByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSuspendedConnectionListByteOperationCompleted);
            }
            // The decoded byte array appears later in the completion Results rather than as a
            // return value.
            this.InvokeAsync("SuspendedConnectionListByte", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode}, this.SuspendedConnectionListByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the async byte list.
        /// </summary>
        private void OnSuspendedConnectionListByteOperationCompleted(object arg) {
            // No subscriber means the bytes are discarded.
            if ((this.SuspendedConnectionListByteCompleted != null)) {
                // Casts the callback argument to the base completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw outcome on in the typed args.
                this.SuspendedConnectionListByteCompleted(this, new SuspendedConnectionListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BackorderProductsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BackorderProductsList(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Shares the argument list of the suspended-connection calls, so callers can reuse one
            // set of filter values across the three.
            object[] results = this.Invoke("BackorderProductsList", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode});
            // Returns the deserialized DataSet, or null if the reply element was empty of a value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void BackorderProductsListAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Forwards with a null userState.
            this.BackorderProductsListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, null);
        }
        
        /// <remarks/>
        public void BackorderProductsListAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode, object userState) {
            // Creates the backorder callback on first use.
            if ((this.BackorderProductsListOperationCompleted == null)) {
                this.BackorderProductsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBackorderProductsListOperationCompleted);
            }
            // Starts the backorder query asynchronously with the same positional arguments.
            this.InvokeAsync("BackorderProductsList", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode}, this.BackorderProductsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async backorder query ends.
        /// </summary>
        private void OnBackorderProductsListOperationCompleted(object arg) {
            // Does nothing without subscribers.
            if ((this.BackorderProductsListCompleted != null)) {
                // Reads the base completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises BackorderProductsListCompleted with the wrapped outcome.
                this.BackorderProductsListCompleted(this, new BackorderProductsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SuspendedConnectionList(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Same arguments as the byte variant above, but the reply is decoded as a DataSet.
            object[] results = this.Invoke("SuspendedConnectionList", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode});
            // Element 0 holds the DataSet, and a null value passes through the cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SuspendedConnectionListAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode) {
            // Forwards with a null userState.
            this.SuspendedConnectionListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SuspendedConnectionListAsync(string SaleOrderRef, string Customer, int ChannelID, string PhoneNo, string ConnectionReferance, string strDealerCode, object userState) {
            // Caches the callback for this list operation.
            if ((this.SuspendedConnectionListOperationCompleted == null)) {
                this.SuspendedConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSuspendedConnectionListOperationCompleted);
            }
            // Starts the request and returns at once.
            this.InvokeAsync("SuspendedConnectionList", new object[] {
                        SaleOrderRef,
                        Customer,
                        ChannelID,
                        PhoneNo,
                        ConnectionReferance,
                        strDealerCode}, this.SuspendedConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the async suspended list.
        /// </summary>
        private void OnSuspendedConnectionListOperationCompleted(object arg) {
            // Skips raising the event when nothing is attached.
            if ((this.SuspendedConnectionListCompleted != null)) {
                // Unpacks the callback argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps and raises the typed completion event.
                this.SuspendedConnectionListCompleted(this, new SuspendedConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationExpectedPaid", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationExpectedPaid(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // The whole int array is serialized as one array element of the request. Nothing here
            // checks for null, empty or duplicate IDs, so the service decides how those cases
            // behave.
            object[] results = this.Invoke("ReconciliationExpectedPaid", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode});
            // The return type is object, so no cast is made. The caller gets whatever runtime type
            // the serializer produced from the reply element and must test that type before using
            // it.
            return results[0];
        }
        
        /// <remarks/>
        public void ReconciliationExpectedPaidAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReconciliationExpectedPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationExpectedPaidAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode, object userState) {
            // Lazily creates the callback for this reconciliation call.
            if ((this.ReconciliationExpectedPaidOperationCompleted == null)) {
                this.ReconciliationExpectedPaidOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationExpectedPaidOperationCompleted);
            }
            // Sends the same six values in the same order as the synchronous call.
            this.InvokeAsync("ReconciliationExpectedPaid", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode}, this.ReconciliationExpectedPaidOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of the async expected-paid call.
        /// </summary>
        private void OnReconciliationExpectedPaidOperationCompleted(object arg) {
            // Drops the outcome when no handler is attached.
            if ((this.ReconciliationExpectedPaidCompleted != null)) {
                // Casts to the base completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the untyped result on inside the typed args.
                this.ReconciliationExpectedPaidCompleted(this, new ReconciliationExpectedPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationFullyPaid", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationFullyPaid(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Takes the same parameter list as ReconciliationExpectedPaid and differs only in the
            // operation name, so passing the wrong name or calling the wrong method sends
            // otherwise identical data.
            object[] results = this.Invoke("ReconciliationFullyPaid", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode});
            // Like the expected-paid call, returns the deserialized object uncast.
            return results[0];
        }
        
        /// <remarks/>
        public void ReconciliationFullyPaidAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReconciliationFullyPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationFullyPaidAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode, object userState) {
            // Creates the fully-paid callback on first use.
            if ((this.ReconciliationFullyPaidOperationCompleted == null)) {
                this.ReconciliationFullyPaidOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationFullyPaidOperationCompleted);
            }
            // Starts the fully-paid request asynchronously.
            this.InvokeAsync("ReconciliationFullyPaid", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode}, this.ReconciliationFullyPaidOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async fully-paid call completes.
        /// </summary>
        private void OnReconciliationFullyPaidOperationCompleted(object arg) {
            // Nothing is raised without subscribers.
            if ((this.ReconciliationFullyPaidCompleted != null)) {
                // Reads the base completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ReconciliationFullyPaidCompleted with results, error, cancellation and
                // user state.
                this.ReconciliationFullyPaidCompleted(this, new ReconciliationFullyPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkUnderPaid", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationMarkUnderPaid(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Unlike the expected-paid and fully-paid calls, no statement ID or payment reference
            // is sent here. Only the IDs, the employee, the service provider and the dealer code
            // go, in that order.
            object[] results = this.Invoke("ReconciliationMarkUnderPaid", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode});
            // Returns element 0 uncast, as the other reconciliation update calls do.
            return results[0];
        }
        
        /// <remarks/>
        public void ReconciliationMarkUnderPaidAsync(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReconciliationMarkUnderPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationMarkUnderPaidAsync(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode, object userState) {
            // Caches the under-paid callback.
            if ((this.ReconciliationMarkUnderPaidOperationCompleted == null)) {
                this.ReconciliationMarkUnderPaidOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationMarkUnderPaidOperationCompleted);
            }
            // Sends the four arguments without waiting for the reply.
            this.InvokeAsync("ReconciliationMarkUnderPaid", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode}, this.ReconciliationMarkUnderPaidOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the async under-paid call.
        /// </summary>
        private void OnReconciliationMarkUnderPaidOperationCompleted(object arg) {
            // Returns early in effect when no handler is attached.
            if ((this.ReconciliationMarkUnderPaidCompleted != null)) {
                // Unpacks the callback argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the typed completion event.
                this.ReconciliationMarkUnderPaidCompleted(this, new ReconciliationMarkUnderPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationConnectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationConnectionList(int iConnectionID, string strDealerCode) {
            // Only a single connection ID and the dealer code are sent, unlike the array-based
            // reconciliation updates.
            object[] results = this.Invoke("ReconciliationConnectionList", new object[] {
                        iConnectionID,
                        strDealerCode});
            // The reference cast lets a null DataSet through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationConnectionListAsync(int iConnectionID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReconciliationConnectionListAsync(iConnectionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationConnectionListAsync(int iConnectionID, string strDealerCode, object userState) {
            // Creates the connection-list callback on first use.
            if ((this.ReconciliationConnectionListOperationCompleted == null)) {
                this.ReconciliationConnectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationConnectionListOperationCompleted);
            }
            // Starts the query asynchronously with the same two arguments.
            this.InvokeAsync("ReconciliationConnectionList", new object[] {
                        iConnectionID,
                        strDealerCode}, this.ReconciliationConnectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async connection list call finishes.
        /// </summary>
        private void OnReconciliationConnectionListOperationCompleted(object arg) {
            // Does nothing when the event has no handlers.
            if ((this.ReconciliationConnectionListCompleted != null)) {
                // Casts to the base completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ReconciliationConnectionListCompleted with the wrapped outcome.
                this.ReconciliationConnectionListCompleted(this, new ReconciliationConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentElementDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationPaymentElementDetailList(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode) {
            // The cut-off DateTime is written in XML dateTime form, and its Kind (local, UTC or
            // unspecified) decides whether an offset is written. Callers should pass the Kind the
            // service expects, because the same clock time can mean a different instant on the
            // server.
            object[] results = this.Invoke("ReconciliationPaymentElementDetailList", new object[] {
                        iConnectionID,
                        iServiceProviderID,
                        dCutOfDate,
                        strDealerCode});
            // Returns the DataSet from element 0 of the reply. This operation has only this
            // blocking form, so a caller wanting non-blocking use must run it on its own thread.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}

#pragma warning restore 1591
