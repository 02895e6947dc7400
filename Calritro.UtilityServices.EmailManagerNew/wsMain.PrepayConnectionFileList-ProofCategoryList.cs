/*
 * Client proxy that sends SOAP document/literal requests to a remote web service and returns the
 * decoded replies, mostly as DataSets. Each operation follows one shape. A blocking method passes
 * an argument array to Invoke and casts element 0 of the reply. A short Async overload forwards a
 * null userState. The full Async overload builds its SendOrPostCallback once into a per-operation
 * field and starts InvokeAsync, and a private handler turns InvokeCompletedEventArgs into typed
 * event args and raises that operation's event. Every operation sends the dealer code as its last
 * argument, and the name strings, argument order and attribute on each blocking method must stay
 * aligned.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void PrepayConnectionFileUpdateAsync(string ImportRef, bool bRunbyService, bool bRunImmediately, string strDealerCode, object userState) {
            // The callback is created on the first asynchronous PrepayConnectionFileUpdate call
            // and kept in the field. Every later call on this proxy reuses that one delegate
            // instead of allocating a new one each time.
            if ((this.PrepayConnectionFileUpdateOperationCompleted == null)) {
                // The delegate is bound to this instance's handler, so completions always come
                // back to this proxy's event and not to any other proxy object.
                this.PrepayConnectionFileUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionFileUpdateOperationCompleted);
            }
            // InvokeAsync returns at once without waiting for the reply. The base class matches
            // the four boxed values by position to the parameters of the method named by the
            // string. Swapping the two bools would therefore send each value to the other's slot
            // with no compile error. userState keys the pending call, so the base class rejects a
            // second call with the same state while the first is still outstanding.
            this.InvokeAsync("PrepayConnectionFileUpdate", new object[] {
                        ImportRef,
                        bRunbyService,
                        bRunImmediately,
                        strDealerCode}, this.PrepayConnectionFileUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished PrepayConnectionFileUpdate call. The base class posts it
        /// through the SynchronizationContext captured when the call started, so in a UI
        /// application it runs on the UI thread. The argument is an InvokeCompletedEventArgs
        /// whether the call succeeded, failed or was cancelled.
        /// </summary>
        private void OnPrepayConnectionFileUpdateOperationCompleted(object arg) {
            // With no subscriber attached at completion time, the reply and any Error are dropped
            // here, and nothing is thrown back to the code that started the call.
            if ((this.PrepayConnectionFileUpdateCompletedEvent != null)) {
                // The cast holds because the base class builds this argument itself for every
                // callback it posts.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The ?. reads the event again, so a handler removed after the check above is
                // skipped. Results is passed whole rather than as element 0, leaving the event
                // args type to pick out the return value. A failure arrives as Error instead of
                // being thrown on this thread.
                this.PrepayConnectionFileUpdateCompletedEvent?.Invoke(this, new PrepayConnectionFileUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PrepayConnectionFileList(int ID, string strDealerCode) {
            // Blocks the calling thread until the reply arrives or the proxy's Timeout expires. ID
            // and strDealerCode are written as child elements of the wrapped request in this
            // order. A SOAP fault returned by the server surfaces as a SoapException thrown from
            // this call.
            object[] results = this.Invoke("PrepayConnectionFileList", new object[] {
                        ID,
                        strDealerCode});
            // Element 0 is the operation's single return value. The cast passes null through if
            // the reply holds no DataSet and throws InvalidCastException for any other type. The
            // DataSet is built from the reply XML, so it is a new object owned by the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PrepayConnectionFileListAsync(int ID, string strDealerCode) {
            // Passing null as userState gives every call through this overload the same state key.
            // A second PrepayConnectionFileList started this way before the first completes is
            // refused by the base class, so overlapping calls need the longer overload with a
            // distinct state each.
            this.PrepayConnectionFileListAsync(ID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PrepayConnectionFileListAsync(int ID, string strDealerCode, object userState) {
            // The null test makes the delegate creation happen only once per proxy; after that the
            // stored callback is handed straight to InvokeAsync.
            if ((this.PrepayConnectionFileListOperationCompleted == null)) {
                this.PrepayConnectionFileListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPrepayConnectionFileListOperationCompleted);
            }
            // The string must equal the blocking method's name, because the base class reads that
            // method's SOAP attribute and parameter list to build the message. ID and
            // strDealerCode follow that parameter order.
            this.InvokeAsync("PrepayConnectionFileList", new object[] {
                        ID,
                        strDealerCode}, this.PrepayConnectionFileListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Results reach a caller only if a listener is attached to
        /// PrepayConnectionFileListCompletedEvent when the reply arrives. A listener attached later
        /// misses that reply, because nothing here stores it.
        /// </summary>
        private void OnPrepayConnectionFileListOperationCompleted(object arg) {
            if ((this.PrepayConnectionFileListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled and Error travel alongside Results, so subscribers should check them
                // before reading any result from the typed args.
                this.PrepayConnectionFileListCompletedEvent?.Invoke(this, new PrepayConnectionFileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemSearchForDealer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemSearchForDealer(string TrackableNo, string strDealerCode) {
            // TrackableNo and strDealerCode are both strings, so swapping them still compiles. The
            // array order alone decides which server parameter receives the trackable number. For
            // example, arguments meant as item A under dealer D would instead search for D under
            // dealer A.
            object[] results = this.Invoke("TrackableItemSearchForDealer", new object[] {
                        TrackableNo,
                        strDealerCode});
            // A null reply element passes through this cast unchanged, so callers reading Tables
            // on the result should test it for null first.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemSearchForDealerAsync(string TrackableNo, string strDealerCode) {
            // Forwards with a null state, so only one search started through this overload can be
            // pending at a time on this proxy.
            this.TrackableItemSearchForDealerAsync(TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemSearchForDealerAsync(string TrackableNo, string strDealerCode, object userState) {
            if ((this.TrackableItemSearchForDealerOperationCompleted == null)) {
                this.TrackableItemSearchForDealerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemSearchForDealerOperationCompleted);
            }
            // Arguments go in the same order as the blocking call. The found rows later reach
            // subscribers of TrackableItemSearchForDealerCompletedEvent rather than this caller,
            // since this method returns nothing.
            this.InvokeAsync("TrackableItemSearchForDealer", new object[] {
                        TrackableNo,
                        strDealerCode}, this.TrackableItemSearchForDealerOperationCompleted, userState);
        }
        
        private void OnTrackableItemSearchForDealerOperationCompleted(object arg) {
            if ((this.TrackableItemSearchForDealerCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is carried over from the start of the call, letting a subscriber tell
                // several searches in flight apart when each was started with its own state
                // object.
                this.TrackableItemSearchForDealerCompletedEvent?.Invoke(this, new TrackableItemSearchForDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCodeUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierCodeUpdate(System.Data.DataSet ds, int inetwork, string strDealerCode) {
            // ds is written into the request as XML together with its schema, so only its data and
            // schema reach the server. The caller's ds is not altered by the server's work, and
            // any outcome must be read from the returned DataSet.
            object[] results = this.Invoke("ProductSupplierCodeUpdate", new object[] {
                        ds,
                        inetwork,
                        strDealerCode});
            // The returned DataSet is a separate object from ds. Merging it back into the caller's
            // data, if needed, is left to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductSupplierCodeUpdateAsync(System.Data.DataSet ds, int inetwork, string strDealerCode) {
            // Same null-state forwarding as the other short overloads, with ds, inetwork and
            // strDealerCode passed through unchanged.
            this.ProductSupplierCodeUpdateAsync(ds, inetwork, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductSupplierCodeUpdateAsync(System.Data.DataSet ds, int inetwork, string strDealerCode, object userState) {
            if ((this.ProductSupplierCodeUpdateOperationCompleted == null)) {
                this.ProductSupplierCodeUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCodeUpdateOperationCompleted);
            }
            // inetwork sits in the middle as a plain int and is always sent, zero included. For
            // example, ProductSupplierCodeUpdateAsync(ds, 3, code, token) sends ds, 3 and code in
            // that order and keys the pending call by token.
            this.InvokeAsync("ProductSupplierCodeUpdate", new object[] {
                        ds,
                        inetwork,
                        strDealerCode}, this.ProductSupplierCodeUpdateOperationCompleted, userState);
        }
        
        private void OnProductSupplierCodeUpdateOperationCompleted(object arg) {
            if ((this.ProductSupplierCodeUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args receive Results unopened, so the updated DataSet sits at index 0
                // there, just as in the blocking call.
                this.ProductSupplierCodeUpdateCompletedEvent?.Invoke(this, new ProductSupplierCodeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectNetworkDealerForImport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelectNetworkDealerForImport(string strDealerCode) {
            // Only the dealer code is sent, but Invoke still needs an array, here with one
            // element, because it always takes the full parameter list.
            object[] results = this.Invoke("SelectNetworkDealerForImport", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelectNetworkDealerForImportAsync(string strDealerCode) {
            // The null state here means a second call through this overload fails while one is
            // still pending.
            this.SelectNetworkDealerForImportAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SelectNetworkDealerForImportAsync(string strDealerCode, object userState) {
            if ((this.SelectNetworkDealerForImportOperationCompleted == null)) {
                this.SelectNetworkDealerForImportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelectNetworkDealerForImportOperationCompleted);
            }
            // The one-element array again mirrors the blocking method's single parameter, which
            // the base class uses for serialization.
            this.InvokeAsync("SelectNetworkDealerForImport", new object[] {
                        strDealerCode}, this.SelectNetworkDealerForImportOperationCompleted, userState);
        }
        
        private void OnSelectNetworkDealerForImportOperationCompleted(object arg) {
            if ((this.SelectNetworkDealerForImportCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers of SelectNetworkDealerForImportCompletedEvent run on the context
                // captured when the call began, not on a network thread.
                this.SelectNetworkDealerForImportCompletedEvent?.Invoke(this, new SelectNetworkDealerForImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportMandatoryFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportMandatoryFieldList(int NetworkId, string strDealerCode) {
            // NetworkId precedes strDealerCode in the request. Being an int, it is always written,
            // so a NetworkId of 0 is sent as 0 rather than left out.
            object[] results = this.Invoke("ConnectionImportMandatoryFieldList", new object[] {
                        NetworkId,
                        strDealerCode});
            // The reply arrives as a DataSet at element 0; a missing value comes back as null
            // rather than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportMandatoryFieldListAsync(int NetworkId, string strDealerCode) {
            this.ConnectionImportMandatoryFieldListAsync(NetworkId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportMandatoryFieldListAsync(int NetworkId, string strDealerCode, object userState) {
            // Builds this operation's callback on first use only; later calls reuse the stored
            // delegate.
            if ((this.ConnectionImportMandatoryFieldListOperationCompleted == null)) {
                this.ConnectionImportMandatoryFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportMandatoryFieldListOperationCompleted);
            }
            // The operation name and the argument order here must match
            // ConnectionImportMandatoryFieldList above, or the request is built from the wrong
            // method signature.
            this.InvokeAsync("ConnectionImportMandatoryFieldList", new object[] {
                        NetworkId,
                        strDealerCode}, this.ConnectionImportMandatoryFieldListOperationCompleted, userState);
        }
        
        private void OnConnectionImportMandatoryFieldListOperationCompleted(object arg) {
            if ((this.ConnectionImportMandatoryFieldListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is passed on rather than thrown, so a failed call shows up only through
                // the event args' Error.
                this.ConnectionImportMandatoryFieldListCompletedEvent?.Invoke(this, new ConnectionImportMandatoryFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveConnectionConfiguration", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveConnectionConfiguration(System.Data.DataSet dsChanges, string strDealerCode) {
            // DataSet XML serialization writes a diffgram, which carries each row's state and
            // original values. Calling AcceptChanges on dsChanges before this call returns every
            // row to Unchanged, so the request would then hold no pending changes.
            object[] results = this.Invoke("SaveConnectionConfiguration", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is a different DataSet from dsChanges, and dsChanges itself is not updated
            // by this call. The caller must merge or replace its own copy to reflect what the
            // server saved.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveConnectionConfigurationAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes the same dsChanges reference on, and the async call reads it only when it
            // serializes the request. Changing dsChanges right after this returns may race with
            // that serialization.
            this.SaveConnectionConfigurationAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveConnectionConfigurationAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveConnectionConfigurationOperationCompleted == null)) {
                this.SaveConnectionConfigurationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveConnectionConfigurationOperationCompleted);
            }
            // The argument order matches the blocking method: changes first, dealer code last.
            this.InvokeAsync("SaveConnectionConfiguration", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveConnectionConfigurationOperationCompleted, userState);
        }
        
        private void OnSaveConnectionConfigurationOperationCompleted(object arg) {
            if ((this.SaveConnectionConfigurationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The saved result reaches subscribers through
                // SaveConnectionConfigurationCompletedEvent, at index 0 of the Results array in
                // the typed args.
                this.SaveConnectionConfigurationCompletedEvent?.Invoke(this, new SaveConnectionConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveItemReceivingConfiguration", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveItemReceivingConfiguration(System.Data.DataSet dsChanges, string strDealerCode) {
            // This has the same two-argument layout as SaveConnectionConfiguration, but the
            // different name string sends it to a separate server operation. Copying the method
            // while leaving the old string would call the wrong operation.
            object[] results = this.Invoke("SaveItemReceivingConfiguration", new object[] {
                        dsChanges,
                        strDealerCode});
            // As with the other save calls, the returned DataSet is new, and dsChanges keeps its
            // own row states after the call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveItemReceivingConfigurationAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveItemReceivingConfigurationAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveItemReceivingConfigurationAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveItemReceivingConfigurationOperationCompleted == null)) {
                this.SaveItemReceivingConfigurationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveItemReceivingConfigurationOperationCompleted);
            }
            // The SOAP action and namespaces come from the blocking method's attribute, found
            // through this name, so the attribute and the string must change together.
            this.InvokeAsync("SaveItemReceivingConfiguration", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveItemReceivingConfigurationOperationCompleted, userState);
        }
        
        private void OnSaveItemReceivingConfigurationOperationCompleted(object arg) {
            if ((this.SaveItemReceivingConfigurationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // With no listener on SaveItemReceivingConfigurationCompletedEvent, the outcome of
                // this save, including any error, is not reported anywhere.
                this.SaveItemReceivingConfigurationCompletedEvent?.Invoke(this, new SaveItemReceivingConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveConnectionConfigurationDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveConnectionConfigurationDetail(System.Data.DataSet dsChanges, string strDealerCode) {
            // Only the DataSet passed in is sent. Passing the result of GetChanges() sends just
            // the changed rows instead of the whole set.
            object[] results = this.Invoke("SaveConnectionConfigurationDetail", new object[] {
                        dsChanges,
                        strDealerCode});
            // The result comes from the server's reply, not from dsChanges, so callers that need
            // the saved state must use this return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveConnectionConfigurationDetailAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveConnectionConfigurationDetailAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveConnectionConfigurationDetailAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveConnectionConfigurationDetailOperationCompleted == null)) {
                this.SaveConnectionConfigurationDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveConnectionConfigurationDetailOperationCompleted);
            }
            // The name string carries the Detail suffix, which separates this operation from
            // SaveConnectionConfiguration. Dropping the suffix would reach the other operation
            // with the same argument layout.
            this.InvokeAsync("SaveConnectionConfigurationDetail", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveConnectionConfigurationDetailOperationCompleted, userState);
        }
        
        private void OnSaveConnectionConfigurationDetailOperationCompleted(object arg) {
            if ((this.SaveConnectionConfigurationDetailCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState lets one subscriber match each completed detail save to the call that
                // started it.
                this.SaveConnectionConfigurationDetailCompletedEvent?.Invoke(this, new SaveConnectionConfigurationDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveItemReceivingConfigurationDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveItemReceivingConfigurationDetail(System.Data.DataSet dsChanges, string strDealerCode) {
            // The string must match this method's name exactly because Invoke looks the method up
            // by it. A near-miss name shows up only at run time, not at compile time.
            object[] results = this.Invoke("SaveItemReceivingConfigurationDetail", new object[] {
                        dsChanges,
                        strDealerCode});
            // The element at index 0 is the only value in the reply, so the cast is the whole
            // decoding step.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveItemReceivingConfigurationDetailAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveItemReceivingConfigurationDetailAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveItemReceivingConfigurationDetailAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveItemReceivingConfigurationDetailOperationCompleted == null)) {
                this.SaveItemReceivingConfigurationDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveItemReceivingConfigurationDetailOperationCompleted);
            }
            // Same arguments as the blocking call; the reply is handed to
            // OnSaveItemReceivingConfigurationDetailOperationCompleted on the captured context.
            this.InvokeAsync("SaveItemReceivingConfigurationDetail", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveItemReceivingConfigurationDetailOperationCompleted, userState);
        }
        
        private void OnSaveItemReceivingConfigurationDetailOperationCompleted(object arg) {
            if ((this.SaveItemReceivingConfigurationDetailCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args are built even for a cancelled call, so subscribers must check
                // Cancelled before trusting Results.
                this.SaveItemReceivingConfigurationDetailCompletedEvent?.Invoke(this, new SaveItemReceivingConfigurationDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionConfigurationList(int networkId, int ConnectionConfigurationId, string strDealerCode) {
            // networkId and ConnectionConfigurationId are both int, so swapping them compiles. For
            // example, (7, 12, code) asks for network 7 and configuration 12, while (12, 7, code)
            // asks for network 12 and configuration 7.
            object[] results = this.Invoke("ConnectionConfigurationList", new object[] {
                        networkId,
                        ConnectionConfigurationId,
                        strDealerCode});
            // The DataSet at index 0 is what the server returned for this pair of ids and the
            // dealer code.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionConfigurationListAsync(int networkId, int ConnectionConfigurationId, string strDealerCode) {
            // Forwards with a null state; the three values keep their order through to the
            // four-argument overload.
            this.ConnectionConfigurationListAsync(networkId, ConnectionConfigurationId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionConfigurationListAsync(int networkId, int ConnectionConfigurationId, string strDealerCode, object userState) {
            if ((this.ConnectionConfigurationListOperationCompleted == null)) {
                this.ConnectionConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionConfigurationListOperationCompleted);
            }
            // Both ints are always serialized, so a value of 0 reaches the server as 0 and is not
            // omitted.
            this.InvokeAsync("ConnectionConfigurationList", new object[] {
                        networkId,
                        ConnectionConfigurationId,
                        strDealerCode}, this.ConnectionConfigurationListOperationCompleted, userState);
        }
        
        private void OnConnectionConfigurationListOperationCompleted(object arg) {
            if ((this.ConnectionConfigurationListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // ConnectionConfigurationListCompletedEvent receives the Results array whole, with
                // the DataSet at index 0.
                this.ConnectionConfigurationListCompletedEvent?.Invoke(this, new ConnectionConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierConfigurationList(int SupplierId, int ConfigId, string strDealerCode) {
            // SupplierId goes before ConfigId. Both are int, so only the position in this array
            // tells the server which is which.
            object[] results = this.Invoke("SupplierConfigurationList", new object[] {
                        SupplierId,
                        ConfigId,
                        strDealerCode});
            // Like the other list calls, this returns a new DataSet decoded from the reply, or
            // null if the reply element is empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierConfigurationListAsync(int SupplierId, int ConfigId, string strDealerCode) {
            this.SupplierConfigurationListAsync(SupplierId, ConfigId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierConfigurationListAsync(int SupplierId, int ConfigId, string strDealerCode, object userState) {
            if ((this.SupplierConfigurationListOperationCompleted == null)) {
                this.SupplierConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierConfigurationListOperationCompleted);
            }
            // The order SupplierId, ConfigId, strDealerCode must stay the same as the blocking
            // method's parameters.
            this.InvokeAsync("SupplierConfigurationList", new object[] {
                        SupplierId,
                        ConfigId,
                        strDealerCode}, this.SupplierConfigurationListOperationCompleted, userState);
        }
        
        private void OnSupplierConfigurationListOperationCompleted(object arg) {
            if ((this.SupplierConfigurationListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Any exception from the call is in invokeArgs.Error, and subscribers see it only
                // through the typed args.
                this.SupplierConfigurationListCompletedEvent?.Invoke(this, new SupplierConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportMapList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionImportMapList(string strDealerCode) {
            // Takes only the dealer code, so the request holds a single parameter element.
            object[] results = this.Invoke("ConnectionImportMapList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionImportMapListAsync(string strDealerCode) {
            this.ConnectionImportMapListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionImportMapListAsync(string strDealerCode, object userState) {
            if ((this.ConnectionImportMapListOperationCompleted == null)) {
                this.ConnectionImportMapListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionImportMapListOperationCompleted);
            }
            // A one-element array, matching ConnectionImportMapList's single parameter.
            this.InvokeAsync("ConnectionImportMapList", new object[] {
                        strDealerCode}, this.ConnectionImportMapListOperationCompleted, userState);
        }
        
        private void OnConnectionImportMapListOperationCompleted(object arg) {
            if ((this.ConnectionImportMapListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Delivered through ConnectionImportMapListCompletedEvent on the context captured
                // at the start of the call.
                this.ConnectionImportMapListCompletedEvent?.Invoke(this, new ConnectionImportMapListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MapEventTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MapEventTypeList(string strDealerCode) {
            // Also dealer-code-only; it returns a DataSet decoded from the reply.
            object[] results = this.Invoke("MapEventTypeList", new object[] {
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MapEventTypeListAsync(string strDealerCode) {
            this.MapEventTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void MapEventTypeListAsync(string strDealerCode, object userState) {
            if ((this.MapEventTypeListOperationCompleted == null)) {
                this.MapEventTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMapEventTypeListOperationCompleted);
            }
            // The reply will come back through MapEventTypeListCompleted, which has no Event
            // suffix.
            this.InvokeAsync("MapEventTypeList", new object[] {
                        strDealerCode}, this.MapEventTypeListOperationCompleted, userState);
        }
        
        private void OnMapEventTypeListOperationCompleted(object arg) {
            // This operation's event is named MapEventTypeListCompleted, without the Event suffix
            // used by the operations above, so subscribers must attach to that name.
            if ((this.MapEventTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers run synchronously on the posting context, and this handler returns
                // only after all of them finish.
                this.MapEventTypeListCompleted(this, new MapEventTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductImportList(int iProductStatusID, string strDealerCode) {
            // iProductStatusID is the only filter besides the dealer code. As an int it is always
            // written, so a status of 0 is sent as 0.
            object[] results = this.Invoke("ProductImportList", new object[] {
                        iProductStatusID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductImportListAsync(int iProductStatusID, string strDealerCode) {
            this.ProductImportListAsync(iProductStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductImportListAsync(int iProductStatusID, string strDealerCode, object userState) {
            if ((this.ProductImportListOperationCompleted == null)) {
                this.ProductImportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductImportListOperationCompleted);
            }
            // The order iProductStatusID then strDealerCode follows the blocking method, which the
            // base class finds through this name.
            this.InvokeAsync("ProductImportList", new object[] {
                        iProductStatusID,
                        strDealerCode}, this.ProductImportListOperationCompleted, userState);
        }
        
        private void OnProductImportListOperationCompleted(object arg) {
            if ((this.ProductImportListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // ProductImportListCompleted also lacks the Event suffix, and it is raised only
                // when a subscriber is attached.
                this.ProductImportListCompleted(this, new ProductImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductImportSave(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode) {
            // boolIsNewProductEntry sits between the DataSet and the dealer code. As a bool it is
            // always sent, false included.
            object[] results = this.Invoke("ProductImportSave", new object[] {
                        dsProductImport,
                        boolIsNewProductEntry,
                        strDealerCode});
            // This operation returns bool rather than a DataSet. Element 0 is unboxed, so the
            // caller gets true or false, and a reply value of any other type throws
            // InvalidCastException.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ProductImportSaveAsync(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode) {
            // Null-state forwarding; the same limit of one pending call per state applies.
            this.ProductImportSaveAsync(dsProductImport, boolIsNewProductEntry, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductImportSaveAsync(System.Data.DataSet dsProductImport, bool boolIsNewProductEntry, string strDealerCode, object userState) {
            if ((this.ProductImportSaveOperationCompleted == null)) {
                this.ProductImportSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductImportSaveOperationCompleted);
            }
            // dsProductImport is read when the request is serialized, so changes made to it while
            // the call is pending can race with that.
            this.InvokeAsync("ProductImportSave", new object[] {
                        dsProductImport,
                        boolIsNewProductEntry,
                        strDealerCode}, this.ProductImportSaveOperationCompleted, userState);
        }
        
        private void OnProductImportSaveOperationCompleted(object arg) {
            if ((this.ProductImportSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args get the whole Results array, with the bool at index 0, the same
                // place the blocking call reads it.
                this.ProductImportSaveCompleted(this, new ProductImportSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectProductImport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SelectProductImport(int iProductImportID, string strDealerCode) {
            // iProductImportID picks the import record to read, and the dealer code follows it as
            // in every operation here.
            object[] results = this.Invoke("SelectProductImport", new object[] {
                        iProductImportID,
                        strDealerCode});
            // A new DataSet is decoded from the reply, separate from any earlier result for the
            // same id.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SelectProductImportAsync(int iProductImportID, string strDealerCode) {
            this.SelectProductImportAsync(iProductImportID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SelectProductImportAsync(int iProductImportID, string strDealerCode, object userState) {
            if ((this.SelectProductImportOperationCompleted == null)) {
                this.SelectProductImportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSelectProductImportOperationCompleted);
            }
            // The name string and the two-value order match SelectProductImport above.
            this.InvokeAsync("SelectProductImport", new object[] {
                        iProductImportID,
                        strDealerCode}, this.SelectProductImportOperationCompleted, userState);
        }
        
        private void OnSelectProductImportOperationCompleted(object arg) {
            if ((this.SelectProductImportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // SelectProductImportCompleted gets the reply on the captured context; with no
                // subscriber it is discarded.
                this.SelectProductImportCompleted(this, new SelectProductImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProofCategoryList(int ProofCategoryID, string strDealerCode) {
            // ProofCategoryID is sent first as an int, so 0 goes over the wire as 0.
            object[] results = this.Invoke("ProofCategoryList", new object[] {
                        ProofCategoryID,
                        strDealerCode});
            // The cast is the only decoding step, and a null reply element yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProofCategoryListAsync(int ProofCategoryID, string strDealerCode) {
            // Forwards with a null state, so overlapping calls through this overload collide on
            // the same key.
            this.ProofCategoryListAsync(ProofCategoryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProofCategoryListAsync(int ProofCategoryID, string strDealerCode, object userState) {
            if ((this.ProofCategoryListOperationCompleted == null)) {
                this.ProofCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProofCategoryListOperationCompleted);
            }
            // The order ProofCategoryID, strDealerCode follows ProofCategoryList, which the base
            // class finds through this string.
            this.InvokeAsync("ProofCategoryList", new object[] {
                        ProofCategoryID,
                        strDealerCode}, this.ProofCategoryListOperationCompleted, userState);
        }
        
        private void OnProofCategoryListOperationCompleted(object arg) {
            if ((this.ProofCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ProofCategoryListCompleted directly after the null check, passing
                // Results, Error, Cancelled and UserState unchanged.
                this.ProofCategoryListCompleted(this, new ProofCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
