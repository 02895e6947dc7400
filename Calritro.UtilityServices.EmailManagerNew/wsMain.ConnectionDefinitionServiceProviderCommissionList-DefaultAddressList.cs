#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Completion callback for the delete operation's asynchronous call. The base class passes
        /// the finished call's outcome as a plain object, and this method turns it into
        /// ConnectionDefinitionServiceProviderDeleteCompletedEventArgs for subscribers.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderDeleteOperationCompleted(object arg) {
            // With no subscribers the outcome is dropped: nothing is raised, and any exception
            // held in Error is not rethrown anywhere.
            if ((this.ConnectionDefinitionServiceProviderDeleteCompleted != null)) {
                // The cast expects the InvokeCompletedEventArgs that InvokeAsync hands to its
                // completion callback; any other argument would throw InvalidCastException here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber
                // must check Error and Cancelled before reading a result, and can use UserState to
                // match this completion to the call that started it.
                this.ConnectionDefinitionServiceProviderDeleteCompleted(this, new ConnectionDefinitionServiceProviderDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderCom" +
            "missionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderCommissionList(int iConnectionDefinitionServiceProviderID, string strDealerCode) {
            // Invoke sends a synchronous SOAP request and blocks until the reply arrives; a server
            // fault or transport failure is thrown from here. The name string must equal this
            // method's name, because the base class finds the SoapDocumentMethod metadata by it.
            // The array order must equal the parameter order, because values are mapped to message
            // parts by position.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderCommissionList", new object[] {
                        iConnectionDefinitionServiceProviderID,
                        strDealerCode});
            // Element 0 of the reply holds the operation's return value. A reference cast to
            // DataSet lets null through, so an empty return value yields null rather than an
            // exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderCommissionListAsync(int iConnectionDefinitionServiceProviderID, string strDealerCode) {
            // Forwards with a null userState, so the completed event for this call carries a null
            // UserState and cannot be told apart from other calls made the same way.
            this.ConnectionDefinitionServiceProviderCommissionListAsync(iConnectionDefinitionServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderCommissionListAsync(int iConnectionDefinitionServiceProviderID, string strDealerCode, object userState) {
            // The completion delegate is created on the first asynchronous call and kept in the
            // field. Later calls reuse it instead of allocating a new one each time.
            if ((this.ConnectionDefinitionServiceProviderCommissionListOperationCompleted == null)) {
                // A SendOrPostCallback is used because, under the event-based async pattern,
                // completion is posted through the synchronization context captured when the call
                // starts. In a UI application the event therefore fires on the starting thread.
                this.ConnectionDefinitionServiceProviderCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderCommissionListOperationCompleted);
            }
            // InvokeAsync takes the same operation name and positional arguments as the blocking
            // call and returns immediately. It later posts the outcome, with userState attached,
            // to the cached callback. Failures appear in the event's Error rather than as
            // exceptions from this method.
            this.InvokeAsync("ConnectionDefinitionServiceProviderCommissionList", new object[] {
                        iConnectionDefinitionServiceProviderID,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the commission list call finishes, after the base class has posted it back
        /// through the captured context.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderCommissionListOperationCompleted(object arg) {
            // Skipped entirely when nothing subscribes, so a failed or cancelled list call is not
            // reported anywhere.
            if ((this.ConnectionDefinitionServiceProviderCommissionListCompleted != null)) {
                // The argument is always the InvokeCompletedEventArgs built by the base class for
                // this call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet is not extracted here; it stays at index 0 of Results inside the
                // args object, next to the error and cancellation flags.
                this.ConnectionDefinitionServiceProviderCommissionListCompleted(this, new ConnectionDefinitionServiceProviderCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderCom" +
            "missionSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionServiceProviderCommissionSave(int iConnectionDefinitionServiceProviderID, System.Data.DataSet dsChanges, string strDealerCode) {
            // Three values go out in signature order: the provider id, the dsChanges data set,
            // then strDealerCode. The DataSet itself is serialized into the SOAP body.
            object[] results = this.Invoke("ConnectionDefinitionServiceProviderCommissionSave", new object[] {
                        iConnectionDefinitionServiceProviderID,
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is deserialized from the reply, so it is a different object
            // from the dsChanges instance that was sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderCommissionSaveAsync(int iConnectionDefinitionServiceProviderID, System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState overload; the completed event for this save will report a null
            // UserState.
            this.ConnectionDefinitionServiceProviderCommissionSaveAsync(iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionServiceProviderCommissionSaveAsync(int iConnectionDefinitionServiceProviderID, System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Created lazily, so an instance that never saves asynchronously never allocates this
            // delegate.
            if ((this.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted == null)) {
                // The cached delegate targets the save handler below. Pointing it at another
                // operation's handler would raise the wrong event with the wrong args type.
                this.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionServiceProviderCommissionSaveOperationCompleted);
            }
            // The argument order must stay identical to the blocking overload, since InvokeAsync
            // resolves the same method metadata by name and maps values by position.
            this.InvokeAsync("ConnectionDefinitionServiceProviderCommissionSave", new object[] {
                        iConnectionDefinitionServiceProviderID,
                        dsChanges,
                        strDealerCode}, this.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent with the save
        /// outcome wrapped in its own args type.
        /// </summary>
        private void OnConnectionDefinitionServiceProviderCommissionSaveOperationCompleted(object arg) {
            // The null check and the ?. below each read the event. If the last handler is removed
            // between the two reads, nothing is invoked and no NullReferenceException occurs.
            if ((this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent != null)) {
                // Casts the posted argument back to the base class's completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A fault or cancellation also arrives here, in Error or Cancelled, instead of
                // being thrown as it would be from the blocking save.
                this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent?.Invoke(this, new ConnectionDefinitionServiceProviderCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentServiceP" +
            "roviderCommissionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ConnectionDefinitionComponentServiceProviderCommissionList(int iconnectionDefinitionComponentID, string strDealerCode) {
            // The first argument identifies a connection definition component rather than a
            // provider; it is sent first, followed by strDealerCode.
            object[] results = this.Invoke("ConnectionDefinitionComponentServiceProviderCommissionList", new object[] {
                        iconnectionDefinitionComponentID,
                        strDealerCode});
            // Casts reply element 0 to DataSet; a null value is passed through unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentServiceProviderCommissionListAsync(int iconnectionDefinitionComponentID, string strDealerCode) {
            // Starts the component commission list with no userState of the caller's own.
            this.ConnectionDefinitionComponentServiceProviderCommissionListAsync(iconnectionDefinitionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentServiceProviderCommissionListAsync(int iconnectionDefinitionComponentID, string strDealerCode, object userState) {
            // Lazy, one-time creation of this operation's completion delegate.
            if ((this.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted == null)) {
                // Binds the cached field to the component commission list handler defined below.
                this.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted);
            }
            // Same two-element array as the blocking call, so the server receives an identical
            // request; only the delivery of the reply differs.
            this.InvokeAsync("ConnectionDefinitionComponentServiceProviderCommissionList", new object[] {
                        iconnectionDefinitionComponentID,
                        strDealerCode}, this.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of the component commission list request.
        /// </summary>
        private void OnConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted(object arg) {
            // Nothing happens unless a handler is attached to the Event-suffixed event.
            if ((this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent != null)) {
                // Recovers the base class's completion data from the untyped argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the raw results and status to the component commission list args type.
                this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent?.Invoke(this, new ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentValidat" +
            "eProductType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ConnectionDefinitionComponentValidateProductType(int iConnectionDefinitionID, int iProductTypeID, string strDealerCode) {
            // Sends the connection definition id, product type id and dealer code, in that order,
            // and blocks for a yes or no answer from the server.
            object[] results = this.Invoke("ConnectionDefinitionComponentValidateProductType", new object[] {
                        iConnectionDefinitionID,
                        iProductTypeID,
                        strDealerCode});
            // This is an unboxing cast: results[0] must hold a boxed bool. A null first element
            // throws NullReferenceException instead of yielding false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentValidateProductTypeAsync(int iConnectionDefinitionID, int iProductTypeID, string strDealerCode) {
            // Null userState overload of the product type check.
            this.ConnectionDefinitionComponentValidateProductTypeAsync(iConnectionDefinitionID, iProductTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionComponentValidateProductTypeAsync(int iConnectionDefinitionID, int iProductTypeID, string strDealerCode, object userState) {
            // The delegate is shared by every asynchronous product type check on this instance.
            if ((this.ConnectionDefinitionComponentValidateProductTypeOperationCompleted == null)) {
                // Points the cached callback at the product type completion handler.
                this.ConnectionDefinitionComponentValidateProductTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionComponentValidateProductTypeOperationCompleted);
            }
            // Three-element argument array in the same order as the blocking check, delivered
            // later to the cached callback.
            this.InvokeAsync("ConnectionDefinitionComponentValidateProductType", new object[] {
                        iConnectionDefinitionID,
                        iProductTypeID,
                        strDealerCode}, this.ConnectionDefinitionComponentValidateProductTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous product type check.
        /// </summary>
        private void OnConnectionDefinitionComponentValidateProductTypeOperationCompleted(object arg) {
            // No subscribers means the boolean answer is discarded.
            if ((this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent != null)) {
                // Casts the posted argument to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the boolean from the args object. A fault does not throw here;
                // it arrives in Error.
                this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent?.Invoke(this, new ConnectionDefinitionComponentValidateProductTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionValidateService" +
            "Provider", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ConnectionDefinitionValidateServiceProvider(int iConnectionDefinitionID, int iServiceProviderID, string strDealerCode) {
            // For example, ConnectionDefinitionValidateServiceProvider(7, 3, code) sends the array
            // {7, 3, code}: connection definition id, service provider id, dealer code.
            object[] results = this.Invoke("ConnectionDefinitionValidateServiceProvider", new object[] {
                        iConnectionDefinitionID,
                        iServiceProviderID,
                        strDealerCode});
            // Unboxes the reply as bool; a missing value throws rather than defaulting to false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionValidateServiceProviderAsync(int iConnectionDefinitionID, int iServiceProviderID, string strDealerCode) {
            // Forwards with a null userState.
            this.ConnectionDefinitionValidateServiceProviderAsync(iConnectionDefinitionID, iServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionValidateServiceProviderAsync(int iConnectionDefinitionID, int iServiceProviderID, string strDealerCode, object userState) {
            // The delegate is built only once per instance, on the first asynchronous service
            // provider check.
            if ((this.ConnectionDefinitionValidateServiceProviderOperationCompleted == null)) {
                // Targets the service provider validation completion handler.
                this.ConnectionDefinitionValidateServiceProviderOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionValidateServiceProviderOperationCompleted);
            }
            // Returns before the server answers; the result comes back only through the completed
            // event.
            this.InvokeAsync("ConnectionDefinitionValidateServiceProvider", new object[] {
                        iConnectionDefinitionID,
                        iServiceProviderID,
                        strDealerCode}, this.ConnectionDefinitionValidateServiceProviderOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the posted completion of the service provider check into its typed event.
        /// </summary>
        private void OnConnectionDefinitionValidateServiceProviderOperationCompleted(object arg) {
            // Guard: with no subscribers, the result is not delivered anywhere.
            if ((this.ConnectionDefinitionValidateServiceProviderCompletedEvent != null)) {
                // The base class always posts its own completion data to this callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState travel with the boolean so a subscriber can tell
                // a failed check from a negative one.
                this.ConnectionDefinitionValidateServiceProviderCompletedEvent?.Invoke(this, new ConnectionDefinitionValidateServiceProviderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionValidateType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ConnectionDefinitionValidateType(int iCountryID, int iNetworkID, int iConnectionTypeID, int iServiceProviderID, int bPrepay, string strDealerCode) {
            // Six values are sent, so the array has six elements in parameter order. For example,
            // ConnectionDefinitionValidateType(1, 2, 3, 4, 0, code) sends {1, 2, 3, 4, 0, code}.
            // bPrepay is declared as int and goes over the wire as an integer.
            object[] results = this.Invoke("ConnectionDefinitionValidateType", new object[] {
                        iCountryID,
                        iNetworkID,
                        iConnectionTypeID,
                        iServiceProviderID,
                        bPrepay,
                        strDealerCode});
            // Unboxes the reply as int; a null first element throws instead of returning zero.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void ConnectionDefinitionValidateTypeAsync(int iCountryID, int iNetworkID, int iConnectionTypeID, int iServiceProviderID, int bPrepay, string strDealerCode) {
            // Null userState overload taking the same six arguments.
            this.ConnectionDefinitionValidateTypeAsync(iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ConnectionDefinitionValidateTypeAsync(int iCountryID, int iNetworkID, int iConnectionTypeID, int iServiceProviderID, int bPrepay, string strDealerCode, object userState) {
            // First asynchronous type validation on this instance creates the callback; later
            // calls reuse it.
            if ((this.ConnectionDefinitionValidateTypeOperationCompleted == null)) {
                // Binds the callback to the type validation completion handler.
                this.ConnectionDefinitionValidateTypeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnConnectionDefinitionValidateTypeOperationCompleted);
            }
            // The six values must keep the blocking method's order, since the server receives them
            // by position.
            this.InvokeAsync("ConnectionDefinitionValidateType", new object[] {
                        iCountryID,
                        iNetworkID,
                        iConnectionTypeID,
                        iServiceProviderID,
                        bPrepay,
                        strDealerCode}, this.ConnectionDefinitionValidateTypeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous type validation.
        /// </summary>
        private void OnConnectionDefinitionValidateTypeOperationCompleted(object arg) {
            // Exits silently when no handler is attached.
            if ((this.ConnectionDefinitionValidateTypeCompletedEvent != null)) {
                // Casts the untyped callback argument back to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the integer result and call status to
                // ConnectionDefinitionValidateTypeCompletedEventArgs.
                this.ConnectionDefinitionValidateTypeCompletedEvent?.Invoke(this, new ConnectionDefinitionValidateTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SourceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SourceList(int iID, int iCustomerType, string strDealerCode) {
            // Sends iID, iCustomerType and strDealerCode in that order and blocks for the source
            // list.
            object[] results = this.Invoke("SourceList", new object[] {
                        iID,
                        iCustomerType,
                        strDealerCode});
            // Element 0 is cast to DataSet, with null passed through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SourceListAsync(int iID, int iCustomerType, string strDealerCode) {
            // Starts the source list call without a userState of the caller's own.
            this.SourceListAsync(iID, iCustomerType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SourceListAsync(int iID, int iCustomerType, string strDealerCode, object userState) {
            // Lazily creates the source list completion delegate.
            if ((this.SourceListOperationCompleted == null)) {
                // The cached callback points at the source list handler below.
                this.SourceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSourceListOperationCompleted);
            }
            // Same three-element array as the blocking call; the DataSet arrives later through
            // SourceListCompletedEvent.
            this.InvokeAsync("SourceList", new object[] {
                        iID,
                        iCustomerType,
                        strDealerCode}, this.SourceListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous source list call completes.
        /// </summary>
        private void OnSourceListOperationCompleted(object arg) {
            // Does nothing when SourceListCompletedEvent has no subscribers.
            if ((this.SourceListCompletedEvent != null)) {
                // The argument is the base class's completion data for this call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the result, error, cancellation flag and userState in
                // SourceListCompletedEventArgs.
                this.SourceListCompletedEvent?.Invoke(this, new SourceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SourceUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SourceUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Only the change set and dealer code are sent; no id is passed separately, so
            // everything the server needs must be carried inside dsChanges.
            object[] results = this.Invoke("SourceUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply's DataSet is a fresh deserialized object, not the dsChanges passed in.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SourceUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the update with a null userState.
            this.SourceUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SourceUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the update completion delegate on first use only.
            if ((this.SourceUpdateOperationCompleted == null)) {
                // Binds it to the source update handler.
                this.SourceUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSourceUpdateOperationCompleted);
            }
            // The change set is serialized as part of the asynchronous request; the outcome is
            // raised through SourceUpdateCompletedEvent.
            this.InvokeAsync("SourceUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.SourceUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous source update.
        /// </summary>
        private void OnSourceUpdateOperationCompleted(object arg) {
            // An update whose outcome nobody subscribes to finishes without any report, even on
            // failure.
            if ((this.SourceUpdateCompletedEvent != null)) {
                // Recovers the base class's completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw outcome to SourceUpdateCompletedEventArgs for subscribers.
                this.SourceUpdateCompletedEvent?.Invoke(this, new SourceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MaritalStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MaritalStatusList(int iID, string strDealerCode) {
            // Two values are sent: iID first, then strDealerCode.
            object[] results = this.Invoke("MaritalStatusList", new object[] {
                        iID,
                        strDealerCode});
            // Casts the first reply element to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MaritalStatusListAsync(int iID, string strDealerCode) {
            // Null userState overload for the marital status list.
            this.MaritalStatusListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MaritalStatusListAsync(int iID, string strDealerCode, object userState) {
            // The marital status callback is built once and cached.
            if ((this.MaritalStatusListOperationCompleted == null)) {
                // Cached delegate for the marital status completion handler.
                this.MaritalStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMaritalStatusListOperationCompleted);
            }
            // Argument array matches the blocking marital status call element for element.
            this.InvokeAsync("MaritalStatusList", new object[] {
                        iID,
                        strDealerCode}, this.MaritalStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the posted marital status completion into its typed event.
        /// </summary>
        private void OnMaritalStatusListOperationCompleted(object arg) {
            // Guard against raising with no subscribers.
            if ((this.MaritalStatusListCompletedEvent != null)) {
                // Casts the callback argument to the base class's completion type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results and status to MaritalStatusListCompletedEventArgs.
                this.MaritalStatusListCompletedEvent?.Invoke(this, new MaritalStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReportFormatList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReportFormatList(string strDealerCode) {
            // The only argument is the dealer code, so the array has a single element.
            object[] results = this.Invoke("ReportFormatList", new object[] {
                        strDealerCode});
            // Casts the returned value to DataSet; null passes through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReportFormatListAsync(string strDealerCode) {
            // Forwards with a null userState.
            this.ReportFormatListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReportFormatListAsync(string strDealerCode, object userState) {
            // Report format completion delegate, created on first use.
            if ((this.ReportFormatListOperationCompleted == null)) {
                // Binds the cached field to the report format handler.
                this.ReportFormatListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReportFormatListOperationCompleted);
            }
            // Sends the one-element array asynchronously and returns immediately.
            this.InvokeAsync("ReportFormatList", new object[] {
                        strDealerCode}, this.ReportFormatListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous report format request finishes.
        /// </summary>
        private void OnReportFormatListOperationCompleted(object arg) {
            // No subscribers means the list is discarded.
            if ((this.ReportFormatListCompletedEvent != null)) {
                // Casts the posted argument to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in ReportFormatListCompletedEventArgs.
                this.ReportFormatListCompletedEvent?.Invoke(this, new ReportFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeementStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet EmployeementStatusList(int iID, string strDealerCode) {
            // The operation name string must match the method name as spelled here, including its
            // spelling, since the base class looks up metadata by exact name.
            object[] results = this.Invoke("EmployeementStatusList", new object[] {
                        iID,
                        strDealerCode});
            // Casts element 0 of the reply to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void EmployeementStatusListAsync(int iID, string strDealerCode) {
            // Starts the employment status list with a null userState.
            this.EmployeementStatusListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void EmployeementStatusListAsync(int iID, string strDealerCode, object userState) {
            // Created on the first asynchronous employment status call only.
            if ((this.EmployeementStatusListOperationCompleted == null)) {
                // Points the cached callback at the employment status handler.
                this.EmployeementStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeementStatusListOperationCompleted);
            }
            // The same name string and argument order as the blocking call are required here too.
            this.InvokeAsync("EmployeementStatusList", new object[] {
                        iID,
                        strDealerCode}, this.EmployeementStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the employment status list.
        /// </summary>
        private void OnEmployeementStatusListOperationCompleted(object arg) {
            // Returns without effect when no handler is attached.
            if ((this.EmployeementStatusListCompletedEvent != null)) {
                // Base class completion data, cast from the untyped argument.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the Event-suffixed employment status event with its own args type.
                this.EmployeementStatusListCompletedEvent?.Invoke(this, new EmployeementStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BankList(int iID, string strDealerCode) {
            // Sends iID then strDealerCode and blocks for the bank list.
            object[] results = this.Invoke("BankList", new object[] {
                        iID,
                        strDealerCode});
            // Returns the deserialized DataSet or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void BankListAsync(int iID, string strDealerCode) {
            // Null userState overload for the bank list.
            this.BankListAsync(iID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void BankListAsync(int iID, string strDealerCode, object userState) {
            // Bank list completion delegate, cached after its first creation.
            if ((this.BankListOperationCompleted == null)) {
                // Binds it to the bank list handler below.
                this.BankListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBankListOperationCompleted);
            }
            // Asynchronous bank list request using the cached callback and the caller's userState.
            this.InvokeAsync("BankList", new object[] {
                        iID,
                        strDealerCode}, this.BankListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once the asynchronous bank list call completes.
        /// </summary>
        private void OnBankListOperationCompleted(object arg) {
            // Skipped when BankListCompletedEvent has no subscribers.
            if ((this.BankListCompletedEvent != null)) {
                // Casts the callback argument to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the outcome to BankListCompletedEventArgs.
                this.BankListCompletedEvent?.Invoke(this, new BankListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AttributeCategoryList(int AttributeCategoryID, string strDealerCode) {
            // The category id is sent first, then the dealer code.
            object[] results = this.Invoke("AttributeCategoryList", new object[] {
                        AttributeCategoryID,
                        strDealerCode});
            // Casts the reply's first element to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AttributeCategoryListAsync(int AttributeCategoryID, string strDealerCode) {
            // Forwards with a null userState.
            this.AttributeCategoryListAsync(AttributeCategoryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AttributeCategoryListAsync(int AttributeCategoryID, string strDealerCode, object userState) {
            // Lazy creation of the attribute category list callback.
            if ((this.AttributeCategoryListOperationCompleted == null)) {
                // The cached delegate targets the attribute category list handler.
                this.AttributeCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeCategoryListOperationCompleted);
            }
            // Mirrors the blocking call's two-element array.
            this.InvokeAsync("AttributeCategoryList", new object[] {
                        AttributeCategoryID,
                        strDealerCode}, this.AttributeCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous attribute category list.
        /// </summary>
        private void OnAttributeCategoryListOperationCompleted(object arg) {
            // Does nothing unless AttributeCategoryListCompletedEvent has handlers.
            if ((this.AttributeCategoryListCompletedEvent != null)) {
                // Recovers the base class's completion data.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the result and status in AttributeCategoryListCompletedEventArgs.
                this.AttributeCategoryListCompletedEvent?.Invoke(this, new AttributeCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AttributeCategorySave(System.Data.DataSet ds, string strDealerCode) {
            // The whole DataSet ds is serialized into the request, followed by the dealer code.
            object[] results = this.Invoke("AttributeCategorySave", new object[] {
                        ds,
                        strDealerCode});
            // The returned DataSet is a new object deserialized from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AttributeCategorySaveAsync(System.Data.DataSet ds, string strDealerCode) {
            // Starts the category save with a null userState.
            this.AttributeCategorySaveAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AttributeCategorySaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // Attribute category save callback, built on first use.
            if ((this.AttributeCategorySaveOperationCompleted == null)) {
                // Binds it to the category save handler.
                this.AttributeCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeCategorySaveOperationCompleted);
            }
            // Sends ds and the dealer code asynchronously; the saved result is raised later.
            this.InvokeAsync("AttributeCategorySave", new object[] {
                        ds,
                        strDealerCode}, this.AttributeCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous category save finishes.
        /// </summary>
        private void OnAttributeCategorySaveOperationCompleted(object arg) {
            // A save nobody subscribes to completes without reporting success or failure.
            if ((this.AttributeCategorySaveCompletedEvent != null)) {
                // Casts the posted argument back to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the save outcome to AttributeCategorySaveCompletedEventArgs.
                this.AttributeCategorySaveCompletedEvent?.Invoke(this, new AttributeCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AttributeList(int AttributeID, string strDealerCode) {
            // Sends AttributeID then strDealerCode and waits for the attribute list.
            object[] results = this.Invoke("AttributeList", new object[] {
                        AttributeID,
                        strDealerCode});
            // Casts element 0 of the reply to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AttributeListAsync(int AttributeID, string strDealerCode) {
            // Null userState overload for the attribute list.
            this.AttributeListAsync(AttributeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AttributeListAsync(int AttributeID, string strDealerCode, object userState) {
            // The attribute list callback is created once per instance.
            if ((this.AttributeListOperationCompleted == null)) {
                // Cached delegate for the attribute list handler.
                this.AttributeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeListOperationCompleted);
            }
            // Same argument order as the blocking attribute list call.
            this.InvokeAsync("AttributeList", new object[] {
                        AttributeID,
                        strDealerCode}, this.AttributeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous attribute list.
        /// </summary>
        private void OnAttributeListOperationCompleted(object arg) {
            // Exits quietly when no handler is attached.
            if ((this.AttributeListCompletedEvent != null)) {
                // Casts the callback argument to the base class's completion type.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises AttributeListCompletedEvent with the wrapped outcome.
                this.AttributeListCompletedEvent?.Invoke(this, new AttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AttributeSave(System.Data.DataSet ds, string strDealerCode) {
            // The DataSet ds is serialized into the SOAP body, followed by the dealer code.
            object[] results = this.Invoke("AttributeSave", new object[] {
                        ds,
                        strDealerCode});
            // Returns the server's DataSet, deserialized as a separate object from ds.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AttributeSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            // Forwards the attribute save with a null userState.
            this.AttributeSaveAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AttributeSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // The attribute save callback is built only on its first use.
            if ((this.AttributeSaveOperationCompleted == null)) {
                // Binds the cached field to the attribute save handler.
                this.AttributeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAttributeSaveOperationCompleted);
            }
            // Starts the save without blocking; its outcome arrives through
            // AttributeSaveCompletedEvent.
            this.InvokeAsync("AttributeSave", new object[] {
                        ds,
                        strDealerCode}, this.AttributeSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous attribute save completes.
        /// </summary>
        private void OnAttributeSaveOperationCompleted(object arg) {
            // No subscribers means the save result and any error are dropped.
            if ((this.AttributeSaveCompletedEvent != null)) {
                // Casts the untyped argument to InvokeCompletedEventArgs.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in AttributeSaveCompletedEventArgs for subscribers.
                this.AttributeSaveCompletedEvent?.Invoke(this, new AttributeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [global::System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DefaultAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DefaultAddressList(int iObjectTypeID, int iOwnerID, string strDealerCode) {
            // Sends three values in order: iObjectTypeID, iOwnerID, strDealerCode. For example,
            // DefaultAddressList(2, 15, code) sends {2, 15, code}.
            object[] results = this.Invoke("DefaultAddressList", new object[] {
                        iObjectTypeID,
                        iOwnerID,
                        strDealerCode});
            // Casts the returned value to DataSet, passing null through.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DefaultAddressListAsync(int iObjectTypeID, int iOwnerID, string strDealerCode) {
            // Forwards to the overload that also takes a userState, passing null.
            this.DefaultAddressListAsync(iObjectTypeID, iOwnerID, strDealerCode, null);
        }
    }
}

#pragma warning restore 1591
