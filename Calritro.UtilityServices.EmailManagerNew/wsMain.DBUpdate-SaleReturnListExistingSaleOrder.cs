/*
 * Client proxy methods that send SOAP requests for dealer, connection, product and sale-return
 * operations and hand back the service's replies, either as a blocking call that returns a DataSet
 * or bool, or as an async call that reports through an event. Each blocking method packs its
 * arguments, in parameter order, into an object array and passes it to Invoke, then reads the
 * deserialized return value from index 0 of the result array. Each async overload that takes
 * userState creates its completion delegate on first use and keeps it in a per-operation field. It
 * then starts InvokeAsync, and the base class later calls the private handler, which converts the
 * library's InvokeCompletedEventArgs into the operation's own event arguments and raises the
 * public event. The delegate fields and events belong to the proxy instance, so every async call
 * of one operation on that instance shares them. The two connection-search operations also send
 * the authentication header held in cCalritroAuthenticationValue.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DBUpdate(string strDealerCode, int intEmployeeID) {
            // Invoke looks the proxy method up by this string, so the string must stay equal to
            // the C# method name. The array is matched to the parameters by position, and each
            // value is written as a child element named after its parameter. The call blocks until
            // the reply arrives. A SOAP fault or transport failure comes out of this line as an
            // exception, not as a false return.
            object[] results = this.Invoke("DBUpdate", new object[] {
                        strDealerCode,
                        intEmployeeID});
            // results holds the return value first and then any out or ref values; this operation
            // has none, so the array has one element. For DBUpdate("D1", 7) answered with true,
            // results is {true} and true is returned. The unbox needs a boxed bool in that slot.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void DBUpdateAsync(string strDealerCode, int intEmployeeID) {
            // Forwarding null as the user state means the completion event arrives with UserState
            // null, so callers who start several DBUpdate calls at once cannot tell the
            // completions apart by state.
            this.DBUpdateAsync(strDealerCode, intEmployeeID, null);
        }
        
        /// <remarks/>
        public void DBUpdateAsync(string strDealerCode, int intEmployeeID, object userState) {
            // The delegate is built only on the first async call and kept in the field, so later
            // calls reuse the same SendOrPostCallback instead of allocating a new one each time.
            if ((this.DBUpdateOperationCompleted == null)) {
                this.DBUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBUpdateOperationCompleted);
            }
            // InvokeAsync returns at once. The request runs in the background, and the base class
            // later posts the callback through the synchronization context captured when the call
            // started. Where such a context exists, for example a UI thread, the completion runs
            // there.
            this.InvokeAsync("DBUpdate", new object[] {
                        strDealerCode,
                        intEmployeeID}, this.DBUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the request ends, whether it succeeded, failed or was cancelled. If nothing
        /// has subscribed to DBUpdateCompleted, the result and any error are dropped without
        /// notice.
        /// </summary>
        private void OnDBUpdateOperationCompleted(object arg) {
            if ((this.DBUpdateCompleted != null)) {
                // The cast holds because this handler is only registered through InvokeAsync,
                // which passes the library's InvokeCompletedEventArgs to the callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is the same kind of array the blocking path reads. Error carries the
                // exception the blocking method would have thrown, so subscribers should check
                // Error and Cancelled before they use the result.
                this.DBUpdateCompleted(this, new DBUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBVersionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DBVersionList(string strDealerCode) {
            // Only the dealer code is sent. The reply carries a serialized DataSet, which the
            // serializer rebuilds with its tables and schema before results is handed back.
            object[] results = this.Invoke("DBVersionList", new object[] {
                        strDealerCode});
            // This is a reference cast. If the service sends no DataSet, results[0] is null and
            // the method returns null rather than throwing, so callers should test for null before
            // reading Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DBVersionListAsync(string strDealerCode) {
            // This is the state-free entry point. It ends in the same InvokeAsync call as the
            // overload below, with UserState null in the event.
            this.DBVersionListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void DBVersionListAsync(string strDealerCode, object userState) {
            // This field is shared by every DBVersionList async call on this proxy instance. All
            // of them complete through one handler and can be told apart only by the userState
            // each caller passed.
            if ((this.DBVersionListOperationCompleted == null)) {
                this.DBVersionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDBVersionListOperationCompleted);
            }
            // The one-element array matches the single parameter. Adding a parameter to the
            // service means adding it here and in the blocking method, in the same position.
            this.InvokeAsync("DBVersionList", new object[] {
                        strDealerCode}, this.DBVersionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The event is raised with this proxy as sender, so a subscriber attached to several
        /// proxies can tell which instance finished.
        /// </summary>
        private void OnDBVersionListOperationCompleted(object arg) {
            if ((this.DBVersionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DBVersionListCompleted(this, new DBVersionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchForConnectAfterDispatchC" +
            "omplete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionSearchForConnectAfterDispatchComplete(int DespatchID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode) {
            // Because of the SoapHeader attribute, the value held in cCalritroAuthenticationValue
            // at the moment of this call goes out as a SOAP header. Set that member before
            // calling; the operations without the attribute never send it.
            object[] results = this.Invoke("ConnectionSearchForConnectAfterDispatchComplete", new object[] {
                        DespatchID,
                        ConnectionStatusID,
                        AllConnection,
                        SiteID,
                        LogedInEmployeeID,
                        DealerCode});
            // The six values in the request took their element names from the parameters. Renaming
            // DespatchID or LogedInEmployeeID changes what goes on the wire even though every C#
            // caller still compiles. A missing DataSet in the reply comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionSearchForConnectAfterDispatchCompleteAsync(int DespatchID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode) {
            // The header is not among the arguments, so cCalritroAuthenticationValue must already
            // hold the intended value when this is called, just as for the blocking call.
            this.ConnectionSearchForConnectAfterDispatchCompleteAsync(DespatchID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionSearchForConnectAfterDispatchCompleteAsync(int DespatchID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode, object userState) {
            // This delegate is kept apart from the one for the when-dispatching search, so the two
            // searches complete through different handlers and raise different events.
            if ((this.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted == null)) {
                this.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionSearchForConnectAfterDispatchCompleteOperationCompleted);
            }
            // AllConnection goes out as an XML boolean next to ConnectionStatusID. The client does
            // not combine them; how they filter the search is decided by the service.
            this.InvokeAsync("ConnectionSearchForConnectAfterDispatchComplete", new object[] {
                        DespatchID,
                        ConnectionStatusID,
                        AllConnection,
                        SiteID,
                        LogedInEmployeeID,
                        DealerCode}, this.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Only completions started through InvokeAsync reach this handler. A blocking call on the
        /// same instance returns its DataSet directly and raises no event.
        /// </summary>
        private void OnConnectionSearchForConnectAfterDispatchCompleteOperationCompleted(object arg) {
            if ((this.ConnectionSearchForConnectAfterDispatchCompleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionSearchForConnectAfterDispatchCompleteCompleted(this, new ConnectionSearchForConnectAfterDispatchCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchForConnectWhenDispatch" +
            "ing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet ConnectionSearchForConnectWhenDispatching(int SaleOrderID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode) {
            // This operation also carries the authentication header from
            // cCalritroAuthenticationValue. Its first argument is a sale order ID, where the
            // after-dispatch variant takes a dispatch ID.
            object[] results = this.Invoke("ConnectionSearchForConnectWhenDispatching", new object[] {
                        SaleOrderID,
                        ConnectionStatusID,
                        AllConnection,
                        SiteID,
                        LogedInEmployeeID,
                        DealerCode});
            // No values are checked on the client. Zero or negative IDs and a null dealer code are
            // sent as given, and any rejection comes back from the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionSearchForConnectWhenDispatchingAsync(int SaleOrderID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode) {
            // The call keeps the argument order of the blocking method: SaleOrderID first, then
            // the status, flag, site, employee and dealer code.
            this.ConnectionSearchForConnectWhenDispatchingAsync(SaleOrderID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionSearchForConnectWhenDispatchingAsync(int SaleOrderID, int ConnectionStatusID, bool AllConnection, int SiteID, int LogedInEmployeeID, string DealerCode, object userState) {
            // The field is tested for null before use, so the handler is bound once per proxy
            // instance, no matter how many searches are started.
            if ((this.ConnectionSearchForConnectWhenDispatchingOperationCompleted == null)) {
                this.ConnectionSearchForConnectWhenDispatchingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionSearchForConnectWhenDispatchingOperationCompleted);
            }
            // The same six-element array shape as the blocking call is used here. If the two drift
            // apart, the async path will send different elements than the blocking path.
            this.InvokeAsync("ConnectionSearchForConnectWhenDispatching", new object[] {
                        SaleOrderID,
                        ConnectionStatusID,
                        AllConnection,
                        SiteID,
                        LogedInEmployeeID,
                        DealerCode}, this.ConnectionSearchForConnectWhenDispatchingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Subscribers receive the DataSet through the event arguments; the proxy itself stores no
        /// copy of the result.
        /// </summary>
        private void OnConnectionSearchForConnectWhenDispatchingOperationCompleted(object arg) {
            if ((this.ConnectionSearchForConnectWhenDispatchingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is passed through unchanged, so an object given to the async call
                // comes back here and can identify which search finished.
                this.ConnectionSearchForConnectWhenDispatchingCompleted(this, new ConnectionSearchForConnectWhenDispatchingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSamePhoneNumberInActiveConnections" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSamePhoneNumberInActiveConnections(string PhoneNumber, string strDealerCode) {
            // PhoneNumber is sent exactly as given, with no trimming or formatting. "0123 456" and
            // "0123456" are therefore different strings on the wire, and any matching rules live
            // in the service.
            object[] results = this.Invoke("GetSamePhoneNumberInActiveConnections", new object[] {
                        PhoneNumber,
                        strDealerCode});
            // The returned DataSet is null if the reply carries none. If the service reports
            // matches as rows, an empty table and a null result are different cases.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetSamePhoneNumberInActiveConnectionsAsync(string PhoneNumber, string strDealerCode) {
            // Passing no state fits a caller that runs one phone-number check at a time. For
            // overlapping checks, use the overload below with a distinct state per call.
            this.GetSamePhoneNumberInActiveConnectionsAsync(PhoneNumber, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetSamePhoneNumberInActiveConnectionsAsync(string PhoneNumber, string strDealerCode, object userState) {
            // Like the other operations, this lazily creates its own callback field, so
            // completions of this check never reach another operation's event.
            if ((this.GetSamePhoneNumberInActiveConnectionsOperationCompleted == null)) {
                this.GetSamePhoneNumberInActiveConnectionsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSamePhoneNumberInActiveConnectionsOperationCompleted);
            }
            this.InvokeAsync("GetSamePhoneNumberInActiveConnections", new object[] {
                        PhoneNumber,
                        strDealerCode}, this.GetSamePhoneNumberInActiveConnectionsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Without a subscriber to GetSamePhoneNumberInActiveConnectionsCompleted, an async check
        /// ends without any visible outcome, including any failure.
        /// </summary>
        private void OnGetSamePhoneNumberInActiveConnectionsOperationCompleted(object arg) {
            if ((this.GetSamePhoneNumberInActiveConnectionsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetSamePhoneNumberInActiveConnectionsCompleted(this, new GetSamePhoneNumberInActiveConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetConnectionStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetConnectionStatusList(bool bWithoutSubStatus, string strDealerCode) {
            // bWithoutSubStatus is sent as an XML boolean. The client applies no filtering of its
            // own to the returned status list.
            object[] results = this.Invoke("GetConnectionStatusList", new object[] {
                        bWithoutSubStatus,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetConnectionStatusListAsync(bool bWithoutSubStatus, string strDealerCode) {
            // This forwards to the overload that takes userState, with null.
            this.GetConnectionStatusListAsync(bWithoutSubStatus, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetConnectionStatusListAsync(bool bWithoutSubStatus, string strDealerCode, object userState) {
            // The field is only assigned on the first async call; afterwards the stored delegate
            // is reused.
            if ((this.GetConnectionStatusListOperationCompleted == null)) {
                this.GetConnectionStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetConnectionStatusListOperationCompleted);
            }
            this.InvokeAsync("GetConnectionStatusList", new object[] {
                        bWithoutSubStatus,
                        strDealerCode}, this.GetConnectionStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This converts the generic completion arguments into
        /// GetConnectionStatusListCompletedEventArgs before raising the event, keeping Results,
        /// Error, Cancelled and UserState as they were.
        /// </summary>
        private void OnGetConnectionStatusListOperationCompleted(object arg) {
            if ((this.GetConnectionStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetConnectionStatusListCompleted(this, new GetConnectionStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TempProductIDInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TempProductIDInsert(System.Data.DataSet ds, string strDealerCode, string strUserName) {
            // The ds argument is serialized whole into the request body, schema and rows included,
            // so the request grows with the row count. An empty DataSet is still sent as an
            // element.
            object[] results = this.Invoke("TempProductIDInsert", new object[] {
                        ds,
                        strDealerCode,
                        strUserName});
            // The returned DataSet is a new object rebuilt from the reply, not the ds that was
            // passed in. Anything the service adds or changes is visible only in the return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TempProductIDInsertAsync(System.Data.DataSet ds, string strDealerCode, string strUserName) {
            // This forwards with null user state. The same ds reference is placed into the async
            // argument array.
            this.TempProductIDInsertAsync(ds, strDealerCode, strUserName, null);
        }
        
        /// <remarks/>
        public void TempProductIDInsertAsync(System.Data.DataSet ds, string strDealerCode, string strUserName, object userState) {
            if ((this.TempProductIDInsertOperationCompleted == null)) {
                this.TempProductIDInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTempProductIDInsertOperationCompleted);
            }
            // The three values go out in the order ds, strDealerCode, strUserName, matching the
            // blocking method.
            this.InvokeAsync("TempProductIDInsert", new object[] {
                        ds,
                        strDealerCode,
                        strUserName}, this.TempProductIDInsertOperationCompleted, userState);
        }
        
        private void OnTempProductIDInsertOperationCompleted(object arg) {
            if ((this.TempProductIDInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // This passes the completion data on to subscribers of
                // TempProductIDInsertCompleted. Callers that need the inserted result must read it
                // from these arguments, not from the DataSet they sent.
                this.TempProductIDInsertCompleted(this, new TempProductIDInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByInvoiceRefForRetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnSearchByInvoiceRefForRetail(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            // Both an invoice reference string and an invoice ID are sent on every call. Which of
            // them the service uses is not decided here, so callers pass whatever values their
            // lookup needs in both.
            object[] results = this.Invoke("SaleReturnSearchByInvoiceRefForRetail", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode});
            // Returns the rebuilt DataSet, or null if the reply holds none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnSearchByInvoiceRefForRetailAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            // This keeps the argument order of the blocking method: reference string, then ID,
            // then dealer code.
            this.SaleReturnSearchByInvoiceRefForRetailAsync(sInvoiceRef, iInvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnSearchByInvoiceRefForRetailAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode, object userState) {
            if ((this.SaleReturnSearchByInvoiceRefForRetailOperationCompleted == null)) {
                this.SaleReturnSearchByInvoiceRefForRetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSearchByInvoiceRefForRetailOperationCompleted);
            }
            // The operation name string selects the retail variant. Confusing it with the plain
            // SaleReturnSearchByInvoiceRef name would send the same arguments to a different
            // operation.
            this.InvokeAsync("SaleReturnSearchByInvoiceRefForRetail", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode}, this.SaleReturnSearchByInvoiceRefForRetailOperationCompleted, userState);
        }
        
        private void OnSaleReturnSearchByInvoiceRefForRetailOperationCompleted(object arg) {
            if ((this.SaleReturnSearchByInvoiceRefForRetailCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleReturnSearchByInvoiceRefForRetailCompleted, which is separate from
                // the event of the non-retail search, so each has its own subscribers.
                this.SaleReturnSearchByInvoiceRefForRetailCompleted(this, new SaleReturnSearchByInvoiceRefForRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveLookup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerReturnReceiveLookup(string LoginSiteID, string strDealerCode) {
            // LoginSiteID is a string here, while other operations take site IDs as int. A caller
            // holding site 12 passes "12".
            object[] results = this.Invoke("DealerReturnReceiveLookup", new object[] {
                        LoginSiteID,
                        strDealerCode});
            // This is a plain reference cast of the first result; a missing DataSet yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DealerReturnReceiveLookupAsync(string LoginSiteID, string strDealerCode) {
            this.DealerReturnReceiveLookupAsync(LoginSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DealerReturnReceiveLookupAsync(string LoginSiteID, string strDealerCode, object userState) {
            // This binds the handler for dealer return lookups once per proxy instance.
            if ((this.DealerReturnReceiveLookupOperationCompleted == null)) {
                this.DealerReturnReceiveLookupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerReturnReceiveLookupOperationCompleted);
            }
            this.InvokeAsync("DealerReturnReceiveLookup", new object[] {
                        LoginSiteID,
                        strDealerCode}, this.DealerReturnReceiveLookupOperationCompleted, userState);
        }
        
        private void OnDealerReturnReceiveLookupOperationCompleted(object arg) {
            if ((this.DealerReturnReceiveLookupCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled reach subscribers unchanged, so a failed lookup is seen only
                // through this event when the async path is used.
                this.DealerReturnReceiveLookupCompleted(this, new DealerReturnReceiveLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByInvoiceRef", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnSearchByInvoiceRef(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            // This takes the same three arguments in the same order as the retail variant above.
            // Only the operation name differs, so switching between the two is a matter of which
            // method is called.
            object[] results = this.Invoke("SaleReturnSearchByInvoiceRef", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode});
            // The DataSet comes back as the service built it; the client does not merge it with
            // anything held locally.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnSearchByInvoiceRefAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            this.SaleReturnSearchByInvoiceRefAsync(sInvoiceRef, iInvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnSearchByInvoiceRefAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode, object userState) {
            // This delegate is separate from the retail variant's, so the two invoice-reference
            // searches raise distinct events even though their arguments match.
            if ((this.SaleReturnSearchByInvoiceRefOperationCompleted == null)) {
                this.SaleReturnSearchByInvoiceRefOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSearchByInvoiceRefOperationCompleted);
            }
            this.InvokeAsync("SaleReturnSearchByInvoiceRef", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode}, this.SaleReturnSearchByInvoiceRefOperationCompleted, userState);
        }
        
        private void OnSaleReturnSearchByInvoiceRefOperationCompleted(object arg) {
            if ((this.SaleReturnSearchByInvoiceRefCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnSearchByInvoiceRefCompleted(this, new SaleReturnSearchByInvoiceRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleReturnSearchByInvoiceRef", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RetailSaleReturnSearchByInvoiceRef(string sInvoiceRef, string strDealerCode) {
            // This sends only the invoice reference and the dealer code, with no invoice ID,
            // unlike the two three-argument invoice searches.
            object[] results = this.Invoke("RetailSaleReturnSearchByInvoiceRef", new object[] {
                        sInvoiceRef,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RetailSaleReturnSearchByInvoiceRefAsync(string sInvoiceRef, string strDealerCode) {
            this.RetailSaleReturnSearchByInvoiceRefAsync(sInvoiceRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RetailSaleReturnSearchByInvoiceRefAsync(string sInvoiceRef, string strDealerCode, object userState) {
            if ((this.RetailSaleReturnSearchByInvoiceRefOperationCompleted == null)) {
                this.RetailSaleReturnSearchByInvoiceRefOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRetailSaleReturnSearchByInvoiceRefOperationCompleted);
            }
            // The two-element array mirrors the blocking call. Adding an ID here would require a
            // matching parameter on both methods.
            this.InvokeAsync("RetailSaleReturnSearchByInvoiceRef", new object[] {
                        sInvoiceRef,
                        strDealerCode}, this.RetailSaleReturnSearchByInvoiceRefOperationCompleted, userState);
        }
        
        private void OnRetailSaleReturnSearchByInvoiceRefOperationCompleted(object arg) {
            if ((this.RetailSaleReturnSearchByInvoiceRefCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RetailSaleReturnSearchByInvoiceRefCompleted(this, new RetailSaleReturnSearchByInvoiceRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleReturnSearchByInvoiceId", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet RetailSaleReturnSearchByInvoiceId(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            // Although named for an ID, this still sends sInvoiceRef first and iInvoiceID second.
            // Callers must fill the arguments in that order.
            object[] results = this.Invoke("RetailSaleReturnSearchByInvoiceId", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void RetailSaleReturnSearchByInvoiceIdAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode) {
            this.RetailSaleReturnSearchByInvoiceIdAsync(sInvoiceRef, iInvoiceID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RetailSaleReturnSearchByInvoiceIdAsync(string sInvoiceRef, int iInvoiceID, string strDealerCode, object userState) {
            if ((this.RetailSaleReturnSearchByInvoiceIdOperationCompleted == null)) {
                this.RetailSaleReturnSearchByInvoiceIdOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRetailSaleReturnSearchByInvoiceIdOperationCompleted);
            }
            // This is the same three-element order as the blocking call; the operation name string
            // is what separates it from the reference-based retail search.
            this.InvokeAsync("RetailSaleReturnSearchByInvoiceId", new object[] {
                        sInvoiceRef,
                        iInvoiceID,
                        strDealerCode}, this.RetailSaleReturnSearchByInvoiceIdOperationCompleted, userState);
        }
        
        private void OnRetailSaleReturnSearchByInvoiceIdOperationCompleted(object arg) {
            if ((this.RetailSaleReturnSearchByInvoiceIdCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RetailSaleReturnSearchByInvoiceIdCompleted(this, new RetailSaleReturnSearchByInvoiceIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByBarCode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnSearchByBarCode(string sBarbode, string strDealerCode) {
            // The barcode parameter name, sBarbode as written, becomes the request element name.
            // Changing the spelling changes the element the service receives.
            object[] results = this.Invoke("SaleReturnSearchByBarCode", new object[] {
                        sBarbode,
                        strDealerCode});
            // The result is null if the reply carries no DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnSearchByBarCodeAsync(string sBarbode, string strDealerCode) {
            this.SaleReturnSearchByBarCodeAsync(sBarbode, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnSearchByBarCodeAsync(string sBarbode, string strDealerCode, object userState) {
            // The callback field for barcode searches is created once and reused for later barcode
            // searches on the same instance.
            if ((this.SaleReturnSearchByBarCodeOperationCompleted == null)) {
                this.SaleReturnSearchByBarCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnSearchByBarCodeOperationCompleted);
            }
            this.InvokeAsync("SaleReturnSearchByBarCode", new object[] {
                        sBarbode,
                        strDealerCode}, this.SaleReturnSearchByBarCodeOperationCompleted, userState);
        }
        
        private void OnSaleReturnSearchByBarCodeOperationCompleted(object arg) {
            if ((this.SaleReturnSearchByBarCodeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnSearchByBarCodeCompleted(this, new SaleReturnSearchByBarCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadWithLookUps", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnLoadWithLookUps(string strDealerCode) {
            // Only the dealer code is sent. Whatever lookup tables the reply holds come back
            // inside the one returned DataSet.
            object[] results = this.Invoke("SaleReturnLoadWithLookUps", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnLoadWithLookUpsAsync(string strDealerCode) {
            this.SaleReturnLoadWithLookUpsAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnLoadWithLookUpsAsync(string strDealerCode, object userState) {
            // This binds the handler on first use, like the other operations, so later calls share
            // it.
            if ((this.SaleReturnLoadWithLookUpsOperationCompleted == null)) {
                this.SaleReturnLoadWithLookUpsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnLoadWithLookUpsOperationCompleted);
            }
            this.InvokeAsync("SaleReturnLoadWithLookUps", new object[] {
                        strDealerCode}, this.SaleReturnLoadWithLookUpsOperationCompleted, userState);
        }
        
        private void OnSaleReturnLoadWithLookUpsOperationCompleted(object arg) {
            if ((this.SaleReturnLoadWithLookUpsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleReturnLoadWithLookUpsCompleted(this, new SaleReturnLoadWithLookUpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadWithAllLookUps", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnLoadWithAllLookUps(int iLogedInSiteID, bool bLoadSiteLocation, string strDealerCode) {
            // iLogedInSiteID and bLoadSiteLocation go out as int and boolean elements. The client
            // does not change which tables are requested; the service decides what to include.
            object[] results = this.Invoke("SaleReturnLoadWithAllLookUps", new object[] {
                        iLogedInSiteID,
                        bLoadSiteLocation,
                        strDealerCode});
            // This returns the rebuilt DataSet or null. Callers reading a specific table should
            // check that it exists first.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnLoadWithAllLookUpsAsync(int iLogedInSiteID, bool bLoadSiteLocation, string strDealerCode) {
            this.SaleReturnLoadWithAllLookUpsAsync(iLogedInSiteID, bLoadSiteLocation, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleReturnLoadWithAllLookUpsAsync(int iLogedInSiteID, bool bLoadSiteLocation, string strDealerCode, object userState) {
            // This field is shared by every async call of this lookup on the instance, so
            // overlapping calls are told apart only by userState.
            if ((this.SaleReturnLoadWithAllLookUpsOperationCompleted == null)) {
                this.SaleReturnLoadWithAllLookUpsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleReturnLoadWithAllLookUpsOperationCompleted);
            }
            this.InvokeAsync("SaleReturnLoadWithAllLookUps", new object[] {
                        iLogedInSiteID,
                        bLoadSiteLocation,
                        strDealerCode}, this.SaleReturnLoadWithAllLookUpsOperationCompleted, userState);
        }
        
        private void OnSaleReturnLoadWithAllLookUpsOperationCompleted(object arg) {
            if ((this.SaleReturnLoadWithAllLookUpsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaleReturnLoadWithAllLookUpsCompleted with the reply's results, error,
                // cancellation flag and state.
                this.SaleReturnLoadWithAllLookUpsCompleted(this, new SaleReturnLoadWithAllLookUpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnListExistingSaleOrder", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleReturnListExistingSaleOrder(int iSaleOrderID, string strDealerCode) {
            // Sends the sale order ID and dealer code; an ID of 0 or less is sent unchanged.
            object[] results = this.Invoke("SaleReturnListExistingSaleOrder", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // The DataSet is returned as rebuilt from the reply, or null if none came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleReturnListExistingSaleOrderAsync(int iSaleOrderID, string strDealerCode) {
            // This forwards to the overload taking userState, with null, so the completion event
            // carries no caller state.
            this.SaleReturnListExistingSaleOrderAsync(iSaleOrderID, strDealerCode, null);
        }
    }
}
