/*
 * Client-side wrappers for a group of SOAP operations on one web service, covering prepay
 * connection imports and updates, import settings, error and history lists, a tariff lookup and
 * per-network connection file inserts. Each operation has a blocking method that sends its
 * arguments through Invoke and casts the first element of the returned array. Most operations also
 * have Async methods that start the same request through InvokeAsync and return at once. When an
 * async request finishes, the library calls a private handler through a SendOrPostCallback that is
 * created on first use and cached in a field, and the handler wraps the outcome in a typed event
 * args object and raises the operation's completion event. A caller must subscribe to that event
 * before starting the request, because a handler that finds no subscriber drops the outcome.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void ProductByTrackableListAsync(string TrackableNo, int ProductTypeID, string strDealerCode) {
            // Forwards with a null userState, so the completion event later carries a null
            // UserState; call the overload that takes userState when several requests may be in
            // flight and the handler must match each result to its request.
            this.ProductByTrackableListAsync(TrackableNo, ProductTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductByTrackableListAsync(string TrackableNo, int ProductTypeID, string strDealerCode, object userState) {
            // The delegate is built on the first async call and kept in the field, so later calls
            // reuse the same instance instead of allocating a new one each time.
            if ((this.ProductByTrackableListOperationCompleted == null)) {
                this.ProductByTrackableListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductByTrackableListOperationCompleted);
            }
            // The operation name and the order of the array must match the service method, since
            // the library serializes the values by position into the request. The callback and
            // userState are handed to the library and come back to the handler when the request
            // ends.
            this.InvokeAsync("ProductByTrackableList", new object[] {
                        TrackableNo,
                        ProductTypeID,
                        strDealerCode}, this.ProductByTrackableListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async request completes. arg is the InvokeCompletedEventArgs produced by
        /// InvokeAsync, carrying the raw result array, any exception, the cancelled flag and the
        /// caller's userState.
        /// </summary>
        private void OnProductByTrackableListOperationCompleted(object arg) {
            // With no subscriber the outcome, including any error, is dropped without notice,
            // which is why subscribing before the Async call matters.
            if ((this.ProductByTrackableListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The four values are copied into this operation's own event args type, so
                // subscribers get a type specific to ProductByTrackableList; the sender is this
                // proxy instance.
                this.ProductByTrackableListCompleted(this, new ProductByTrackableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionImportService", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string PrepayConnectionImportService(bool isImmediate, System.DateTime NextImmediateTime, int LoginEmp, string strDealerCode) {
            // Blocks the calling thread until the response arrives. A SOAP fault returned by the
            // service surfaces as a SoapException thrown from Invoke, and a transport failure as a
            // WebException. isImmediate is written as true or false, and NextImmediateTime as an
            // xsd:dateTime whose suffix follows its Kind: Utc adds Z, Local adds the machine's
            // offset, and Unspecified adds none.
            object[] results = this.Invoke("PrepayConnectionImportService", new object[] {
                        isImmediate,
                        NextImmediateTime,
                        LoginEmp,
                        strDealerCode});
            // Invoke puts the return value first in the array, so results[0] holds the operation's
            // string; a nil result element in the response gives null here.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionImportServiceAsync(bool isImmediate, System.DateTime NextImmediateTime, int LoginEmp, string strDealerCode) {
            // Passes null as userState, so the completion event's UserState will be null for
            // requests started through this overload.
            this.PrepayConnectionImportServiceAsync(isImmediate, NextImmediateTime, LoginEmp, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionImportServiceAsync(bool isImmediate, System.DateTime NextImmediateTime, int LoginEmp, string strDealerCode, object userState) {
            // Each operation keeps its own callback field, so completions of different operations
            // always reach their own handlers even when several run at once.
            if ((this.PrepayConnectionImportServiceOperationCompleted == null)) {
                this.PrepayConnectionImportServiceOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionImportServiceOperationCompleted);
            }
            // Uses the same operation name and argument order as the blocking
            // PrepayConnectionImportService, so both paths send an identical request; only the way
            // the reply is delivered differs.
            this.InvokeAsync("PrepayConnectionImportService", new object[] {
                        isImmediate,
                        NextImmediateTime,
                        LoginEmp,
                        strDealerCode}, this.PrepayConnectionImportServiceOperationCompleted, userState);
        }
        
        /// <summary>
        /// Unlike the blocking call, nothing is cast or thrown here: a failed request is reported
        /// through Error and the raw array is passed on unchanged.
        /// </summary>
        private void OnPrepayConnectionImportServiceOperationCompleted(object arg) {
            if ((this.PrepayConnectionImportServiceCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PrepayConnectionImportServiceCompleted(this, new PrepayConnectionImportServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrepayConnectionUpdate(string ImportRef, int LoginEmp, string strDealerCode) {
            // The returned DataSet is rebuilt by the XmlSerializer from the schema and data in the
            // response, so each call yields a new DataSet rather than filling one the caller
            // already holds.
            object[] results = this.Invoke("PrepayConnectionUpdate", new object[] {
                        ImportRef,
                        LoginEmp,
                        strDealerCode});
            // A nil result element gives null, so callers should check the DataSet before reading
            // its Tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionUpdateAsync(string ImportRef, int LoginEmp, string strDealerCode) {
            // Convenience overload with no userState; the request and its completion event are
            // otherwise the same as with the full overload.
            this.PrepayConnectionUpdateAsync(ImportRef, LoginEmp, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionUpdateAsync(string ImportRef, int LoginEmp, string strDealerCode, object userState) {
            // Created once per proxy instance; a new wsMain object starts with the field empty and
            // builds its own delegate on its first async call.
            if ((this.PrepayConnectionUpdateOperationCompleted == null)) {
                this.PrepayConnectionUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionUpdateOperationCompleted);
            }
            // ImportRef, LoginEmp and the dealer code are sent in the same order as the blocking
            // PrepayConnectionUpdate; swapping ImportRef and strDealerCode would still compile,
            // since both are strings, but would send each value under the wrong element.
            this.InvokeAsync("PrepayConnectionUpdate", new object[] {
                        ImportRef,
                        LoginEmp,
                        strDealerCode}, this.PrepayConnectionUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the finished PrepayConnectionUpdate request to PrepayConnectionUpdateCompleted;
        /// when nobody is subscribed, the returned DataSet and any error are lost.
        /// </summary>
        private void OnPrepayConnectionUpdateOperationCompleted(object arg) {
            if ((this.PrepayConnectionUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The userState given to the Async call comes back unchanged in the event args,
                // which lets a handler tell which request this was.
                this.PrepayConnectionUpdateCompleted(this, new PrepayConnectionUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionErrorsDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrepayConnectionErrorsDelete(string ImportRef, string strDealerCode) {
            // Only ImportRef and the dealer code are sent; the reply is still read as a DataSet
            // rather than as a count or flag.
            object[] results = this.Invoke("PrepayConnectionErrorsDelete", new object[] {
                        ImportRef,
                        strDealerCode});
            // As with the other DataSet calls, a nil result element becomes null instead of an
            // empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionErrorsDeleteAsync(string ImportRef, string strDealerCode) {
            // Starts the delete without waiting; the outcome is known only once
            // PrepayConnectionErrorsDeleteCompleted fires.
            this.PrepayConnectionErrorsDeleteAsync(ImportRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionErrorsDeleteAsync(string ImportRef, string strDealerCode, object userState) {
            // Same once-only callback setup as the other operations, kept in a field used only by
            // PrepayConnectionErrorsDelete.
            if ((this.PrepayConnectionErrorsDeleteOperationCompleted == null)) {
                this.PrepayConnectionErrorsDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionErrorsDeleteOperationCompleted);
            }
            // Two arguments in this order, matching the blocking method, so both paths build the
            // same request.
            this.InvokeAsync("PrepayConnectionErrorsDelete", new object[] {
                        ImportRef,
                        strDealerCode}, this.PrepayConnectionErrorsDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PrepayConnectionErrorsDeleteCompleted with the raw outcome; a handler should
        /// inspect Error and Cancelled before using the result.
        /// </summary>
        private void OnPrepayConnectionErrorsDeleteOperationCompleted(object arg) {
            if ((this.PrepayConnectionErrorsDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PrepayConnectionErrorsDeleteCompleted(this, new PrepayConnectionErrorsDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportErrorList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportErrorList(System.Data.DataSet dschanges, string FileRefNo, int NetworkId, string strDealerCode) {
            // The dschanges DataSet is serialized in full into the request, its schema followed by
            // a diffgram that records each row's state such as added, modified or deleted, so a
            // large DataSet makes the request large.
            object[] results = this.Invoke("ConnectionImportErrorList", new object[] {
                        dschanges,
                        FileRefNo,
                        NetworkId,
                        strDealerCode});
            // Cast of the first result element; the reply is a separate DataSet and does not
            // change the dschanges object that was sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportErrorListAsync(System.Data.DataSet dschanges, string FileRefNo, int NetworkId, string strDealerCode) {
            // Forwards with a null userState, so several ConnectionImportErrorList requests
            // started this way can't be told apart in the completion handler.
            this.ConnectionImportErrorListAsync(dschanges, FileRefNo, NetworkId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportErrorListAsync(System.Data.DataSet dschanges, string FileRefNo, int NetworkId, string strDealerCode, object userState) {
            // Built on the first async ConnectionImportErrorList call and reused by every later
            // one on this proxy.
            if ((this.ConnectionImportErrorListOperationCompleted == null)) {
                this.ConnectionImportErrorListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportErrorListOperationCompleted);
            }
            // The DataSet is serialized when the request is built, so changes made to dschanges
            // after this call returns may or may not be included; leave it untouched until the
            // event fires.
            this.InvokeAsync("ConnectionImportErrorList", new object[] {
                        dschanges,
                        FileRefNo,
                        NetworkId,
                        strDealerCode}, this.ConnectionImportErrorListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the finished request to ConnectionImportErrorListCompletedEvent, the event name
        /// style used by this and every later operation here.
        /// </summary>
        private void OnConnectionImportErrorListOperationCompleted(object arg) {
            // The outer test skips building the event args when nobody listens.
            if ((this.ConnectionImportErrorListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The ?. operator reads the event field again and skips the call if it became null
                // after the test above.
                this.ConnectionImportErrorListCompletedEvent?.Invoke(this, new ConnectionImportErrorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportSettingList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportSettingList(int NetworkId, string strDealerCode) {
            // NetworkId and the dealer code are the only inputs; the settings come back as a
            // DataSet from the first result element.
            object[] results = this.Invoke("ConnectionImportSettingList", new object[] {
                        NetworkId,
                        strDealerCode});
            // Null when the response carries a nil result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportSettingListAsync(int NetworkId, string strDealerCode) {
            // Overload without userState; the completion event fires with a null UserState.
            this.ConnectionImportSettingListAsync(NetworkId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportSettingListAsync(int NetworkId, string strDealerCode, object userState) {
            // Separate field from the Save operation, so a settings list request and a settings
            // save request can be in flight at the same time with separate handlers.
            if ((this.ConnectionImportSettingListOperationCompleted == null)) {
                this.ConnectionImportSettingListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportSettingListOperationCompleted);
            }
            // NetworkId precedes strDealerCode, the order used by the blocking call.
            this.InvokeAsync("ConnectionImportSettingList", new object[] {
                        NetworkId,
                        strDealerCode}, this.ConnectionImportSettingListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the outcome on to ConnectionImportSettingListCompletedEvent subscribers.
        /// </summary>
        private void OnConnectionImportSettingListOperationCompleted(object arg) {
            if ((this.ConnectionImportSettingListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionImportSettingListCompletedEvent?.Invoke(this, new ConnectionImportSettingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportSettingsSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportSettingsSave(System.Data.DataSet ds, string strDealerCode) {
            // Sends a DataSet and receives a different DataSet; the sent ds, including its row
            // states, is written into the request and is not updated from the reply.
            object[] results = this.Invoke("ConnectionImportSettingsSave", new object[] {
                        ds,
                        strDealerCode});
            // The reply DataSet is whatever the service returns; this proxy does not merge it back
            // into ds.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportSettingsSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            // Starts the save without blocking; the caller learns whether it worked only from the
            // completion event's Error and Cancelled.
            this.ConnectionImportSettingsSaveAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportSettingsSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // Lazily created callback for ConnectionImportSettingsSave, shared by every async save
            // on this proxy.
            if ((this.ConnectionImportSettingsSaveOperationCompleted == null)) {
                this.ConnectionImportSettingsSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportSettingsSaveOperationCompleted);
            }
            // The DataSet precedes the dealer code, as in the blocking
            // ConnectionImportSettingsSave.
            this.InvokeAsync("ConnectionImportSettingsSave", new object[] {
                        ds,
                        strDealerCode}, this.ConnectionImportSettingsSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ConnectionImportSettingsSaveCompletedEvent; without a subscriber a failed save
        /// goes unreported.
        /// </summary>
        private void OnConnectionImportSettingsSaveOperationCompleted(object arg) {
            if ((this.ConnectionImportSettingsSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionImportSettingsSaveCompletedEvent?.Invoke(this, new ConnectionImportSettingsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnknownMainSharerUpgradeMigrateTar" +
            "ifsForNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetUnknownMainSharerUpgradeMigrateTarifsForNetwork(short networkID, short TarifType, short connectionTypeID, string strDealerCode) {
            // All three numeric parameters are short, so they only hold -32768 to 32767. An int
            // must be cast explicitly before the call, and an out-of-range value wraps:
            // (short)40000 is 40000 - 65536 = -25536, which is the value that would be sent.
            object[] results = this.Invoke("GetUnknownMainSharerUpgradeMigrateTarifsForNetwork", new object[] {
                        networkID,
                        TarifType,
                        connectionTypeID,
                        strDealerCode});
            // Returns the tariff DataSet from the first result element, or null when the response
            // carries a nil element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(short networkID, short TarifType, short connectionTypeID, string strDealerCode) {
            // Forwards with a null userState; otherwise identical to the five-argument overload.
            this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(networkID, TarifType, connectionTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(short networkID, short TarifType, short connectionTypeID, string strDealerCode, object userState) {
            // Callback kept in its own field so this long-named operation's completion reaches
            // only its own handler.
            if ((this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted == null)) {
                this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted);
            }
            // networkID, TarifType, connectionTypeID and the dealer code go in that order; the
            // three shorts share a type, so a mistake in their order compiles but sends each value
            // under the wrong element.
            this.InvokeAsync("GetUnknownMainSharerUpgradeMigrateTarifsForNetwork", new object[] {
                        networkID,
                        TarifType,
                        connectionTypeID,
                        strDealerCode}, this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the outcome to GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent.
        /// </summary>
        private void OnGetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted(object arg) {
            if ((this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent?.Invoke(this, new GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportList(string FileRefNo, int NetworkId, string strDealerCode) {
            // Takes the same FileRefNo, NetworkId and dealer code as ConnectionImportHistoryList;
            // only the operation name decides which list the service returns.
            object[] results = this.Invoke("ConnectionImportList", new object[] {
                        FileRefNo,
                        NetworkId,
                        strDealerCode});
            // First result element cast to DataSet; null on a nil result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportListAsync(string FileRefNo, int NetworkId, string strDealerCode) {
            // Null userState; use the overload with userState when the list for several files is
            // requested at once.
            this.ConnectionImportListAsync(FileRefNo, NetworkId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportListAsync(string FileRefNo, int NetworkId, string strDealerCode, object userState) {
            // Created on the first async ConnectionImportList call and reused afterwards.
            if ((this.ConnectionImportListOperationCompleted == null)) {
                this.ConnectionImportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportListOperationCompleted);
            }
            // Arguments in the same order as the blocking ConnectionImportList.
            this.InvokeAsync("ConnectionImportList", new object[] {
                        FileRefNo,
                        NetworkId,
                        strDealerCode}, this.ConnectionImportListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the outcome to ConnectionImportListCompletedEvent subscribers, dropping it if
        /// there are none.
        /// </summary>
        private void OnConnectionImportListOperationCompleted(object arg) {
            if ((this.ConnectionImportListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionImportListCompletedEvent?.Invoke(this, new ConnectionImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportHistoryList(string FileRefNo, int NetworkId, string strDealerCode) {
            // Same argument shape as ConnectionImportList; the operation name sent here is the
            // only difference in the request.
            object[] results = this.Invoke("ConnectionImportHistoryList", new object[] {
                        FileRefNo,
                        NetworkId,
                        strDealerCode});
            // Returns the DataSet from the first result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportHistoryListAsync(string FileRefNo, int NetworkId, string strDealerCode) {
            // Convenience overload; its completion event carries a null UserState.
            this.ConnectionImportHistoryListAsync(FileRefNo, NetworkId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportHistoryListAsync(string FileRefNo, int NetworkId, string strDealerCode, object userState) {
            // Own callback field, so history and list requests can run together without crossing
            // results.
            if ((this.ConnectionImportHistoryListOperationCompleted == null)) {
                this.ConnectionImportHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportHistoryListOperationCompleted);
            }
            // FileRefNo, NetworkId and the dealer code, in the blocking method's order.
            this.InvokeAsync("ConnectionImportHistoryList", new object[] {
                        FileRefNo,
                        NetworkId,
                        strDealerCode}, this.ConnectionImportHistoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the finished history request to ConnectionImportHistoryListCompletedEvent.
        /// </summary>
        private void OnConnectionImportHistoryListOperationCompleted(object arg) {
            if ((this.ConnectionImportHistoryListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ConnectionImportHistoryListCompletedEvent?.Invoke(this, new ConnectionImportHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ThreeConnectionFileInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ThreeConnectionFileInsert(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // One of four insert operations with the same signature (DataSet, ImportRef, dealer
            // code); only the operation name sent decides which service operation receives the
            // data, so calling the wrong one still compiles and sends the rows to a different
            // operation.
            object[] results = this.Invoke("ThreeConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode});
            // The reply DataSet comes from the first result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ThreeConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Forwards with a null userState.
            this.ThreeConnectionFileInsertAsync(ds, ImportRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ThreeConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode, object userState) {
            // Callback field used only by ThreeConnectionFileInsert.
            if ((this.ThreeConnectionFileInsertOperationCompleted == null)) {
                this.ThreeConnectionFileInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnThreeConnectionFileInsertOperationCompleted);
            }
            // The DataSet is serialized in full with its row states, then ImportRef and the dealer
            // code follow in that order.
            this.InvokeAsync("ThreeConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode}, this.ThreeConnectionFileInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ThreeConnectionFileInsertCompletedEvent with the outcome.
        /// </summary>
        private void OnThreeConnectionFileInsertOperationCompleted(object arg) {
            if ((this.ThreeConnectionFileInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ThreeConnectionFileInsertCompletedEvent?.Invoke(this, new ThreeConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TMobileConnectionFileInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TMobileConnectionFileInsert(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Same signature as ThreeConnectionFileInsert; only the operation name differs.
            object[] results = this.Invoke("TMobileConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode});
            // First result element cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TMobileConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Overload without userState.
            this.TMobileConnectionFileInsertAsync(ds, ImportRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TMobileConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode, object userState) {
            // Once-only callback setup for TMobileConnectionFileInsert.
            if ((this.TMobileConnectionFileInsertOperationCompleted == null)) {
                this.TMobileConnectionFileInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTMobileConnectionFileInsertOperationCompleted);
            }
            // Argument order matches the blocking TMobileConnectionFileInsert.
            this.InvokeAsync("TMobileConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode}, this.TMobileConnectionFileInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the outcome to TMobileConnectionFileInsertCompletedEvent.
        /// </summary>
        private void OnTMobileConnectionFileInsertOperationCompleted(object arg) {
            if ((this.TMobileConnectionFileInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TMobileConnectionFileInsertCompletedEvent?.Invoke(this, new TMobileConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionFileInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerConnectionFileInsert(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Third insert operation with the shared signature; the operation name sent is
            // DealerConnectionFileInsert.
            object[] results = this.Invoke("DealerConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode});
            // Returns the reply DataSet or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DealerConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Forwards with a null userState.
            this.DealerConnectionFileInsertAsync(ds, ImportRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DealerConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode, object userState) {
            // Once-only callback setup for DealerConnectionFileInsert.
            if ((this.DealerConnectionFileInsertOperationCompleted == null)) {
                this.DealerConnectionFileInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerConnectionFileInsertOperationCompleted);
            }
            // Same argument order as the blocking DealerConnectionFileInsert.
            this.InvokeAsync("DealerConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode}, this.DealerConnectionFileInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the outcome to DealerConnectionFileInsertCompletedEvent.
        /// </summary>
        private void OnDealerConnectionFileInsertOperationCompleted(object arg) {
            if ((this.DealerConnectionFileInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DealerConnectionFileInsertCompletedEvent?.Invoke(this, new DealerConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OrangeConnectionFileInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet OrangeConnectionFileInsert(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Fourth insert operation with the shared signature; the operation name sent is
            // OrangeConnectionFileInsert.
            object[] results = this.Invoke("OrangeConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode});
            // First result element cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void OrangeConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode) {
            // Overload without userState.
            this.OrangeConnectionFileInsertAsync(ds, ImportRef, strDealerCode, null);
        }
        
        /// <remarks/>
        public void OrangeConnectionFileInsertAsync(System.Data.DataSet ds, string ImportRef, string strDealerCode, object userState) {
            // Once-only callback setup for OrangeConnectionFileInsert.
            if ((this.OrangeConnectionFileInsertOperationCompleted == null)) {
                this.OrangeConnectionFileInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnOrangeConnectionFileInsertOperationCompleted);
            }
            // Same argument order as the blocking OrangeConnectionFileInsert.
            this.InvokeAsync("OrangeConnectionFileInsert", new object[] {
                        ds,
                        ImportRef,
                        strDealerCode}, this.OrangeConnectionFileInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the outcome to OrangeConnectionFileInsertCompletedEvent.
        /// </summary>
        private void OnOrangeConnectionFileInsertOperationCompleted(object arg) {
            if ((this.OrangeConnectionFileInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.OrangeConnectionFileInsertCompletedEvent?.Invoke(this, new OrangeConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrepayConnectionFileInsert(System.Data.DataSet ds, string strDealerCode) {
            // Unlike the per-network inserts, no ImportRef is sent, only the DataSet and the
            // dealer code.
            object[] results = this.Invoke("PrepayConnectionFileInsert", new object[] {
                        ds,
                        strDealerCode});
            // Returns the reply DataSet from the first result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionFileInsertAsync(System.Data.DataSet ds, string strDealerCode) {
            // Forwards with a null userState.
            this.PrepayConnectionFileInsertAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionFileInsertAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // Callback field used only by the two-argument PrepayConnectionFileInsert; the
            // four-argument overload keeps its own.
            if ((this.PrepayConnectionFileInsertOperationCompleted == null)) {
                this.PrepayConnectionFileInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionFileInsertOperationCompleted);
            }
            // The DataSet precedes the dealer code, as in the blocking call.
            this.InvokeAsync("PrepayConnectionFileInsert", new object[] {
                        ds,
                        strDealerCode}, this.PrepayConnectionFileInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PrepayConnectionFileInsertCompletedEvent with the outcome.
        /// </summary>
        private void OnPrepayConnectionFileInsertOperationCompleted(object arg) {
            if ((this.PrepayConnectionFileInsertCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PrepayConnectionFileInsertCompletedEvent?.Invoke(this, new PrepayConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileInsertWithStatus", RequestElementName="PrepayConnectionFileInsertWithStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="PrepayConnectionFileInsertWithStatusResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("PrepayConnectionFileInsertWithStatusResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="PrepayConnectionFileInsert1")]
        public System.Data.DataSet PrepayConnectionFileInsert(System.Data.DataSet ds, bool bRunbyService, bool bRunImmediately, string strDealerCode) {
            // Two methods share the name PrepayConnectionFileInsert, so this overload is
            // registered under the MessageName PrepayConnectionFileInsert1 and Invoke must be
            // given that name to find it. On the wire the request and response use the elements
            // PrepayConnectionFileInsertWithStatus and
            // PrepayConnectionFileInsertWithStatusResponse, and the result element is
            // PrepayConnectionFileInsertWithStatusResult.
            object[] results = this.Invoke("PrepayConnectionFileInsert1", new object[] {
                        ds,
                        bRunbyService,
                        bRunImmediately,
                        strDealerCode});
            // First result element, read from the PrepayConnectionFileInsertWithStatusResult
            // element and cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionFileInsert1Async(System.Data.DataSet ds, bool bRunbyService, bool bRunImmediately, string strDealerCode) {
            // The 1 in the name keeps these async methods apart from the two-argument
            // PrepayConnectionFileInsertAsync overloads; userState is passed as null.
            this.PrepayConnectionFileInsert1Async(ds, bRunbyService, bRunImmediately, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionFileInsert1Async(System.Data.DataSet ds, bool bRunbyService, bool bRunImmediately, string strDealerCode, object userState) {
            // Separate callback field from the two-argument insert, so completions of the two
            // overloads raise different events.
            if ((this.PrepayConnectionFileInsert1OperationCompleted == null)) {
                this.PrepayConnectionFileInsert1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionFileInsert1OperationCompleted);
            }
            // Uses the message name PrepayConnectionFileInsert1, as the blocking overload does, so
            // the library finds the same method description for the request.
            this.InvokeAsync("PrepayConnectionFileInsert1", new object[] {
                        ds,
                        bRunbyService,
                        bRunImmediately,
                        strDealerCode}, this.PrepayConnectionFileInsert1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Relays the outcome to PrepayConnectionFileInsert1CompletedEvent, not to the two-argument
        /// insert's event.
        /// </summary>
        private void OnPrepayConnectionFileInsert1OperationCompleted(object arg) {
            if ((this.PrepayConnectionFileInsert1CompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PrepayConnectionFileInsert1CompletedEvent?.Invoke(this, new PrepayConnectionFileInsert1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrepayConnectionFileUpdate(string ImportRef, bool bRunbyService, bool bRunImmediately, string strDealerCode) {
            // Sends an ImportRef instead of a DataSet, along with the two flags and the dealer
            // code, so the request stays small whatever the number of rows involved.
            object[] results = this.Invoke("PrepayConnectionFileUpdate", new object[] {
                        ImportRef,
                        bRunbyService,
                        bRunImmediately,
                        strDealerCode});
            // Returns the reply DataSet, or null when the response carries a nil result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionFileUpdateAsync(string ImportRef, bool bRunbyService, bool bRunImmediately, string strDealerCode) {
            // Forwards with a null userState to the five-argument overload.
            this.PrepayConnectionFileUpdateAsync(ImportRef, bRunbyService, bRunImmediately, strDealerCode, null);
        }
    }
}
