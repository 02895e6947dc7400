#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ConnectionDefinitionDelete(System.Data.DataSet dsChanges, string strDealerCode) {
            // Invoke finds this method's SOAP metadata by the name string, so the string must stay
            // identical to the C# method name. The array is serialized in the order given, so it
            // must match the parameter list: dsChanges first, then strDealerCode. The call blocks
            // until the reply arrives. A SOAP fault from the server is thrown here as a
            // SoapException, and a transport failure as a WebException.
            object[] results = this.Invoke("ConnectionDefinitionDelete", new object[] {
                        dsChanges,
                        strDealerCode});
            // Element 0 is the operation's return value, unboxed to bool, so the caller gets only
            // a flag and no refreshed DataSet; every other operation here returns a DataSet.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionDeleteAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes null as userState, so the completion event's UserState is null and handlers
            // can't tell concurrent calls of this operation apart by state.
            this.ConnectionDefinitionDeleteAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionDeleteAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback delegate is built on the first async call only and then kept in the
            // field, so later calls reuse the same instance.
            if ((this.ConnectionDefinitionDeleteOperationCompleted == null)) {
                // The delegate targets the private completion handler, which InvokeAsync posts
                // back through the SynchronizationContext that was current when the call started;
                // in a UI app that is normally the UI thread, so handlers may touch controls
                // directly.
                this.ConnectionDefinitionDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionDeleteOperationCompleted);
            }
            // Returns at once while the request runs in the background. It shares
            // ConnectionDefinitionDelete's metadata with the blocking call, so the array order
            // must stay the same as there.
            this.InvokeAsync("ConnectionDefinitionDelete", new object[] {
                        dsChanges,
                        strDealerCode}, this.ConnectionDefinitionDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per finished async call, whether it succeeded, failed or was cancelled; arg is
        /// the InvokeCompletedEventArgs that InvokeAsync supplies.
        /// </summary>
        private void OnConnectionDefinitionDeleteOperationCompleted(object arg) {
            // With no subscriber to ConnectionDefinitionDeleteCompleted, the outcome is dropped
            // without notice, including any error, so callers must subscribe before starting the
            // call.
            if ((this.ConnectionDefinitionDeleteCompleted != null)) {
                // The cast is needed because SendOrPostCallback only passes an object; InvokeAsync
                // always hands this callback an InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is the raw response array, with the bool at element 0. Error and
                // Cancelled are copied through unchanged, so a handler should check them before
                // relying on the result.
                this.ConnectionDefinitionDeleteCompleted(this, new ConnectionDefinitionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionCommissionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionCommissionSave(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Sends dsChanges, then the definition ID, then strDealerCode; the int is boxed into
            // the array and written as an element named after the parameter, so renaming the
            // parameter changes what the server receives.
            object[] results = this.Invoke("ConnectionDefinitionCommissionSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode});
            // The reply DataSet is returned as the server built it; a null reply element casts to
            // null without error, so callers binding it should check for null first.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionCommissionSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Convenience overload that starts the save with a null userState.
            this.ConnectionDefinitionCommissionSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionCommissionSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode, object userState) {
            // Creates the completion delegate only on the first async save and keeps it for every
            // later one.
            if ((this.ConnectionDefinitionCommissionSaveOperationCompleted == null)) {
                // Wires the delegate to OnConnectionDefinitionCommissionSaveOperationCompleted,
                // which raises the public event on the caller's synchronization context.
                this.ConnectionDefinitionCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionCommissionSaveOperationCompleted);
            }
            // Starts the save without blocking; the result arrives only through
            // ConnectionDefinitionCommissionSaveCompleted, never as a return value.
            this.InvokeAsync("ConnectionDefinitionCommissionSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionCommissionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the commission save; it does nothing but translate and forward
        /// the outcome.
        /// </summary>
        private void OnConnectionDefinitionCommissionSaveOperationCompleted(object arg) {
            // Skips the event when no handler is attached, so a failed async save with no
            // subscriber goes unnoticed.
            if ((this.ConnectionDefinitionCommissionSaveCompleted != null)) {
                // Unwraps the generic completion data; Results[0] holds the DataSet returned by
                // the server.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes this client as sender, so one handler shared by several wsMain instances
                // can tell which instance finished.
                this.ConnectionDefinitionCommissionSaveCompleted(this, new ConnectionDefinitionCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionComponentForCompo" +
            "nentID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListConnectionDefinitionComponentForComponentID(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Sends the component ID rather than a definition ID, followed by the dealer code; the
            // element names on the wire come from the parameter names.
            object[] results = this.Invoke("ListConnectionDefinitionComponentForComponentID", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode});
            // Returns the DataSet for the single component ID; a null reply stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListConnectionDefinitionComponentForComponentIDAsync(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Starts the lookup with no userState, so handlers get UserState null.
            this.ListConnectionDefinitionComponentForComponentIDAsync(iConnectionDefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListConnectionDefinitionComponentForComponentIDAsync(int iConnectionDefinitionComponentID, string strDealerCode, object userState) {
            // The delegate is cached in a field after the first call and is not rebuilt on later
            // calls.
            if ((this.ListConnectionDefinitionComponentForComponentIDOperationCompleted == null)) {
                // Binds the handler that turns the raw completion data into
                // ListConnectionDefinitionComponentForComponentIDCompletedEventArgs.
                this.ListConnectionDefinitionComponentForComponentIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListConnectionDefinitionComponentForComponentIDOperationCompleted);
            }
            // Queues the request and returns; overlapping calls each fire the Completed event when
            // they finish, in completion order rather than call order.
            this.InvokeAsync("ListConnectionDefinitionComponentForComponentID", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode}, this.ListConnectionDefinitionComponentForComponentIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after the background lookup ends; arg always comes from InvokeAsync.
        /// </summary>
        private void OnListConnectionDefinitionComponentForComponentIDOperationCompleted(object arg) {
            // No subscriber means the fetched DataSet or error is discarded.
            if ((this.ListConnectionDefinitionComponentForComponentIDCompleted != null)) {
                // Cast from object to the completion args that InvokeAsync passes to every
                // callback it posts.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies Results, Error, Cancelled and UserState unchanged into the typed args.
                this.ListConnectionDefinitionComponentForComponentIDCompleted(this, new ListConnectionDefinitionComponentForComponentIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponetList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponetList(int iConnectionDefinitionID, string strDealerCode) {
            // The operation name string is what Invoke looks up and what goes into the SOAPAction
            // header, so it must be kept exactly as written even if the C# method is renamed.
            object[] results = this.Invoke("ConnectionDefinitionComponetList", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode});
            // Returns the server's component list for the definition ID as a DataSet, or null if
            // the reply carries none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponetListAsync(int iConnectionDefinitionID, string strDealerCode) {
            // Forwards with a null userState to the four-argument overload.
            this.ConnectionDefinitionComponetListAsync(iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponetListAsync(int iConnectionDefinitionID, string strDealerCode, object userState) {
            // First async call only: stores a SendOrPostCallback for reuse.
            if ((this.ConnectionDefinitionComponetListOperationCompleted == null)) {
                // The stored delegate is an instance method, so the completion always runs against
                // this client object.
                this.ConnectionDefinitionComponetListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponetListOperationCompleted);
            }
            // The background request uses the same name string and argument order as the blocking
            // call.
            this.InvokeAsync("ConnectionDefinitionComponetList", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionComponetListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler; it runs on the context captured at the start of the call.
        /// </summary>
        private void OnConnectionDefinitionComponetListOperationCompleted(object arg) {
            // Checks for subscribers so that raising the event can't throw a
            // NullReferenceException when none are attached.
            if ((this.ConnectionDefinitionComponetListCompleted != null)) {
                // arg is always an InvokeCompletedEventArgs because InvokeAsync builds it.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionDefinitionComponetListCompleted with the list DataSet in
                // Results[0].
                this.ConnectionDefinitionComponetListCompleted(this, new ConnectionDefinitionComponetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponetProductClassLi" +
            "st", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponetProductClassList(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Sends the component ID and dealer code and blocks until the product-class DataSet
            // comes back.
            object[] results = this.Invoke("ConnectionDefinitionComponetProductClassList", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode});
            // The cast fails only if the reply is not a DataSet; a null reply passes through as
            // null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponetProductClassListAsync(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Starts the async product-class list with no userState.
            this.ConnectionDefinitionComponetProductClassListAsync(iConnectionDefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponetProductClassListAsync(int iConnectionDefinitionComponentID, string strDealerCode, object userState) {
            // Same lazy setup as the other operations: the delegate is created on first use and
            // kept.
            if ((this.ConnectionDefinitionComponetProductClassListOperationCompleted == null)) {
                // Points the delegate at the private product-class completion handler.
                this.ConnectionDefinitionComponetProductClassListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponetProductClassListOperationCompleted);
            }
            // Non-blocking; the caller must wait for the Completed event to get the DataSet.
            this.InvokeAsync("ConnectionDefinitionComponetProductClassList", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode}, this.ConnectionDefinitionComponetProductClassListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the outcome of an async product-class list.
        /// </summary>
        private void OnConnectionDefinitionComponetProductClassListOperationCompleted(object arg) {
            // When no handler is subscribed, the call's result and any error are lost.
            if ((this.ConnectionDefinitionComponetProductClassListCompleted != null)) {
                // Unwraps the generic completion args that InvokeAsync posts.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw results in
                // ConnectionDefinitionComponetProductClassListCompletedEventArgs for typed access.
                this.ConnectionDefinitionComponetProductClassListCompleted(this, new ConnectionDefinitionComponetProductClassListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentCommissionLis" +
            "t", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponentCommissionList(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Fetches commission rows for one component; the arguments are the component ID and
            // then the dealer code.
            object[] results = this.Invoke("ConnectionDefinitionComponentCommissionList", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode});
            // Returns the commission DataSet, or null if the server sends none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentCommissionListAsync(int iConnectionDefinitionComponentID, string strDealerCode) {
            // Short overload; userState defaults to null.
            this.ConnectionDefinitionComponentCommissionListAsync(iConnectionDefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentCommissionListAsync(int iConnectionDefinitionComponentID, string strDealerCode, object userState) {
            // Builds the callback once; later async calls share it.
            if ((this.ConnectionDefinitionComponentCommissionListOperationCompleted == null)) {
                // The callback forwards to
                // OnConnectionDefinitionComponentCommissionListOperationCompleted.
                this.ConnectionDefinitionComponentCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentCommissionListOperationCompleted);
            }
            // Queues the request; any failure is reported through the event's Error rather than
            // thrown here.
            this.InvokeAsync("ConnectionDefinitionComponentCommissionList", new object[] {
                        iConnectionDefinitionComponentID,
                        strDealerCode}, this.ConnectionDefinitionComponentCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async commission list completes, fails or is cancelled.
        /// </summary>
        private void OnConnectionDefinitionComponentCommissionListOperationCompleted(object arg) {
            // Raising the event only when subscribed avoids a NullReferenceException on the null
            // delegate.
            if ((this.ConnectionDefinitionComponentCommissionListCompleted != null)) {
                // Casts the posted object back to the completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the four completion fields straight through into the typed args.
                this.ConnectionDefinitionComponentCommissionListCompleted(this, new ConnectionDefinitionComponentCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentCommissionSa" +
            "ve", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponentCommissionSave(System.Data.DataSet dsChanges, int iConnectionDefinitionComponentID, string strDealerCode) {
            // Sends the changed rows, the component ID and the dealer code, in that order, to the
            // component commission save.
            object[] results = this.Invoke("ConnectionDefinitionComponentCommissionSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionComponentID,
                        strDealerCode});
            // Returns the DataSet the server sends back after saving; a null reply yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentCommissionSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionComponentID, string strDealerCode) {
            // Starts the async save with a null userState.
            this.ConnectionDefinitionComponentCommissionSaveAsync(dsChanges, iConnectionDefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentCommissionSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionComponentID, string strDealerCode, object userState) {
            // Lazy delegate creation, reused for every later async component commission save.
            if ((this.ConnectionDefinitionComponentCommissionSaveOperationCompleted == null)) {
                // Binds the completion handler that raises
                // ConnectionDefinitionComponentCommissionSaveCompleted.
                this.ConnectionDefinitionComponentCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentCommissionSaveOperationCompleted);
            }
            // Returns immediately; until the event fires, the caller can't know whether the save
            // succeeded.
            this.InvokeAsync("ConnectionDefinitionComponentCommissionSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionComponentID,
                        strDealerCode}, this.ConnectionDefinitionComponentCommissionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Translates the async save outcome into the public event.
        /// </summary>
        private void OnConnectionDefinitionComponentCommissionSaveOperationCompleted(object arg) {
            // No subscriber means a failed save is not reported anywhere.
            if ((this.ConnectionDefinitionComponentCommissionSaveCompleted != null)) {
                // The object from the synchronization context is the args InvokeAsync created.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is set when the save failed; Results then may hold no usable DataSet.
                this.ConnectionDefinitionComponentCommissionSaveCompleted(this, new ConnectionDefinitionComponentCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentListWithLo" +
            "okup", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponentListWithLookup(int iConnectionDefinition, string strDealerCode) {
            // The ID parameter is named iConnectionDefinition and is sent under that element name,
            // so renaming it would change the request the server sees.
            object[] results = this.Invoke("ConnectionDefinitionComponentListWithLookup", new object[] {
                        iConnectionDefinition,
                        strDealerCode});
            // Returns the component list with lookup data as one DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentListWithLookupAsync(int iConnectionDefinition, string strDealerCode) {
            // Forwards to the full overload with no userState.
            this.ConnectionDefinitionComponentListWithLookupAsync(iConnectionDefinition, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentListWithLookupAsync(int iConnectionDefinition, string strDealerCode, object userState) {
            // Creates the completion delegate only if no earlier async call has done so.
            if ((this.ConnectionDefinitionComponentListWithLookupOperationCompleted == null)) {
                // Hooks the delegate to the private handler for the lookup list.
                this.ConnectionDefinitionComponentListWithLookupOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentListWithLookupOperationCompleted);
            }
            // Starts the request in the background with the same argument order as the blocking
            // call.
            this.InvokeAsync("ConnectionDefinitionComponentListWithLookup", new object[] {
                        iConnectionDefinition,
                        strDealerCode}, this.ConnectionDefinitionComponentListWithLookupOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the lookup list.
        /// </summary>
        private void OnConnectionDefinitionComponentListWithLookupOperationCompleted(object arg) {
            // Skips raising the event if nobody listens, discarding the data.
            if ((this.ConnectionDefinitionComponentListWithLookupCompleted != null)) {
                // Casts the callback argument to the completion data that InvokeAsync supplies.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the Completed event with the DataSet in Results[0] and any error or
                // cancel flag.
                this.ConnectionDefinitionComponentListWithLookupCompleted(this, new ConnectionDefinitionComponentListWithLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectiondefinitionComponentAndLinkTabl" +
            "esSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectiondefinitionComponentAndLinkTablesSave(System.Data.DataSet dsChanges, int ConnectiondefinitionComponentID, string strDealerCode) {
            // The ID parameter's name, ConnectiondefinitionComponentID, becomes the element name
            // in the request, so it must stay as written even though it differs from the others in
            // style.
            object[] results = this.Invoke("ConnectiondefinitionComponentAndLinkTablesSave", new object[] {
                        dsChanges,
                        ConnectiondefinitionComponentID,
                        strDealerCode});
            // Returns the server's DataSet after saving the component and its link tables; a null
            // reply stays null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectiondefinitionComponentAndLinkTablesSaveAsync(System.Data.DataSet dsChanges, int ConnectiondefinitionComponentID, string strDealerCode) {
            // Starts the async save of the component and link tables with a null userState.
            this.ConnectiondefinitionComponentAndLinkTablesSaveAsync(dsChanges, ConnectiondefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectiondefinitionComponentAndLinkTablesSaveAsync(System.Data.DataSet dsChanges, int ConnectiondefinitionComponentID, string strDealerCode, object userState) {
            // Delegate is built once and reused by later calls.
            if ((this.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted == null)) {
                // Targets the handler that raises
                // ConnectiondefinitionComponentAndLinkTablesSaveCompleted.
                this.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted);
            }
            // Non-blocking start; the result arrives only through the event.
            this.InvokeAsync("ConnectiondefinitionComponentAndLinkTablesSave", new object[] {
                        dsChanges,
                        ConnectiondefinitionComponentID,
                        strDealerCode}, this.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the background save finishes.
        /// </summary>
        private void OnConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted(object arg) {
            // Without a subscriber, the save result and any error are dropped.
            if ((this.ConnectiondefinitionComponentAndLinkTablesSaveCompleted != null)) {
                // Unwraps the generic completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards Results, Error, Cancelled and UserState into the typed args.
                this.ConnectiondefinitionComponentAndLinkTablesSaveCompleted(this, new ConnectiondefinitionComponentAndLinkTablesSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectiondefinitionComponentSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectiondefinitionComponentSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends only the changed rows and the dealer code; unlike the link-table save, no
            // component ID is passed.
            object[] results = this.Invoke("ConnectiondefinitionComponentSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the server's DataSet after the save, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectiondefinitionComponentSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState.
            this.ConnectiondefinitionComponentSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectiondefinitionComponentSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy creation of the component-save completion delegate.
            if ((this.ConnectiondefinitionComponentSaveOperationCompleted == null)) {
                // Binds the handler that converts the completion data for
                // ConnectiondefinitionComponentSaveCompleted.
                this.ConnectiondefinitionComponentSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectiondefinitionComponentSaveOperationCompleted);
            }
            // Queues the save and returns at once.
            this.InvokeAsync("ConnectiondefinitionComponentSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ConnectiondefinitionComponentSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the async component save.
        /// </summary>
        private void OnConnectiondefinitionComponentSaveOperationCompleted(object arg) {
            // Checks for subscribers before raising the event.
            if ((this.ConnectiondefinitionComponentSaveCompleted != null)) {
                // Casts the posted state back to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with this client as sender and the raw results inside the typed
                // args.
                this.ConnectiondefinitionComponentSaveCompleted(this, new ConnectiondefinitionComponentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponentDelete(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Sends the changed rows with a definition ID, not a component ID, and the dealer
            // code.
            object[] results = this.Invoke("ConnectionDefinitionComponentDelete", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode});
            // Returns a DataSet rather than a bool, unlike ConnectionDefinitionDelete; a null
            // reply yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentDeleteAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Starts the async component delete with no userState.
            this.ConnectionDefinitionComponentDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentDeleteAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode, object userState) {
            // Creates the delete callback on first use only.
            if ((this.ConnectionDefinitionComponentDeleteOperationCompleted == null)) {
                // Wires it to OnConnectionDefinitionComponentDeleteOperationCompleted.
                this.ConnectionDefinitionComponentDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentDeleteOperationCompleted);
            }
            // Returns immediately; the outcome comes back only through
            // ConnectionDefinitionComponentDeleteCompleted.
            this.InvokeAsync("ConnectionDefinitionComponentDelete", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionComponentDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the outcome of an async component delete.
        /// </summary>
        private void OnConnectionDefinitionComponentDeleteOperationCompleted(object arg) {
            // No handler attached means a failed delete goes unreported.
            if ((this.ConnectionDefinitionComponentDeleteCompleted != null)) {
                // arg is the completion data from InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the four completion fields into the typed event args.
                this.ConnectionDefinitionComponentDeleteCompleted(this, new ConnectionDefinitionComponentDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderList" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderList(int iConnecionDefinitionID, string strDealerCode) {
            // The parameter is named iConnecionDefinitionID, and that exact name is the XML
            // element the server receives, so correcting its spelling would change the request.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderList", new object[] {
                        iConnecionDefinitionID,
                        strDealerCode});
            // Returns the service-provider list as a DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderListAsync(int iConnecionDefinitionID, string strDealerCode) {
            // Forwards to the full overload with null state.
            this.ConnectionDefinitionServiceProviderListAsync(iConnecionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderListAsync(int iConnecionDefinitionID, string strDealerCode, object userState) {
            // Builds the completion delegate once.
            if ((this.ConnectionDefinitionServiceProviderListOperationCompleted == null)) {
                // Binds the handler for ConnectionDefinitionServiceProviderListCompleted.
                this.ConnectionDefinitionServiceProviderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderListOperationCompleted);
            }
            // Starts the background request using the same misspelled-looking parameter value
            // order as the blocking call.
            this.InvokeAsync("ConnectionDefinitionServiceProviderList", new object[] {
                        iConnecionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the service-provider list.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderListOperationCompleted(object arg) {
            // Does nothing when no handler is subscribed.
            if ((this.ConnectionDefinitionServiceProviderListCompleted != null)) {
                // Unwraps the generic completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the list DataSet in Results[0].
                this.ConnectionDefinitionServiceProviderListCompleted(this, new ConnectionDefinitionServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderLis" +
            "tWithLookUpData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderListWithLookUpData(int iConnectionDefinitionID, string strDealerCode) {
            // Fetches the service providers plus lookup data for one definition ID and dealer
            // code.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderListWithLookUpData", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode});
            // Returns the combined DataSet, or null if the reply has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderListWithLookUpDataAsync(int iConnectionDefinitionID, string strDealerCode) {
            // Short overload with a null userState.
            this.ConnectionDefinitionServiceProviderListWithLookUpDataAsync(iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderListWithLookUpDataAsync(int iConnectionDefinitionID, string strDealerCode, object userState) {
            // Lazy delegate setup, reused later.
            if ((this.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted == null)) {
                // Targets the handler that raises
                // ConnectionDefinitionServiceProviderListWithLookUpDataCompleted.
                this.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted);
            }
            // Non-blocking start of the lookup request.
            this.InvokeAsync("ConnectionDefinitionServiceProviderListWithLookUpData", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the async lookup finishes, fails or is cancelled.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted(object arg) {
            // No subscriber means the data is discarded.
            if ((this.ConnectionDefinitionServiceProviderListWithLookUpDataCompleted != null)) {
                // Casts the posted object to the completion args.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards all four completion fields into the typed args.
                this.ConnectionDefinitionServiceProviderListWithLookUpDataCompleted(this, new ConnectionDefinitionServiceProviderListWithLookUpDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderSave" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderSave(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Sends changed provider rows, the definition ID and the dealer code, in that order.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode});
            // Returns the server's DataSet after the save, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Forwards with a null userState.
            this.ConnectionDefinitionServiceProviderSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderSaveAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode, object userState) {
            // Creates the save callback once and reuses it.
            if ((this.ConnectionDefinitionServiceProviderSaveOperationCompleted == null)) {
                // Wires it to the private provider-save completion handler.
                this.ConnectionDefinitionServiceProviderSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderSaveOperationCompleted);
            }
            // Queues the save; any error arrives in the event's Error property.
            this.InvokeAsync("ConnectionDefinitionServiceProviderSave", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the provider save.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderSaveOperationCompleted(object arg) {
            // Skips raising the event when no handler is attached.
            if ((this.ConnectionDefinitionServiceProviderSaveCompleted != null)) {
                // Unwraps the completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ConnectionDefinitionServiceProviderSaveCompleted with the result DataSet.
                this.ConnectionDefinitionServiceProviderSaveCompleted(this, new ConnectionDefinitionServiceProviderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderDel" +
            "ete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderDelete(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Sends the changed rows, definition ID and dealer code to delete service providers,
            // blocking until the reply arrives.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderDelete", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode});
            // Returns the DataSet from the delete reply; a null reply yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderDeleteAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode) {
            // Starts the async provider delete with no userState.
            this.ConnectionDefinitionServiceProviderDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderDeleteAsync(System.Data.DataSet dsChanges, int iConnectionDefinitionID, string strDealerCode, object userState) {
            // Builds the delete completion delegate on first use only.
            if ((this.ConnectionDefinitionServiceProviderDeleteOperationCompleted == null)) {
                // Binds the delegate to
                // OnConnectionDefinitionServiceProviderDeleteOperationCompleted.
                this.ConnectionDefinitionServiceProviderDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderDeleteOperationCompleted);
            }
            // Queues the delete and returns at once; the outcome arrives only through the
            // completion callback.
            this.InvokeAsync("ConnectionDefinitionServiceProviderDelete", new object[] {
                        dsChanges,
                        iConnectionDefinitionID,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderDeleteOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
