/*
 * Exposes operations of a remote SOAP web service as methods on a client class, and every
 * operation shown takes a dealer code among its arguments. Each operation has a blocking form and
 * an event-based form. The blocking form calls Invoke and casts the first result. The event-based
 * Async overloads call InvokeAsync with a callback delegate that is created lazily and stored in a
 * field. When the reply or failure arrives, that callback wraps the library's
 * InvokeCompletedEventArgs in a per-operation args object and raises the operation's Completed
 * event. Invoke and InvokeAsync find each operation by its method-name string, so that string and
 * the order of the argument array must match the attributed method.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The first string is the SOAPAction header sent with the request. The two namespaces name
        /// the XML wrapper elements. Literal use writes parameters by schema rather than SOAP
        /// encoding, and Wrapped places all parameters inside one element named after the
        /// operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkIntegratePassword", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetNetworkIntegratePassword(int NetworkID, string strDealerCode) {
            // Invoke maps this array onto this method's parameters by position, so NetworkID and
            // strDealerCode must stay in this order. The call blocks until the reply arrives, and
            // a SOAP fault or transport failure is thrown here instead of being returned.
            object[] results = this.Invoke("GetNetworkIntegratePassword", new object[] {
                        NetworkID,
                        strDealerCode});
            // results[0] holds the deserialized return element. The cast lets a null DataSet
            // through but throws InvalidCastException if the reply produced another type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Starts the call with a null userState, so handlers of the completed event get no
        /// per-call token to tell this request from others started the same way.
        /// </summary>
        public void GetNetworkIntegratePasswordAsync(int NetworkID, string strDealerCode) {
            // Delegates to the overload below so that the callback setup lives in one place.
            this.GetNetworkIntegratePasswordAsync(NetworkID, strDealerCode, null);
        }
        
        /// <summary>
        /// Returns at once without waiting. The outcome arrives later through
        /// GetNetworkIntegratePasswordCompletedEvent, which
        /// OnGetNetworkIntegratePasswordOperationCompleted raises.
        /// </summary>
        public void GetNetworkIntegratePasswordAsync(int NetworkID, string strDealerCode, object userState) {
            // The callback delegate is built on the first async call and kept in the field, so
            // later calls reuse it instead of allocating a new one per request.
            if ((this.GetNetworkIntegratePasswordOperationCompleted == null)) {
                this.GetNetworkIntegratePasswordOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNetworkIntegratePasswordOperationCompleted);
            }
            // userState travels with the request and comes back unchanged in the completed args.
            // It is also the key that CancelAsync uses to find a pending call.
            this.InvokeAsync("GetNetworkIntegratePassword", new object[] {
                        NetworkID,
                        strDealerCode}, this.GetNetworkIntegratePasswordOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs through the SendOrPostCallback once InvokeAsync finishes. InvokeAsync posts it to
        /// the synchronization context captured when the call started, so UI handlers run on the
        /// thread that began the request.
        /// </summary>
        private void OnGetNetworkIntegratePasswordOperationCompleted(object arg) {
            // The check skips the cast and allocation when nothing is subscribed. The ?. on the
            // raise still guards against the last handler being removed between the check and the
            // call.
            if ((this.GetNetworkIntegratePasswordCompletedEvent != null)) {
                // arg is the InvokeCompletedEventArgs that InvokeAsync built, so this cast matches
                // what the library posts.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState pass through unchanged. A fault or
                // transport failure arrives in Error instead of being thrown, and Cancelled
                // reports a call stopped by CancelAsync.
                this.GetNetworkIntegratePasswordCompletedEvent?.Invoke(this, new GetNetworkIntegratePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same Literal, Wrapped shape and namespaces as the operation above, but with its own
        /// SOAPAction value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkChangePasswordRequestSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NetworkChangePasswordRequestSave(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode) {
            // Both DataSets go out through the DataSet's own XML serialization before the dealer
            // code. The positions must match the signature: swapping dsChanges and dsJob would
            // still type-check but send each under the other's element name.
            object[] results = this.Invoke("NetworkChangePasswordRequestSave", new object[] {
                        dsChanges,
                        dsJob,
                        strDealerCode});
            // The reply is cast to DataSet the same way; a non-DataSet reply throws
            // InvalidCastException here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, sharing one code path with the four-argument overload.
        /// </summary>
        public void NetworkChangePasswordRequestSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode) {
            this.NetworkChangePasswordRequestSaveAsync(dsChanges, dsJob, strDealerCode, null);
        }
        
        /// <summary>
        /// Completion for this call is reported through
        /// NetworkChangePasswordRequestSaveCompletedEvent rather than any return value.
        /// </summary>
        public void NetworkChangePasswordRequestSaveAsync(System.Data.DataSet dsChanges, System.Data.DataSet dsJob, string strDealerCode, object userState) {
            // The stored delegate is created once; after that, every request reuses it.
            if ((this.NetworkChangePasswordRequestSaveOperationCompleted == null)) {
                this.NetworkChangePasswordRequestSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkChangePasswordRequestSaveOperationCompleted);
            }
            // The array order matches the synchronous call, so both forms send an identical
            // request body.
            this.InvokeAsync("NetworkChangePasswordRequestSave", new object[] {
                        dsChanges,
                        dsJob,
                        strDealerCode}, this.NetworkChangePasswordRequestSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Posted back after the save request completes, with the outcome in arg.
        /// </summary>
        private void OnNetworkChangePasswordRequestSaveOperationCompleted(object arg) {
            // Does nothing when nothing is subscribed, so a fire-and-forget save still runs on the
            // server but its result is dropped.
            if ((this.NetworkChangePasswordRequestSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the raw result array, so handlers read the returned DataSet
                // from them instead of indexing Results.
                this.NetworkChangePasswordRequestSaveCompletedEvent?.Invoke(this, new NetworkChangePasswordRequestSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SOAPAction and wrapper namespaces for the request-list operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkChangePasswordRequestList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NetworkChangePasswordRequestList(int NetworkChangePasswordRequestID, string strDealerCode) {
            // Sends the request ID first and the dealer code second, in the order of the
            // parameters above.
            object[] results = this.Invoke("NetworkChangePasswordRequestList", new object[] {
                        NetworkChangePasswordRequestID,
                        strDealerCode});
            // The response element becomes the returned DataSet, or null if the reply had none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Short form with no userState.
        /// </summary>
        public void NetworkChangePasswordRequestListAsync(int NetworkChangePasswordRequestID, string strDealerCode) {
            this.NetworkChangePasswordRequestListAsync(NetworkChangePasswordRequestID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin of NetworkChangePasswordRequestList; its result arrives in
        /// NetworkChangePasswordRequestListCompletedEvent.
        /// </summary>
        public void NetworkChangePasswordRequestListAsync(int NetworkChangePasswordRequestID, string strDealerCode, object userState) {
            // Lazy one-time creation of the completion delegate.
            if ((this.NetworkChangePasswordRequestListOperationCompleted == null)) {
                this.NetworkChangePasswordRequestListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkChangePasswordRequestListOperationCompleted);
            }
            // Same argument order as the blocking call, followed by the callback and caller token.
            this.InvokeAsync("NetworkChangePasswordRequestList", new object[] {
                        NetworkChangePasswordRequestID,
                        strDealerCode}, this.NetworkChangePasswordRequestListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion hook for the list request.
        /// </summary>
        private void OnNetworkChangePasswordRequestListOperationCompleted(object arg) {
            // The guard avoids building event args that no handler would read.
            if ((this.NetworkChangePasswordRequestListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are forwarded as they came, so handlers must
                // check Error before using the result.
                this.NetworkChangePasswordRequestListCompletedEvent?.Invoke(this, new NetworkChangePasswordRequestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the eligibility-check operation with the same binding style as its neighbours.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionForEligibilityCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionForEligibilityCheck(int intCustomerID, int intNetworkID, string dealerCode) {
            // Three values go out in signature order: intCustomerID, intNetworkID, then
            // dealerCode. Passing the two ints in swapped order compiles without warning, so
            // callers must watch the order.
            object[] results = this.Invoke("ConnectionForEligibilityCheck", new object[] {
                        intCustomerID,
                        intNetworkID,
                        dealerCode});
            // Cast of the first result to DataSet; other types throw.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ConnectionForEligibilityCheckAsync(int intCustomerID, int intNetworkID, string dealerCode) {
            this.ConnectionForEligibilityCheckAsync(intCustomerID, intNetworkID, dealerCode, null);
        }
        
        /// <summary>
        /// Async twin; its result is delivered through ConnectionForEligibilityCheckCompletedEvent.
        /// </summary>
        public void ConnectionForEligibilityCheckAsync(int intCustomerID, int intNetworkID, string dealerCode, object userState) {
            // The delegate field is filled on the first call and then reused.
            if ((this.ConnectionForEligibilityCheckOperationCompleted == null)) {
                this.ConnectionForEligibilityCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionForEligibilityCheckOperationCompleted);
            }
            // The request body matches the one the synchronous form sends.
            this.InvokeAsync("ConnectionForEligibilityCheck", new object[] {
                        intCustomerID,
                        intNetworkID,
                        dealerCode}, this.ConnectionForEligibilityCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion posted by InvokeAsync for the eligibility check.
        /// </summary>
        private void OnConnectionForEligibilityCheckOperationCompleted(object arg) {
            // Nothing is raised when no handler is attached.
            if ((this.ConnectionForEligibilityCheckCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion data in ConnectionForEligibilityCheckCompletedEventArgs
                // and raises the event.
                this.ConnectionForEligibilityCheckCompletedEvent?.Invoke(this, new ConnectionForEligibilityCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Save operation whose declared return type is object rather than a typed value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionForEligibilityCheckSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ConnectionForEligibilityCheckSave(System.Data.DataSet data, bool bUpdatetblConnectionOnly, string dealerCode) {
            // data, the bUpdatetblConnectionOnly flag and dealerCode are sent in signature order,
            // with the bool written as an XML boolean.
            object[] results = this.Invoke("ConnectionForEligibilityCheckSave", new object[] {
                        data,
                        bUpdatetblConnectionOnly,
                        dealerCode});
            // Returns results[0] uncast, so the caller gets whatever the serializer produced for
            // the return element and must check or cast it. No cast exception can arise here.
            return results[0];
        }
        
        /// <summary>
        /// Null-userState form of the async save.
        /// </summary>
        public void ConnectionForEligibilityCheckSaveAsync(System.Data.DataSet data, bool bUpdatetblConnectionOnly, string dealerCode) {
            this.ConnectionForEligibilityCheckSaveAsync(data, bUpdatetblConnectionOnly, dealerCode, null);
        }
        
        /// <summary>
        /// Async twin; completion is reported through
        /// ConnectionForEligibilityCheckSaveCompletedEvent.
        /// </summary>
        public void ConnectionForEligibilityCheckSaveAsync(System.Data.DataSet data, bool bUpdatetblConnectionOnly, string dealerCode, object userState) {
            // One-time creation of the stored callback delegate.
            if ((this.ConnectionForEligibilityCheckSaveOperationCompleted == null)) {
                this.ConnectionForEligibilityCheckSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionForEligibilityCheckSaveOperationCompleted);
            }
            // The flag travels in the same position as in the synchronous call.
            this.InvokeAsync("ConnectionForEligibilityCheckSave", new object[] {
                        data,
                        bUpdatetblConnectionOnly,
                        dealerCode}, this.ConnectionForEligibilityCheckSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the eligibility save.
        /// </summary>
        private void OnConnectionForEligibilityCheckSaveOperationCompleted(object arg) {
            // No subscribers means the result is discarded.
            if ((this.ConnectionForEligibilityCheckSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The untyped result passes through in Results unchanged.
                this.ConnectionForEligibilityCheckSaveCompletedEvent?.Invoke(this, new ConnectionForEligibilityCheckSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The RequestNamespace literal is split with + across two lines. The pieces join into the
        /// same namespace the other operations use, so edits must keep the joined text intact.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetWorkflow", RequestNamespace="http:" +
            "//tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetWorkflow(string strDealerCode) {
            // Takes only the dealer code, sent as the single wrapped parameter.
            object[] results = this.Invoke("GetWorkflow", new object[] {
                        strDealerCode});
            // Returned as a DataSet after the usual cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Short form with a null userState.
        /// </summary>
        public void GetWorkflowAsync(string strDealerCode) {
            this.GetWorkflowAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; its result arrives in GetWorkflowCompletedEvent.
        /// </summary>
        public void GetWorkflowAsync(string strDealerCode, object userState) {
            // Creates the callback delegate only on the first call.
            if ((this.GetWorkflowOperationCompleted == null)) {
                this.GetWorkflowOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetWorkflowOperationCompleted);
            }
            // One-element argument array, as in the synchronous call.
            this.InvokeAsync("GetWorkflow", new object[] {
                        strDealerCode}, this.GetWorkflowOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the workflow fetch.
        /// </summary>
        private void OnGetWorkflowOperationCompleted(object arg) {
            // Skips all work when the event has no handlers.
            if ((this.GetWorkflowCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the reply's results, error, cancel flag and caller token.
                this.GetWorkflowCompletedEvent?.Invoke(this, new GetWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The namespace is split across two lines here too; the joined value must stay identical
        /// to the response namespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkFlowSave", RequestNamespace="http:" +
            "//tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkFlowSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The dsChanges DataSet is serialized first and the dealer code second.
            object[] results = this.Invoke("WorkFlowSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply DataSet is cast from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void WorkFlowSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.WorkFlowSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; completion comes through WorkFlowSaveCompletedEvent.
        /// </summary>
        public void WorkFlowSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy, one-time delegate creation.
            if ((this.WorkFlowSaveOperationCompleted == null)) {
                this.WorkFlowSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkFlowSaveOperationCompleted);
            }
            // Same two-item argument array as the blocking form.
            this.InvokeAsync("WorkFlowSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.WorkFlowSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion hook for the workflow save.
        /// </summary>
        private void OnWorkFlowSaveOperationCompleted(object arg) {
            // No event is raised without subscribers.
            if ((this.WorkFlowSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the outcome to handlers through WorkFlowSaveCompletedEventArgs.
                this.WorkFlowSaveCompletedEvent?.Invoke(this, new WorkFlowSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SOAPAction string is split across lines; the pieces form one action URI matching the
        /// operation name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleConnectionWizardLookupByteList" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] RetailSaleConnectionWizardLookupByteList(string strDealerCode) {
            // The single dealer-code argument is sent. The return attribute marks the reply
            // element as base64Binary, so the serializer decodes its base64 text into bytes.
            object[] results = this.Invoke("RetailSaleConnectionWizardLookupByteList", new object[] {
                        strDealerCode});
            // Cast to byte[]; an absent or empty element yields null or an empty array rather than
            // a DataSet, and callers must handle both.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-userState form.
        /// </summary>
        public void RetailSaleConnectionWizardLookupByteListAsync(string strDealerCode) {
            this.RetailSaleConnectionWizardLookupByteListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; the bytes arrive through
        /// RetailSaleConnectionWizardLookupByteListCompletedEvent.
        /// </summary>
        public void RetailSaleConnectionWizardLookupByteListAsync(string strDealerCode, object userState) {
            // The callback delegate is created once and stored.
            if ((this.RetailSaleConnectionWizardLookupByteListOperationCompleted == null)) {
                this.RetailSaleConnectionWizardLookupByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRetailSaleConnectionWizardLookupByteListOperationCompleted);
            }
            // Sends the same single argument as the synchronous call.
            this.InvokeAsync("RetailSaleConnectionWizardLookupByteList", new object[] {
                        strDealerCode}, this.RetailSaleConnectionWizardLookupByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the byte-list request.
        /// </summary>
        private void OnRetailSaleConnectionWizardLookupByteListOperationCompleted(object arg) {
            // Does nothing when no handler listens.
            if ((this.RetailSaleConnectionWizardLookupByteListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The decoded byte array reaches handlers inside Results via the typed args.
                this.RetailSaleConnectionWizardLookupByteListCompletedEvent?.Invoke(this, new RetailSaleConnectionWizardLookupByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The RequestNamespace is split right after its first letter. Concatenation restores the
        /// full value, which must stay equal to the response namespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnRejectConfirm", RequestNamespace="h" +
            "ttp://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReturnRejectConfirm(System.Data.DataSet dsReturnReject, int EmpID, int ShiftID, int WorkstationID, string strDealerCode, int siteID) {
            // Six values go out in signature order. Four are ints (EmpID, ShiftID, WorkstationID,
            // siteID), and siteID comes after strDealerCode, so reordering any of them silently
            // sends values under the wrong element names.
            object[] results = this.Invoke("ReturnRejectConfirm", new object[] {
                        dsReturnReject,
                        EmpID,
                        ShiftID,
                        WorkstationID,
                        strDealerCode,
                        siteID});
            // The result DataSet is cast from the first slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all six arguments with a null userState.
        /// </summary>
        public void ReturnRejectConfirmAsync(System.Data.DataSet dsReturnReject, int EmpID, int ShiftID, int WorkstationID, string strDealerCode, int siteID) {
            this.ReturnRejectConfirmAsync(dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID, null);
        }
        
        /// <summary>
        /// Async twin; completion is reported by ReturnRejectConfirmCompletedEvent.
        /// </summary>
        public void ReturnRejectConfirmAsync(System.Data.DataSet dsReturnReject, int EmpID, int ShiftID, int WorkstationID, string strDealerCode, int siteID, object userState) {
            // Delegate created on the first async use only.
            if ((this.ReturnRejectConfirmOperationCompleted == null)) {
                this.ReturnRejectConfirmOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnRejectConfirmOperationCompleted);
            }
            // The argument order matches the synchronous array exactly, including siteID last.
            this.InvokeAsync("ReturnRejectConfirm", new object[] {
                        dsReturnReject,
                        EmpID,
                        ShiftID,
                        WorkstationID,
                        strDealerCode,
                        siteID}, this.ReturnRejectConfirmOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the return/reject confirmation.
        /// </summary>
        private void OnReturnRejectConfirmOperationCompleted(object arg) {
            // Skipped when there are no subscribers.
            if ((this.ReturnRejectConfirmCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the result and the error or cancel state to handlers.
                this.ReturnRejectConfirmCompletedEvent?.Invoke(this, new ReturnRejectConfirmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The namespace literal is split with + again and joins to the shared value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ScheduleList", RequestNamespace="http:/" +
            "/tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ScheduleList(string strDealerCode) {
            // Sends just the dealer code.
            object[] results = this.Invoke("ScheduleList", new object[] {
                        strDealerCode});
            // Cast of the reply to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Short async form with no caller token.
        /// </summary>
        public void ScheduleListAsync(string strDealerCode) {
            this.ScheduleListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; its result arrives in ScheduleListCompletedEvent.
        /// </summary>
        public void ScheduleListAsync(string strDealerCode, object userState) {
            // The delegate is allocated once and reused.
            if ((this.ScheduleListOperationCompleted == null)) {
                this.ScheduleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnScheduleListOperationCompleted);
            }
            // Single-argument request, matching the blocking call.
            this.InvokeAsync("ScheduleList", new object[] {
                        strDealerCode}, this.ScheduleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the schedule list.
        /// </summary>
        private void OnScheduleListOperationCompleted(object arg) {
            // No handlers means no event args are created.
            if ((this.ScheduleListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply in ScheduleListCompletedEventArgs and raises the event.
                this.ScheduleListCompletedEvent?.Invoke(this, new ScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The namespace is split mid-word; the joined text must stay unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ScheduleSave", RequestNamespace="http://" +
            "tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ScheduleSave(System.Data.DataSet dsSchedule, string strDealerCode) {
            // dsSchedule is serialized first and the dealer code second.
            object[] results = this.Invoke("ScheduleSave", new object[] {
                        dsSchedule,
                        strDealerCode});
            // The reply DataSet comes from the first result slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ScheduleSaveAsync(System.Data.DataSet dsSchedule, string strDealerCode) {
            this.ScheduleSaveAsync(dsSchedule, strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; completion goes through ScheduleSaveCompletedEvent.
        /// </summary>
        public void ScheduleSaveAsync(System.Data.DataSet dsSchedule, string strDealerCode, object userState) {
            // One-time delegate creation.
            if ((this.ScheduleSaveOperationCompleted == null)) {
                this.ScheduleSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnScheduleSaveOperationCompleted);
            }
            // Same argument order as the synchronous save.
            this.InvokeAsync("ScheduleSave", new object[] {
                        dsSchedule,
                        strDealerCode}, this.ScheduleSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the schedule save.
        /// </summary>
        private void OnScheduleSaveOperationCompleted(object arg) {
            // No subscribers means the outcome, including any Error, goes unseen.
            if ((this.ScheduleSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the typed args.
                this.ScheduleSaveCompletedEvent?.Invoke(this, new ScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Another split namespace literal that must join to the shared value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderTypeList", RequestNamespace="ht" +
            "tp://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderTypeList(string strDealerCode) {
            // Dealer code is the only argument.
            object[] results = this.Invoke("SaleOrderTypeList", new object[] {
                        strDealerCode});
            // The first result is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-userState overload.
        /// </summary>
        public void SaleOrderTypeListAsync(string strDealerCode) {
            this.SaleOrderTypeListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; its result arrives through SaleOrderTypeListCompletedEvent.
        /// </summary>
        public void SaleOrderTypeListAsync(string strDealerCode, object userState) {
            // The delegate is created lazily and stored.
            if ((this.SaleOrderTypeListOperationCompleted == null)) {
                this.SaleOrderTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderTypeListOperationCompleted);
            }
            // Single-argument request.
            this.InvokeAsync("SaleOrderTypeList", new object[] {
                        strDealerCode}, this.SaleOrderTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the sale-order-type list.
        /// </summary>
        private void OnSaleOrderTypeListOperationCompleted(object arg) {
            // Guarded so that nothing runs without handlers.
            if ((this.SaleOrderTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply to handlers via SaleOrderTypeListCompletedEventArgs.
                this.SaleOrderTypeListCompletedEvent?.Invoke(this, new SaleOrderTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declares the invoice-detail list operation with the shared namespaces on one line.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvoiceDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationInvoiceDetailList(string strDealerCode) {
            // Sends only the dealer code.
            object[] results = this.Invoke("AccountIntegrationInvoiceDetailList", new object[] {
                        strDealerCode});
            // The reply is cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void AccountIntegrationInvoiceDetailListAsync(string strDealerCode) {
            this.AccountIntegrationInvoiceDetailListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; the result comes through AccountIntegrationInvoiceDetailListCompletedEvent.
        /// </summary>
        public void AccountIntegrationInvoiceDetailListAsync(string strDealerCode, object userState) {
            // One-time creation of the callback delegate.
            if ((this.AccountIntegrationInvoiceDetailListOperationCompleted == null)) {
                this.AccountIntegrationInvoiceDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationInvoiceDetailListOperationCompleted);
            }
            // Same single-argument array as the blocking form.
            this.InvokeAsync("AccountIntegrationInvoiceDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationInvoiceDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the invoice-detail list.
        /// </summary>
        private void OnAccountIntegrationInvoiceDetailListOperationCompleted(object arg) {
            // Skips the raise when no one listens.
            if ((this.AccountIntegrationInvoiceDetailListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results and status to handlers.
                this.AccountIntegrationInvoiceDetailListCompletedEvent?.Invoke(this, new AccountIntegrationInvoiceDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Operation whose reply is a boolean rather than a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvoiceSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccountIntegrationInvoiceSave(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            // Unlike most calls in this class, the dealer code comes first here and the DataSet
            // second. The array follows that order, so appending arguments by habit would misplace
            // them.
            object[] results = this.Invoke("AccountIntegrationInvoiceSave", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration});
            // Unboxing requires results[0] to be a boxed bool. A value of another type throws
            // InvalidCastException, and a null throws NullReferenceException.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards both arguments, in this order, with a null userState.
        /// </summary>
        public void AccountIntegrationInvoiceSaveAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration) {
            this.AccountIntegrationInvoiceSaveAsync(strDealerCode, dsdsAccountIntegration, null);
        }
        
        /// <summary>
        /// Async twin; the bool arrives through AccountIntegrationInvoiceSaveCompletedEvent.
        /// </summary>
        public void AccountIntegrationInvoiceSaveAsync(string strDealerCode, System.Data.DataSet dsdsAccountIntegration, object userState) {
            // The delegate is built once and kept.
            if ((this.AccountIntegrationInvoiceSaveOperationCompleted == null)) {
                this.AccountIntegrationInvoiceSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationInvoiceSaveOperationCompleted);
            }
            // Dealer code first, then the DataSet, matching the synchronous array.
            this.InvokeAsync("AccountIntegrationInvoiceSave", new object[] {
                        strDealerCode,
                        dsdsAccountIntegration}, this.AccountIntegrationInvoiceSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the invoice save.
        /// </summary>
        private void OnAccountIntegrationInvoiceSaveOperationCompleted(object arg) {
            // Without subscribers the bool result is dropped.
            if ((this.AccountIntegrationInvoiceSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The boxed bool stays inside Results for the typed args to expose.
                this.AccountIntegrationInvoiceSaveCompletedEvent?.Invoke(this, new AccountIntegrationInvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Customer-save operation, also returning a boolean.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationCustomerSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AccountIntegrationCustomerSave(string strDealerCode, System.Data.DataSet dsAccountIntegration) {
            // Same dealer-code-first order as the invoice save, with dsAccountIntegration second.
            object[] results = this.Invoke("AccountIntegrationCustomerSave", new object[] {
                        strDealerCode,
                        dsAccountIntegration});
            // Unboxed to bool; a non-bool or null result throws instead of reading as false.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null-userState form.
        /// </summary>
        public void AccountIntegrationCustomerSaveAsync(string strDealerCode, System.Data.DataSet dsAccountIntegration) {
            this.AccountIntegrationCustomerSaveAsync(strDealerCode, dsAccountIntegration, null);
        }
        
        /// <summary>
        /// Async twin; completion is reported through AccountIntegrationCustomerSaveCompletedEvent.
        /// </summary>
        public void AccountIntegrationCustomerSaveAsync(string strDealerCode, System.Data.DataSet dsAccountIntegration, object userState) {
            // Lazily creates the stored delegate.
            if ((this.AccountIntegrationCustomerSaveOperationCompleted == null)) {
                this.AccountIntegrationCustomerSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationCustomerSaveOperationCompleted);
            }
            // Argument order matches the blocking call.
            this.InvokeAsync("AccountIntegrationCustomerSave", new object[] {
                        strDealerCode,
                        dsAccountIntegration}, this.AccountIntegrationCustomerSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the customer save.
        /// </summary>
        private void OnAccountIntegrationCustomerSaveOperationCompleted(object arg) {
            // Nothing happens when the event has no handlers.
            if ((this.AccountIntegrationCustomerSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the outcome to handlers through
                // AccountIntegrationCustomerSaveCompletedEventArgs.
                this.AccountIntegrationCustomerSaveCompletedEvent?.Invoke(this, new AccountIntegrationCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Product invoice-detail operation with the shared binding settings.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationProductInvoiceDetail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationProductInvoiceDetail(string strDealerCode) {
            // Sends the dealer code only.
            object[] results = this.Invoke("AccountIntegrationProductInvoiceDetail", new object[] {
                        strDealerCode});
            // Cast to DataSet from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void AccountIntegrationProductInvoiceDetailAsync(string strDealerCode) {
            this.AccountIntegrationProductInvoiceDetailAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin; its result arrives in AccountIntegrationProductInvoiceDetailCompletedEvent.
        /// </summary>
        public void AccountIntegrationProductInvoiceDetailAsync(string strDealerCode, object userState) {
            // The delegate is created on the first call.
            if ((this.AccountIntegrationProductInvoiceDetailOperationCompleted == null)) {
                this.AccountIntegrationProductInvoiceDetailOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationProductInvoiceDetailOperationCompleted);
            }
            // Single-argument request, as in the synchronous form.
            this.InvokeAsync("AccountIntegrationProductInvoiceDetail", new object[] {
                        strDealerCode}, this.AccountIntegrationProductInvoiceDetailOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the product invoice detail.
        /// </summary>
        private void OnAccountIntegrationProductInvoiceDetailOperationCompleted(object arg) {
            // Guard against raising with no subscribers.
            if ((this.AccountIntegrationProductInvoiceDetailCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the reply and its error and cancel state.
                this.AccountIntegrationProductInvoiceDetailCompletedEvent?.Invoke(this, new AccountIntegrationProductInvoiceDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SOAPAction string is split mid-name; the pieces join to the full operation URI,
        /// which must keep matching the method name used in the Invoke calls below.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationProductCashBackPayment" +
            "DetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AccountIntegrationProductCashBackPaymentDetailList(string strDealerCode) {
            // Sends the dealer code as the single wrapped parameter.
            object[] results = this.Invoke("AccountIntegrationProductCashBackPaymentDetailList", new object[] {
                        strDealerCode});
            // The first result is cast to DataSet; a reply of another type throws here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void AccountIntegrationProductCashBackPaymentDetailListAsync(string strDealerCode) {
            this.AccountIntegrationProductCashBackPaymentDetailListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Async twin. Completion goes to
        /// OnAccountIntegrationProductCashBackPaymentDetailListOperationCompleted through the
        /// delegate stored in the field.
        /// </summary>
        public void AccountIntegrationProductCashBackPaymentDetailListAsync(string strDealerCode, object userState) {
            // The delegate is created only when the field is still null, so every later call
            // reuses it.
            if ((this.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted == null)) {
                this.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAccountIntegrationProductCashBackPaymentDetailListOperationCompleted);
            }
            // Same single-argument array as the synchronous call, plus the callback and caller
            // token.
            this.InvokeAsync("AccountIntegrationProductCashBackPaymentDetailList", new object[] {
                        strDealerCode}, this.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted, userState);
        }
    }
}
