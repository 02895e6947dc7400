/*
 * Client-side methods that call operations of a remote SOAP web service over HTTP, each one
 * offered as a blocking call and as an event-based asynchronous call. A blocking method packs its
 * arguments into an object array in parameter order, passes it to the inherited Invoke together
 * with the operation name, and casts element 0 of the returned array to its result type. Each pair
 * of Async overloads funnels into the overload that takes userState. That overload creates the
 * operation's SendOrPostCallback once, on first use, and then starts InvokeAsync. When the call
 * ends, the private On...OperationCompleted method repackages the base-class
 * InvokeCompletedEventArgs into an operation-specific event-args object and raises that
 * operation's event. The callback fields and events are per-instance state shared by all
 * asynchronous calls of the same operation on one proxy, so handlers must be attached before a
 * call finishes or its outcome is lost.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System;
    using System.Web.Services.Protocols;
    using System.Threading;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportDetailSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] LeadImportDetailSave([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] arrSource, string strDealerCode) {
            // Invoke writes the array as the body of a wrapped, literal request in the namespace
            // given by the attribute above. The values are matched to this method's parameters by
            // position, so their order here must follow the signature. The call blocks until a
            // response arrives or the Timeout property elapses. A SOAP fault or a transport
            // failure surfaces as an exception instead of a return value.
            object[] results = this.Invoke("LeadImportDetailSave", new object[] {
                        arrSource,
                        strDealerCode});
            // Element 0 is the operation's return value. The base64Binary attribute on the return
            // makes the serializer decode the response element's base64 text back into bytes,
            // which is why a plain cast to byte[] is enough here.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void LeadImportDetailSaveAsync(byte[] arrSource, string strDealerCode) {
            // Forwards with a null userState. Handlers of this call then see null in UserState and
            // cannot use it to tell this call apart from another pending call of the same
            // operation.
            this.LeadImportDetailSaveAsync(arrSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LeadImportDetailSaveAsync(byte[] arrSource, string strDealerCode, object userState) {
            // The delegate is built only the first time any asynchronous call of this operation
            // runs on this proxy. Later calls reuse the same field instead of allocating a new
            // callback.
            if ((this.LeadImportDetailSaveOperationCompleted == null)) {
                // The callback points at the private completion method below, so every finished
                // call of this operation goes through that single method.
                this.LeadImportDetailSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadImportDetailSaveOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background. The completion
            // callback is posted through the synchronization context captured when the call
            // started, so under a UI context the handler runs on the thread that made the call.
            this.InvokeAsync("LeadImportDetailSave", new object[] {
                        arrSource,
                        strDealerCode}, this.LeadImportDetailSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after the request ends, whether it succeeded, failed or was cancelled. arg is the
        /// InvokeCompletedEventArgs produced by the base class, and the cast below depends on that.
        /// </summary>
        private void OnLeadImportDetailSaveOperationCompleted(object arg) {
            // With no subscriber attached, the outcome is dropped here, including any Error, and
            // nothing else reports it.
            if ((this.LeadImportDetailSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw Results array along with Error, Cancelled and the caller's
                // UserState. Handlers should check Error and Cancelled before reading any result
                // from the event args.
                this.LeadImportDetailSaveCompletedEvent?.Invoke(this, new LeadImportDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportedLeadDetailSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ImportedLeadDetailSearch(string Name, int intLeadImportID, string PostCode, string strDealerCode) {
            // The four values go out in the order Name, intLeadImportID, PostCode, strDealerCode.
            // The int is boxed into the array and written as an integer element inside the
            // operation's wrapper element.
            object[] results = this.Invoke("ImportedLeadDetailSearch", new object[] {
                        Name,
                        intLeadImportID,
                        PostCode,
                        strDealerCode});
            // The response element carries base64 text, which the return attribute has the
            // serializer turn back into a byte array before this cast.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void ImportedLeadDetailSearchAsync(string Name, int intLeadImportID, string PostCode, string strDealerCode) {
            // Forwards with null state; the completion event for this call reports null in
            // UserState.
            this.ImportedLeadDetailSearchAsync(Name, intLeadImportID, PostCode, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ImportedLeadDetailSearchAsync(string Name, int intLeadImportID, string PostCode, string strDealerCode, object userState) {
            // Creates the shared completion callback for this operation only once, then reuses it
            // for every later ImportedLeadDetailSearch call made through this proxy.
            if ((this.ImportedLeadDetailSearchOperationCompleted == null)) {
                this.ImportedLeadDetailSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnImportedLeadDetailSearchOperationCompleted);
            }
            // The operation name string must equal this method's name exactly. The base class uses
            // it to find the method and read the SOAP attribute that supplies the action and
            // namespaces.
            this.InvokeAsync("ImportedLeadDetailSearch", new object[] {
                        Name,
                        intLeadImportID,
                        PostCode,
                        strDealerCode}, this.ImportedLeadDetailSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ImportedLeadDetailSearch, reached only through the callback set
        /// up in the userState overload.
        /// </summary>
        private void OnImportedLeadDetailSearchOperationCompleted(object arg) {
            // Skips raising the event when no handler is attached, so an unobserved failure of
            // this search leaves no trace.
            if ((this.ImportedLeadDetailSearchCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the base-class results in the operation-specific args type, so handlers of
                // this event receive a type tied to this search.
                this.ImportedLeadDetailSearchCompletedEvent?.Invoke(this, new ImportedLeadDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessSuspectedDuplicateAction", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProcessSuspectedDuplicateAction(System.Data.DataSet dsSource, int intImportAction, bool bUpdateLeadSource, string strDealerCode) {
            // The DataSet is serialized into the request as XML carrying its schema and data, so
            // the whole set travels with every call. The int, the bool and the dealer code follow
            // in signature order.
            object[] results = this.Invoke("ProcessSuspectedDuplicateAction", new object[] {
                        dsSource,
                        intImportAction,
                        bUpdateLeadSource,
                        strDealerCode});
            // The returned DataSet is built fresh from the response XML, so it is a separate
            // object from dsSource. Any changes the service makes appear only in this returned
            // instance.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProcessSuspectedDuplicateActionAsync(System.Data.DataSet dsSource, int intImportAction, bool bUpdateLeadSource, string strDealerCode) {
            // Forwards with null userState, so handlers get null in UserState for this call.
            this.ProcessSuspectedDuplicateActionAsync(dsSource, intImportAction, bUpdateLeadSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProcessSuspectedDuplicateActionAsync(System.Data.DataSet dsSource, int intImportAction, bool bUpdateLeadSource, string strDealerCode, object userState) {
            // One callback per proxy for this operation, created here on the first asynchronous
            // call.
            if ((this.ProcessSuspectedDuplicateActionOperationCompleted == null)) {
                this.ProcessSuspectedDuplicateActionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProcessSuspectedDuplicateActionOperationCompleted);
            }
            // The source DataSet is serialized when the request is written. Changing it after this
            // call returns may or may not affect what is sent, so it is best left untouched until
            // completion.
            this.InvokeAsync("ProcessSuspectedDuplicateAction", new object[] {
                        dsSource,
                        intImportAction,
                        bUpdateLeadSource,
                        strDealerCode}, this.ProcessSuspectedDuplicateActionOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ProcessSuspectedDuplicateAction, fed by the callback stored in
        /// the field above.
        /// </summary>
        private void OnProcessSuspectedDuplicateActionOperationCompleted(object arg) {
            // A missing subscriber means the resulting DataSet and any error are both discarded.
            if ((this.ProcessSuspectedDuplicateActionCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are passed through unchanged from the base class.
                this.ProcessSuspectedDuplicateActionCompletedEvent?.Invoke(this, new ProcessSuspectedDuplicateActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspectDuplicatePreviewList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProspectDuplicatePreviewList(System.Data.DataSet dsLeads, string strDealerCode) {
            // Sends the lead DataSet with its schema and the dealer code, in that order, as the
            // two children of the request wrapper.
            object[] results = this.Invoke("ProspectDuplicatePreviewList", new object[] {
                        dsLeads,
                        strDealerCode});
            // A new DataSet deserialized from the response, separate from dsLeads.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProspectDuplicatePreviewListAsync(System.Data.DataSet dsLeads, string strDealerCode) {
            // Forwards with null state to the overload that does the work.
            this.ProspectDuplicatePreviewListAsync(dsLeads, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProspectDuplicatePreviewListAsync(System.Data.DataSet dsLeads, string strDealerCode, object userState) {
            // Lazily creates this operation's callback the first time it is needed.
            if ((this.ProspectDuplicatePreviewListOperationCompleted == null)) {
                this.ProspectDuplicatePreviewListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProspectDuplicatePreviewListOperationCompleted);
            }
            // Starts the request without blocking. The result arrives only through the
            // ProspectDuplicatePreviewList completion event.
            this.InvokeAsync("ProspectDuplicatePreviewList", new object[] {
                        dsLeads,
                        strDealerCode}, this.ProspectDuplicatePreviewListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler that turns the base-class args into the event-args type for this
        /// operation.
        /// </summary>
        private void OnProspectDuplicatePreviewListOperationCompleted(object arg) {
            // No subscriber, no notification: the preview result is dropped.
            if ((this.ProspectDuplicatePreviewListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Handlers receive the raw results array wrapped in the operation's args type,
                // along with any Error.
                this.ProspectDuplicatePreviewListCompletedEvent?.Invoke(this, new ProspectDuplicatePreviewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignReAssignOptionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignReAssignOptionList(int intCampaignID, string strDealerCode) {
            // intCampaignID is boxed into the array and sent ahead of strDealerCode, matching the
            // parameter order.
            object[] results = this.Invoke("CampaignReAssignOptionList", new object[] {
                        intCampaignID,
                        strDealerCode});
            // Casts element 0 to DataSet, which the serializer rebuilt from the response XML.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignReAssignOptionListAsync(int intCampaignID, string strDealerCode) {
            // The two-argument form supplies null as userState.
            this.CampaignReAssignOptionListAsync(intCampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignReAssignOptionListAsync(int intCampaignID, string strDealerCode, object userState) {
            // The callback field is shared by every CampaignReAssignOptionList call on this proxy
            // and is set only once.
            if ((this.CampaignReAssignOptionListOperationCompleted == null)) {
                this.CampaignReAssignOptionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignReAssignOptionListOperationCompleted);
            }
            // Multiple calls can be in flight at once. Each one completes through the same
            // callback, and handlers can tell them apart only by the userState they were given.
            this.InvokeAsync("CampaignReAssignOptionList", new object[] {
                        intCampaignID,
                        strDealerCode}, this.CampaignReAssignOptionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CampaignReAssignOptionList.
        /// </summary>
        private void OnCampaignReAssignOptionListOperationCompleted(object arg) {
            // Returns without raising anything when the event has no handlers.
            if ((this.CampaignReAssignOptionListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the operation-specific args from the four base-class values and raises
                // the event on the captured context.
                this.CampaignReAssignOptionListCompletedEvent?.Invoke(this, new CampaignReAssignOptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetServiceTimeout", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetServiceTimeout() {
            // An empty array means the operation takes no parameters. The request still carries an
            // empty wrapper element named after the operation.
            object[] results = this.Invoke("GetServiceTimeout", new object[0]);
            // Unboxes element 0 to int. The value comes from the service, so it is whatever the
            // service reports; the proxy's own Timeout property is not changed by this call.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void GetServiceTimeoutAsync() {
            // Forwards with null userState.
            this.GetServiceTimeoutAsync(null);
        }
        
        /// <remarks/>
        public void GetServiceTimeoutAsync(object userState) {
            // Creates the callback only on first use and keeps it for later GetServiceTimeout
            // calls.
            if ((this.GetServiceTimeoutOperationCompleted == null)) {
                this.GetServiceTimeoutOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetServiceTimeoutOperationCompleted);
            }
            // Sends the same empty parameter array as the blocking form, without waiting for the
            // reply.
            this.InvokeAsync("GetServiceTimeout", new object[0], this.GetServiceTimeoutOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for GetServiceTimeout.
        /// </summary>
        private void OnGetServiceTimeoutOperationCompleted(object arg) {
            // The integer result is dropped when nobody listens.
            if ((this.GetServiceTimeoutCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The int arrives inside the Results array, boxed, and is handed to the args type
                // unchanged.
                this.GetServiceTimeoutCompletedEvent?.Invoke(this, new GetServiceTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetExternalServiceTimeout", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetExternalServiceTimeout() {
            // Another parameterless call with an empty wrapper element; it differs from
            // GetServiceTimeout only in the operation it names.
            object[] results = this.Invoke("GetExternalServiceTimeout", new object[0]);
            // Unboxes the service's integer reply. A blocking call that fails throws before this
            // line is reached.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void GetExternalServiceTimeoutAsync() {
            // Supplies a null userState.
            this.GetExternalServiceTimeoutAsync(null);
        }
        
        /// <remarks/>
        public void GetExternalServiceTimeoutAsync(object userState) {
            // Builds this operation's callback once per proxy instance.
            if ((this.GetExternalServiceTimeoutOperationCompleted == null)) {
                this.GetExternalServiceTimeoutOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetExternalServiceTimeoutOperationCompleted);
            }
            // Starts the parameterless request in the background.
            this.InvokeAsync("GetExternalServiceTimeout", new object[0], this.GetExternalServiceTimeoutOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for GetExternalServiceTimeout.
        /// </summary>
        private void OnGetExternalServiceTimeoutOperationCompleted(object arg) {
            // Skips the event when no handler is attached.
            if ((this.GetExternalServiceTimeoutCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the results, error, cancel flag and state through to the handler.
                this.GetExternalServiceTimeoutCompletedEvent?.Invoke(this, new GetExternalServiceTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderCancelList(int SupplierID, int opt, System.DateTime fromdate, System.DateTime Todate, string Ref, string strDealerCode) {
            // The six values go out in signature order. The two DateTime values are written as
            // xs:dateTime, and each value's Kind decides what time-zone part appears in the
            // request.
            object[] results = this.Invoke("SaleOrderCancelList", new object[] {
                        SupplierID,
                        opt,
                        fromdate,
                        Todate,
                        Ref,
                        strDealerCode});
            // A new DataSet deserialized from the response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderCancelListAsync(int SupplierID, int opt, System.DateTime fromdate, System.DateTime Todate, string Ref, string strDealerCode) {
            // Forwards with null userState to the seven-argument overload.
            this.SaleOrderCancelListAsync(SupplierID, opt, fromdate, Todate, Ref, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderCancelListAsync(int SupplierID, int opt, System.DateTime fromdate, System.DateTime Todate, string Ref, string strDealerCode, object userState) {
            // Creates the shared callback for SaleOrderCancelList the first time it is needed.
            if ((this.SaleOrderCancelListOperationCompleted == null)) {
                this.SaleOrderCancelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCancelListOperationCompleted);
            }
            // The date range and the reference are captured into the array now, so later changes
            // to the caller's variables do not affect this request.
            this.InvokeAsync("SaleOrderCancelList", new object[] {
                        SupplierID,
                        opt,
                        fromdate,
                        Todate,
                        Ref,
                        strDealerCode}, this.SaleOrderCancelListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SaleOrderCancelList.
        /// </summary>
        private void OnSaleOrderCancelListOperationCompleted(object arg) {
            // No handler means the cancel list result and any error go unseen.
            if ((this.SaleOrderCancelListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the operation-specific args wrapper.
                this.SaleOrderCancelListCompletedEvent?.Invoke(this, new SaleOrderCancelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleBasePickListPrintAllow", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleBasePickListPrintAllow(string channelName, string strDealerCode) {
            // Sends channelName and then strDealerCode as the wrapped request's two elements.
            object[] results = this.Invoke("SaleBasePickListPrintAllow", new object[] {
                        channelName,
                        strDealerCode});
            // Casts the deserialized response to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleBasePickListPrintAllowAsync(string channelName, string strDealerCode) {
            // Forwards with null userState.
            this.SaleBasePickListPrintAllowAsync(channelName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleBasePickListPrintAllowAsync(string channelName, string strDealerCode, object userState) {
            // The callback is created once and reused for each later call of this operation.
            if ((this.SaleBasePickListPrintAllowOperationCompleted == null)) {
                this.SaleBasePickListPrintAllowOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleBasePickListPrintAllowOperationCompleted);
            }
            // Starts the request; the result is reported through SaleBasePickListPrintAllow's
            // completion event.
            this.InvokeAsync("SaleBasePickListPrintAllow", new object[] {
                        channelName,
                        strDealerCode}, this.SaleBasePickListPrintAllowOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SaleBasePickListPrintAllow.
        /// </summary>
        private void OnSaleBasePickListPrintAllowOperationCompleted(object arg) {
            // Exits quietly when the event has no subscribers.
            if ((this.SaleBasePickListPrintAllowCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps and forwards the base-class completion data.
                this.SaleBasePickListPrintAllowCompletedEvent?.Invoke(this, new SaleBasePickListPrintAllowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDesPatchAndInvoiceUpdatet", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderDesPatchAndInvoiceUpdatet(System.Data.DataSet ds, int SaleOrderID, string strDealerCode) {
            // The name string must match this method's name letter for letter, including its
            // spelling, because Invoke finds the method by that name. The DataSet goes out first,
            // followed by SaleOrderID and the dealer code.
            object[] results = this.Invoke("SaleOrderDesPatchAndInvoiceUpdatet", new object[] {
                        ds,
                        SaleOrderID,
                        strDealerCode});
            // The service's reply arrives as a separate DataSet instance, distinct from the ds
            // passed in.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderDesPatchAndInvoiceUpdatetAsync(System.Data.DataSet ds, int SaleOrderID, string strDealerCode) {
            // Forwards with null userState.
            this.SaleOrderDesPatchAndInvoiceUpdatetAsync(ds, SaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderDesPatchAndInvoiceUpdatetAsync(System.Data.DataSet ds, int SaleOrderID, string strDealerCode, object userState) {
            // Builds the callback for this operation the first time it is needed.
            if ((this.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted == null)) {
                this.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderDesPatchAndInvoiceUpdatetOperationCompleted);
            }
            // Same operation name string as the blocking form, so both paths use the same SOAP
            // attribute.
            this.InvokeAsync("SaleOrderDesPatchAndInvoiceUpdatet", new object[] {
                        ds,
                        SaleOrderID,
                        strDealerCode}, this.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SaleOrderDesPatchAndInvoiceUpdatet.
        /// </summary>
        private void OnSaleOrderDesPatchAndInvoiceUpdatetOperationCompleted(object arg) {
            // The update's reply and any error are discarded if no handler is attached.
            if ((this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the operation-specific args.
                this.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent?.Invoke(this, new SaleOrderDesPatchAndInvoiceUpdatetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetContraDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetContraDetails(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, string strDealerCode) {
            // Five values in signature order. The DateTime Kind of FromDate and ToDate shapes how
            // each is written, and bOnlyUnallocated goes out as an xs:boolean element.
            object[] results = this.Invoke("GetContraDetails", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        strDealerCode});
            // Casts the rebuilt response to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetContraDetailsAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, string strDealerCode) {
            // Supplies null as the userState.
            this.GetContraDetailsAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetContraDetailsAsync(int CustomerID, System.DateTime FromDate, System.DateTime ToDate, bool bOnlyUnallocated, string strDealerCode, object userState) {
            // Lazily creates this operation's callback.
            if ((this.GetContraDetailsOperationCompleted == null)) {
                this.GetContraDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetContraDetailsOperationCompleted);
            }
            // Starts GetContraDetails in the background with the same five values in the same
            // order.
            this.InvokeAsync("GetContraDetails", new object[] {
                        CustomerID,
                        FromDate,
                        ToDate,
                        bOnlyUnallocated,
                        strDealerCode}, this.GetContraDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for GetContraDetails.
        /// </summary>
        private void OnGetContraDetailsOperationCompleted(object arg) {
            // No subscriber means nothing is reported.
            if ((this.GetContraDetailsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the results, error, cancel flag and state.
                this.GetContraDetailsCompletedEvent?.Invoke(this, new GetContraDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionName", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionName(int SupplierID, int CountryID, int ProductType, System.DateTime EffectiveDate, bool bLatest, string strDealerCode) {
            // Six values in signature order. EffectiveDate is written as xs:dateTime, and bLatest
            // follows it as a boolean.
            object[] results = this.Invoke("CommissionName", new object[] {
                        SupplierID,
                        CountryID,
                        ProductType,
                        EffectiveDate,
                        bLatest,
                        strDealerCode});
            // Unwraps the DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionNameAsync(int SupplierID, int CountryID, int ProductType, System.DateTime EffectiveDate, bool bLatest, string strDealerCode) {
            // Forwards with null state.
            this.CommissionNameAsync(SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionNameAsync(int SupplierID, int CountryID, int ProductType, System.DateTime EffectiveDate, bool bLatest, string strDealerCode, object userState) {
            // The CommissionName callback is created once per proxy.
            if ((this.CommissionNameOperationCompleted == null)) {
                this.CommissionNameOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionNameOperationCompleted);
            }
            // Starts the request without waiting for it to finish.
            this.InvokeAsync("CommissionName", new object[] {
                        SupplierID,
                        CountryID,
                        ProductType,
                        EffectiveDate,
                        bLatest,
                        strDealerCode}, this.CommissionNameOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CommissionName.
        /// </summary>
        private void OnCommissionNameOperationCompleted(object arg) {
            // Skips raising the event when no handler is attached.
            if ((this.CommissionNameCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CommissionName's event with its own args type.
                this.CommissionNameCompletedEvent?.Invoke(this, new CommissionNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ElementTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ElementTypeList(string strDealerCode) {
            // A single-element array: the dealer code is the only parameter.
            object[] results = this.Invoke("ElementTypeList", new object[] {
                        strDealerCode});
            // Returns the deserialized DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ElementTypeListAsync(string strDealerCode) {
            // Forwards with null userState.
            this.ElementTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ElementTypeListAsync(string strDealerCode, object userState) {
            // Creates the ElementTypeList callback only once.
            if ((this.ElementTypeListOperationCompleted == null)) {
                this.ElementTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnElementTypeListOperationCompleted);
            }
            // Sends the lone dealer code in the background.
            this.InvokeAsync("ElementTypeList", new object[] {
                        strDealerCode}, this.ElementTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ElementTypeList.
        /// </summary>
        private void OnElementTypeListOperationCompleted(object arg) {
            // Drops the outcome when nobody listens.
            if ((this.ElementTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with ElementTypeList's args type.
                this.ElementTypeListCompletedEvent?.Invoke(this, new ElementTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier_NetworkCheckF" +
            "orTariff", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategoryListForSupplier_NetworkCheckForTariff(int SupplierID, int CountryID, int NetworkID, int ProductType, bool CheckForTariff, string strDealerCode) {
            // The name passed here is one unbroken string, even though the action URI above is
            // split across two concatenated literals. Six values go out in signature order, with
            // CheckForTariff written as a boolean.
            object[] results = this.Invoke("ProductCategoryListForSupplier_NetworkCheckForTariff", new object[] {
                        SupplierID,
                        CountryID,
                        NetworkID,
                        ProductType,
                        CheckForTariff,
                        strDealerCode});
            // Casts the response to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProductCategoryListForSupplier_NetworkCheckForTariffAsync(int SupplierID, int CountryID, int NetworkID, int ProductType, bool CheckForTariff, string strDealerCode) {
            // Forwards with null userState.
            this.ProductCategoryListForSupplier_NetworkCheckForTariffAsync(SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProductCategoryListForSupplier_NetworkCheckForTariffAsync(int SupplierID, int CountryID, int NetworkID, int ProductType, bool CheckForTariff, string strDealerCode, object userState) {
            // Creates this operation's callback on first use.
            if ((this.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted == null)) {
                this.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted);
            }
            // Starts the long-named operation asynchronously with the same argument order as the
            // blocking form.
            this.InvokeAsync("ProductCategoryListForSupplier_NetworkCheckForTariff", new object[] {
                        SupplierID,
                        CountryID,
                        NetworkID,
                        ProductType,
                        CheckForTariff,
                        strDealerCode}, this.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ProductCategoryListForSupplier_NetworkCheckForTariff.
        /// </summary>
        private void OnProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted(object arg) {
            // Without a handler, the result is not reported.
            if ((this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the matching args type.
                this.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent?.Invoke(this, new ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMasterDataForSynchronze", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SearchMasterDataForSynchronze(string seachDeaerCode, System.DateTime EffetiveDate, bool Latest, System.Data.DataSet dsProducts, string strDealerCode) {
            // Five values in order. dsProducts is serialized as a DataSet with its schema,
            // EffetiveDate as xs:dateTime, and the reply is a base64 element per the return
            // attribute.
            object[] results = this.Invoke("SearchMasterDataForSynchronze", new object[] {
                        seachDeaerCode,
                        EffetiveDate,
                        Latest,
                        dsProducts,
                        strDealerCode});
            // The serializer decodes the base64 reply into bytes, and this cast returns them.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SearchMasterDataForSynchronzeAsync(string seachDeaerCode, System.DateTime EffetiveDate, bool Latest, System.Data.DataSet dsProducts, string strDealerCode) {
            // Forwards with null userState.
            this.SearchMasterDataForSynchronzeAsync(seachDeaerCode, EffetiveDate, Latest, dsProducts, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchMasterDataForSynchronzeAsync(string seachDeaerCode, System.DateTime EffetiveDate, bool Latest, System.Data.DataSet dsProducts, string strDealerCode, object userState) {
            // Builds the SearchMasterDataForSynchronze callback once.
            if ((this.SearchMasterDataForSynchronzeOperationCompleted == null)) {
                this.SearchMasterDataForSynchronzeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchMasterDataForSynchronzeOperationCompleted);
            }
            // Starts the request in the background; the DataSet argument is serialized when the
            // request is written.
            this.InvokeAsync("SearchMasterDataForSynchronze", new object[] {
                        seachDeaerCode,
                        EffetiveDate,
                        Latest,
                        dsProducts,
                        strDealerCode}, this.SearchMasterDataForSynchronzeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SearchMasterDataForSynchronze.
        /// </summary>
        private void OnSearchMasterDataForSynchronzeOperationCompleted(object arg) {
            // This operation's handlers are attached to SearchMasterDataForSynchronzeCompleted,
            // without the Event suffix used by the operations above.
            if ((this.SearchMasterDataForSynchronzeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Calls the handler field directly after the null check, passing the wrapped
                // results, error, cancel flag and state.
                this.SearchMasterDataForSynchronzeCompleted(this, new SearchMasterDataForSynchronzeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateSaleOrderSupplierResponse", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object UpdateSaleOrderSupplierResponse(int SaleOrderID, int supplierResponseID, string DealerCode) {
            // Three values: the order id, the response id and the dealer code, in that order.
            object[] results = this.Invoke("UpdateSaleOrderSupplierResponse", new object[] {
                        SaleOrderID,
                        supplierResponseID,
                        DealerCode});
            // Element 0 is returned as a plain object with no cast. Callers get whatever type the
            // serializer produced and must check its runtime type before using it.
            return results[0];
        }
        
        /// <remarks/>
        public void UpdateSaleOrderSupplierResponseAsync(int SaleOrderID, int supplierResponseID, string DealerCode) {
            // Forwards with null userState.
            this.UpdateSaleOrderSupplierResponseAsync(SaleOrderID, supplierResponseID, DealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateSaleOrderSupplierResponseAsync(int SaleOrderID, int supplierResponseID, string DealerCode, object userState) {
            // Creates the UpdateSaleOrderSupplierResponse callback the first time it is needed.
            if ((this.UpdateSaleOrderSupplierResponseOperationCompleted == null)) {
                this.UpdateSaleOrderSupplierResponseOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateSaleOrderSupplierResponseOperationCompleted);
            }
            // Starts the update asynchronously; its outcome is reported only through
            // UpdateSaleOrderSupplierResponseCompleted.
            this.InvokeAsync("UpdateSaleOrderSupplierResponse", new object[] {
                        SaleOrderID,
                        supplierResponseID,
                        DealerCode}, this.UpdateSaleOrderSupplierResponseOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for UpdateSaleOrderSupplierResponse.
        /// </summary>
        private void OnUpdateSaleOrderSupplierResponseOperationCompleted(object arg) {
            // Like SearchMasterDataForSynchronze, this operation checks a member named
            // ...Completed rather than ...CompletedEvent.
            if ((this.UpdateSaleOrderSupplierResponseCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Invokes that member directly with the operation-specific args built from the
                // base-class results.
                this.UpdateSaleOrderSupplierResponseCompleted(this, new UpdateSaleOrderSupplierResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
