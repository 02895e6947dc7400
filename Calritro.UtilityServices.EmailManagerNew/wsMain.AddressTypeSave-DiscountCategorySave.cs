#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void AddressTypeListAsync(int AddressTypeID, string strDealerCode, object userState) {
            // The completion delegate is created on the first async AddressTypeList call and kept
            // in the field, so later calls reuse the same delegate instead of allocating one per
            // request.
            if ((this.AddressTypeListOperationCompleted == null)) {
                this.AddressTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressTypeListOperationCompleted);
            }
            // InvokeAsync returns at once and runs the request in the background. When it
            // finishes, OnAddressTypeListOperationCompleted is posted through the synchronization
            // context captured for the operation, so on a UI thread the handler runs back on that
            // thread. userState is passed through unchanged to the completed event, which lets a
            // caller with several requests in flight match each result to its request.
            this.InvokeAsync("AddressTypeList", new object[] {
                        AddressTypeID,
                        strDealerCode}, this.AddressTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the InvokeCompletedEventArgs that the base class built for this request; with
        /// no subscriber on AddressTypeListCompletedEvent, the outcome, including any Error, is
        /// dropped without notice.
        /// </summary>
        private void OnAddressTypeListOperationCompleted(object arg) {
            if ((this.AddressTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler does not look at Error or Cancelled itself; it forwards both with
                // Results and UserState, so the subscriber decides how to treat a failed or
                // cancelled call.
                this.AddressTypeListCompletedEvent?.Invoke(this, new AddressTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressTypeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AddressTypeSave(System.Data.DataSet ds, string strDealerCode) {
            // Invoke finds the operation's SOAP metadata by this method-name string, which has to
            // match the method's own name. It maps the array to the method's parameters by
            // position, so ds must come first and strDealerCode second. The calling thread blocks
            // until the response arrives, and a server fault surfaces as a SoapException.
            object[] results = this.Invoke("AddressTypeSave", new object[] {
                        ds,
                        strDealerCode});
            // results[0] is the web method's return value; the cast gives null when the response
            // carries no DataSet and throws InvalidCastException if it was read as some other
            // type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void AddressTypeSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            // This overload passes a null userState, so completions started this way cannot be
            // told apart by UserState.
            this.AddressTypeSaveAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AddressTypeSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // The same lazy setup as the other async operations: one delegate per operation,
            // created only when that operation is first called asynchronously.
            if ((this.AddressTypeSaveOperationCompleted == null)) {
                this.AddressTypeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressTypeSaveOperationCompleted);
            }
            // The DataSet reference is stored in the argument array and serialized when the
            // background request is sent. Changing ds after this call and before completion can
            // therefore race with that serialization.
            this.InvokeAsync("AddressTypeSave", new object[] {
                        ds,
                        strDealerCode}, this.AddressTypeSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs after an AddressTypeSave request ends, whether it succeeded, failed or was
        /// cancelled.
        /// </summary>
        private void OnAddressTypeSaveOperationCompleted(object arg) {
            if ((this.AddressTypeSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The completed args wrap the raw Results array; its first element, when the call
                // succeeded, is the DataSet the server returned from the save.
                this.AddressTypeSaveCompletedEvent?.Invoke(this, new AddressTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReturnPolicyList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerReturnPolicyList(int CustomerReturnPolicyID, string strDealerCode) {
            // Two arguments are sent in signature order: index 0 is CustomerReturnPolicyID and
            // index 1 is strDealerCode. The proxy does not check the ID, so zero or a negative
            // value reaches the server unchanged.
            object[] results = this.Invoke("CustomerReturnPolicyList", new object[] {
                        CustomerReturnPolicyID,
                        strDealerCode});
            // Same contract as the other blocking calls: the first element of the response array,
            // cast to DataSet, is returned to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerReturnPolicyListAsync(int CustomerReturnPolicyID, string strDealerCode) {
            // Delegates to the three-argument overload with a null userState.
            this.CustomerReturnPolicyListAsync(CustomerReturnPolicyID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerReturnPolicyListAsync(int CustomerReturnPolicyID, string strDealerCode, object userState) {
            // The delegate field for CustomerReturnPolicyList is checked and filled here, before
            // InvokeAsync needs it.
            if ((this.CustomerReturnPolicyListOperationCompleted == null)) {
                this.CustomerReturnPolicyListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerReturnPolicyListOperationCompleted);
            }
            // The method name given to InvokeAsync has to be the same string used by the blocking
            // CustomerReturnPolicyList call, because both paths look up the same operation
            // metadata.
            this.InvokeAsync("CustomerReturnPolicyList", new object[] {
                        CustomerReturnPolicyID,
                        strDealerCode}, this.CustomerReturnPolicyListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Casts arg back to InvokeCompletedEventArgs, the type the base class posts to every
        /// SendOrPostCallback registered through InvokeAsync.
        /// </summary>
        private void OnCustomerReturnPolicyListOperationCompleted(object arg) {
            if ((this.CustomerReturnPolicyListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raising happens inside the subscriber check, so a handler that throws here
                // propagates on the thread that runs the posted callback.
                this.CustomerReturnPolicyListCompletedEvent?.Invoke(this, new CustomerReturnPolicyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReturnPolicyUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerReturnPolicyUpdate(System.Data.DataSet ds, string strDealerCode) {
            // A DataSet and the dealer code travel in one wrapped request element; the order ds,
            // strDealerCode mirrors the method signature that Invoke maps the values onto.
            object[] results = this.Invoke("CustomerReturnPolicyUpdate", new object[] {
                        ds,
                        strDealerCode});
            // The DataSet returned by the update is a new object built from the response, not the
            // ds instance that was passed in.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerReturnPolicyUpdateAsync(System.Data.DataSet ds, string strDealerCode) {
            // Null userState overload; callers that need to correlate concurrent updates should
            // use the overload below.
            this.CustomerReturnPolicyUpdateAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerReturnPolicyUpdateAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            // One completion delegate per operation; the update and list operations for customer
            // return policies keep separate fields and separate events.
            if ((this.CustomerReturnPolicyUpdateOperationCompleted == null)) {
                this.CustomerReturnPolicyUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerReturnPolicyUpdateOperationCompleted);
            }
            // Starts the update without blocking; its result arrives only through
            // CustomerReturnPolicyUpdateCompletedEvent.
            this.InvokeAsync("CustomerReturnPolicyUpdate", new object[] {
                        ds,
                        strDealerCode}, this.CustomerReturnPolicyUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion entry point for CustomerReturnPolicyUpdate; it does nothing when no handler
        /// is attached.
        /// </summary>
        private void OnCustomerReturnPolicyUpdateOperationCompleted(object arg) {
            if ((this.CustomerReturnPolicyUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the update-specific args from the four values of the base args, keeping
                // UserState so the caller can link the event back to its request.
                this.CustomerReturnPolicyUpdateCompletedEvent?.Invoke(this, new CustomerReturnPolicyUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationListByID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkstationListByID(int WorkstationID, string strDealerCode) {
            // Only the workstation ID and dealer code are sent; the lookup is by numeric key,
            // unlike WorkstationList, which looks up by MACAddress.
            object[] results = this.Invoke("WorkstationListByID", new object[] {
                        WorkstationID,
                        strDealerCode});
            // Returns whatever DataSet the server produced for that ID; the proxy adds no check
            // that the set holds any rows.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkstationListByIDAsync(int WorkstationID, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.WorkstationListByIDAsync(WorkstationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkstationListByIDAsync(int WorkstationID, string strDealerCode, object userState) {
            // Lazy creation of the WorkstationListByID callback, shared by every later async call
            // of this operation on this proxy instance.
            if ((this.WorkstationListByIDOperationCompleted == null)) {
                this.WorkstationListByIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkstationListByIDOperationCompleted);
            }
            // The ID and dealer code go into a new argument array on each call, so concurrent
            // requests do not share argument storage.
            this.InvokeAsync("WorkstationListByID", new object[] {
                        WorkstationID,
                        strDealerCode}, this.WorkstationListByIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked when a WorkstationListByID request finishes.
        /// </summary>
        private void OnWorkstationListByIDOperationCompleted(object arg) {
            if ((this.WorkstationListByIDCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards Results, Error, Cancelled and UserState unchanged in
                // WorkstationListByIDCompletedEventArgs.
                this.WorkstationListByIDCompletedEvent?.Invoke(this, new WorkstationListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkstationList(string MACAddress, string strDealerCode) {
            // MACAddress is sent as a string exactly as given; the proxy does no formatting or
            // validation, so the server sees whatever case and separators the caller used.
            object[] results = this.Invoke("WorkstationList", new object[] {
                        MACAddress,
                        strDealerCode});
            // The first response element cast to DataSet is the return value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkstationListAsync(string MACAddress, string strDealerCode) {
            // Null userState variant of the async call.
            this.WorkstationListAsync(MACAddress, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkstationListAsync(string MACAddress, string strDealerCode, object userState) {
            // Fills WorkstationListOperationCompleted once, then reuses it.
            if ((this.WorkstationListOperationCompleted == null)) {
                this.WorkstationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkstationListOperationCompleted);
            }
            // Sends MACAddress first and strDealerCode second, the same order as the blocking
            // call.
            this.InvokeAsync("WorkstationList", new object[] {
                        MACAddress,
                        strDealerCode}, this.WorkstationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for WorkstationList; the outcome is lost if the event has no
        /// subscriber.
        /// </summary>
        private void OnWorkstationListOperationCompleted(object arg) {
            if ((this.WorkstationListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event receives this proxy as sender, so one handler shared by several
                // proxies can tell which one finished.
                this.WorkstationListCompletedEvent?.Invoke(this, new WorkstationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationListBySite", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkstationListBySite(int SiteID, bool IsWEB, string strDealerCode) {
            // Three values go in signature order: index 0 SiteID (int), index 1 IsWEB (bool) and
            // index 2 strDealerCode. Changing the parameter order without changing this array
            // would send values under the wrong parameter elements.
            object[] results = this.Invoke("WorkstationListBySite", new object[] {
                        SiteID,
                        IsWEB,
                        strDealerCode});
            // The DataSet from the first response slot is returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkstationListBySiteAsync(int SiteID, bool IsWEB, string strDealerCode) {
            // Passes null as userState to the four-argument overload.
            this.WorkstationListBySiteAsync(SiteID, IsWEB, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkstationListBySiteAsync(int SiteID, bool IsWEB, string strDealerCode, object userState) {
            // Lazy, one-time creation of the WorkstationListBySite completion delegate.
            if ((this.WorkstationListBySiteOperationCompleted == null)) {
                this.WorkstationListBySiteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkstationListBySiteOperationCompleted);
            }
            // The argument array must match the blocking call's array element for element, or the
            // two paths would send different requests for the same inputs.
            this.InvokeAsync("WorkstationListBySite", new object[] {
                        SiteID,
                        IsWEB,
                        strDealerCode}, this.WorkstationListBySiteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the site-filtered workstation query completes.
        /// </summary>
        private void OnWorkstationListBySiteOperationCompleted(object arg) {
            if ((this.WorkstationListBySiteCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are forwarded unchanged; a caller
                // reading the result must first check Error and Cancelled.
                this.WorkstationListBySiteCompletedEvent?.Invoke(this, new WorkstationListBySiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkstationSave(System.Data.DataSet dsChanges, string MACAddress, int LogedInSiteID, string strDealerCode) {
            // Four values are sent in signature order: 0 dsChanges, 1 MACAddress, 2 LogedInSiteID
            // and 3 strDealerCode. This is the only save call here that sends more than the
            // DataSet and dealer code.
            object[] results = this.Invoke("WorkstationSave", new object[] {
                        dsChanges,
                        MACAddress,
                        LogedInSiteID,
                        strDealerCode});
            // The server's answer to the save comes back as a new DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkstationSaveAsync(System.Data.DataSet dsChanges, string MACAddress, int LogedInSiteID, string strDealerCode) {
            // Forwards all four arguments plus a null userState.
            this.WorkstationSaveAsync(dsChanges, MACAddress, LogedInSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkstationSaveAsync(System.Data.DataSet dsChanges, string MACAddress, int LogedInSiteID, string strDealerCode, object userState) {
            // Per-operation delegate, created on the first asynchronous WorkstationSave.
            if ((this.WorkstationSaveOperationCompleted == null)) {
                this.WorkstationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkstationSaveOperationCompleted);
            }
            // Same four-element array as the blocking WorkstationSave, followed by the completion
            // callback and the caller's userState.
            this.InvokeAsync("WorkstationSave", new object[] {
                        dsChanges,
                        MACAddress,
                        LogedInSiteID,
                        strDealerCode}, this.WorkstationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for WorkstationSave.
        /// </summary>
        private void OnWorkstationSaveOperationCompleted(object arg) {
            if ((this.WorkstationSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the base args in WorkstationSaveCompletedEventArgs and raises the event,
                // passing this proxy as sender.
                this.WorkstationSaveCompletedEvent?.Invoke(this, new WorkstationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveWorkstation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveWorkstation(System.Data.DataSet dsChanges, string strDealerCode) {
            // A separate operation from WorkstationSave: it sends only dsChanges and
            // strDealerCode, with no MACAddress or site ID.
            object[] results = this.Invoke("SaveWorkstation", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the first response element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveWorkstationAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState shortcut.
            this.SaveWorkstationAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveWorkstationAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // SaveWorkstation keeps its own delegate and event, apart from WorkstationSave, so
            // handlers on one are not raised by the other.
            if ((this.SaveWorkstationOperationCompleted == null)) {
                this.SaveWorkstationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveWorkstationOperationCompleted);
            }
            // The operation name string must stay the same as the one in the blocking
            // SaveWorkstation method.
            this.InvokeAsync("SaveWorkstation", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveWorkstationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Entered when a SaveWorkstation request ends, in any outcome.
        /// </summary>
        private void OnSaveWorkstationOperationCompleted(object arg) {
            if ((this.SaveWorkstationCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the base args into SaveWorkstationCompletedEventArgs and raises
                // SaveWorkstationCompletedEvent.
                this.SaveWorkstationCompletedEvent?.Invoke(this, new SaveWorkstationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkStationLabelPrinterSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkStationLabelPrinterSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the changed label-printer rows and the dealer code as a two-element array in
            // signature order.
            object[] results = this.Invoke("WorkStationLabelPrinterSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Result DataSet from the first response slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkStationLabelPrinterSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Calls the userState overload with null.
            this.WorkStationLabelPrinterSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkStationLabelPrinterSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy creation of the label-printer save callback.
            if ((this.WorkStationLabelPrinterSaveOperationCompleted == null)) {
                this.WorkStationLabelPrinterSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkStationLabelPrinterSaveOperationCompleted);
            }
            // Starts the save without blocking; completion is reported only through
            // WorkStationLabelPrinterSaveCompletedEvent.
            this.InvokeAsync("WorkStationLabelPrinterSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.WorkStationLabelPrinterSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for WorkStationLabelPrinterSave.
        /// </summary>
        private void OnWorkStationLabelPrinterSaveOperationCompleted(object arg) {
            if ((this.WorkStationLabelPrinterSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Error and Cancelled on unchanged; no retry or error handling happens in
                // the proxy.
                this.WorkStationLabelPrinterSaveCompletedEvent?.Invoke(this, new WorkStationLabelPrinterSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkStationLabelPrinterList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet WorkStationLabelPrinterList(int WorkstationLabelPrinterID, int WorkstationID, string strDealerCode) {
            // Two integer keys plus the dealer code: index 0 WorkstationLabelPrinterID, index 1
            // WorkstationID and index 2 strDealerCode. Swapping the two ints in this array would
            // silently query with the keys reversed, since both have the same type.
            object[] results = this.Invoke("WorkStationLabelPrinterList", new object[] {
                        WorkstationLabelPrinterID,
                        WorkstationID,
                        strDealerCode});
            // Returns the DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WorkStationLabelPrinterListAsync(int WorkstationLabelPrinterID, int WorkstationID, string strDealerCode) {
            // Null userState overload of the label-printer list call.
            this.WorkStationLabelPrinterListAsync(WorkstationLabelPrinterID, WorkstationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WorkStationLabelPrinterListAsync(int WorkstationLabelPrinterID, int WorkstationID, string strDealerCode, object userState) {
            // One-time creation of the WorkStationLabelPrinterList callback.
            if ((this.WorkStationLabelPrinterListOperationCompleted == null)) {
                this.WorkStationLabelPrinterListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWorkStationLabelPrinterListOperationCompleted);
            }
            // Uses the same three-element order as the blocking call.
            this.InvokeAsync("WorkStationLabelPrinterList", new object[] {
                        WorkstationLabelPrinterID,
                        WorkstationID,
                        strDealerCode}, this.WorkStationLabelPrinterListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for WorkStationLabelPrinterList.
        /// </summary>
        private void OnWorkStationLabelPrinterListOperationCompleted(object arg) {
            if ((this.WorkStationLabelPrinterListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the wrapped results and the original userState.
                this.WorkStationLabelPrinterListCompletedEvent?.Invoke(this, new WorkStationLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManufacturerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ManufacturerList(int iManufacturerID, string strDealerCode) {
            // iManufacturerID is sent first and strDealerCode second.
            object[] results = this.Invoke("ManufacturerList", new object[] {
                        iManufacturerID,
                        strDealerCode});
            // Result taken from the first response element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ManufacturerListAsync(int iManufacturerID, string strDealerCode) {
            // Null userState shortcut.
            this.ManufacturerListAsync(iManufacturerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ManufacturerListAsync(int iManufacturerID, string strDealerCode, object userState) {
            // Delegate for ManufacturerList, created on first async use.
            if ((this.ManufacturerListOperationCompleted == null)) {
                this.ManufacturerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManufacturerListOperationCompleted);
            }
            // Starts the manufacturer lookup in the background.
            this.InvokeAsync("ManufacturerList", new object[] {
                        iManufacturerID,
                        strDealerCode}, this.ManufacturerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Entered once per finished ManufacturerList request.
        /// </summary>
        private void OnManufacturerListOperationCompleted(object arg) {
            if ((this.ManufacturerListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the outcome in ManufacturerListCompletedEventArgs.
                this.ManufacturerListCompletedEvent?.Invoke(this, new ManufacturerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManufacturerSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ManufacturerSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the manufacturer change set and dealer code.
            object[] results = this.Invoke("ManufacturerSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The DataSet the server returns after saving.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ManufacturerSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Passes null for userState.
            this.ManufacturerSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ManufacturerSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy ManufacturerSave delegate creation.
            if ((this.ManufacturerSaveOperationCompleted == null)) {
                this.ManufacturerSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnManufacturerSaveOperationCompleted);
            }
            // Non-blocking save; the result arrives through ManufacturerSaveCompletedEvent.
            this.InvokeAsync("ManufacturerSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ManufacturerSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ManufacturerSave.
        /// </summary>
        private void OnManufacturerSaveOperationCompleted(object arg) {
            if ((this.ManufacturerSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps and raises the completed event for the save.
                this.ManufacturerSaveCompletedEvent?.Invoke(this, new ManufacturerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLisenceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteLisenceList(int iLisenceControlID, int iSiteId, long lLisenceNumber, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode) {
            // Six values go out in signature order: 0 iLisenceControlID, 1 iSiteId, 2
            // lLisenceNumber (a long, so values above the int range pass through intact), 3
            // StartDate, 4 EndDate and 5 strDealerCode. The proxy does not compare the dates, so a
            // StartDate after EndDate reaches the server as given.
            object[] results = this.Invoke("SiteLisenceList", new object[] {
                        iLisenceControlID,
                        iSiteId,
                        lLisenceNumber,
                        StartDate,
                        EndDate,
                        strDealerCode});
            // Returns the first response element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SiteLisenceListAsync(int iLisenceControlID, int iSiteId, long lLisenceNumber, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode) {
            // Forwards all six arguments with a null userState.
            this.SiteLisenceListAsync(iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SiteLisenceListAsync(int iLisenceControlID, int iSiteId, long lLisenceNumber, System.DateTime StartDate, System.DateTime EndDate, string strDealerCode, object userState) {
            // Lazy creation of the SiteLisenceList completion delegate.
            if ((this.SiteLisenceListOperationCompleted == null)) {
                this.SiteLisenceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteLisenceListOperationCompleted);
            }
            // The six-element array must match the blocking call's order exactly, including the
            // two adjacent DateTime values, which cannot be told apart by type.
            this.InvokeAsync("SiteLisenceList", new object[] {
                        iLisenceControlID,
                        iSiteId,
                        lLisenceNumber,
                        StartDate,
                        EndDate,
                        strDealerCode}, this.SiteLisenceListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SiteLisenceList.
        /// </summary>
        private void OnSiteLisenceListOperationCompleted(object arg) {
            if ((this.SiteLisenceListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SiteLisenceListCompletedEvent with the forwarded results and state.
                this.SiteLisenceListCompletedEvent?.Invoke(this, new SiteLisenceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLisenceSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteLisenceSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the change set and the dealer code for the SiteLisenceSave operation.
            object[] results = this.Invoke("SiteLisenceSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Result DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SiteLisenceSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState overload.
            this.SiteLisenceSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SiteLisenceSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // One-time delegate creation for SiteLisenceSave.
            if ((this.SiteLisenceSaveOperationCompleted == null)) {
                this.SiteLisenceSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteLisenceSaveOperationCompleted);
            }
            // Starts the save asynchronously with the caller's userState.
            this.InvokeAsync("SiteLisenceSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SiteLisenceSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SiteLisenceSave.
        /// </summary>
        private void OnSiteLisenceSaveOperationCompleted(object arg) {
            if ((this.SiteLisenceSaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards the outcome unchanged to subscribers.
                this.SiteLisenceSaveCompletedEvent?.Invoke(this, new SiteLisenceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestLisenceInfo", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LatestLisenceInfo(int iSiteId, string strDealerCode) {
            // Only the site ID and dealer code are sent; there are no filter values, unlike
            // SiteLisenceList.
            object[] results = this.Invoke("LatestLisenceInfo", new object[] {
                        iSiteId,
                        strDealerCode});
            // Returns the first response element as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LatestLisenceInfoAsync(int iSiteId, string strDealerCode) {
            // Null userState shortcut.
            this.LatestLisenceInfoAsync(iSiteId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void LatestLisenceInfoAsync(int iSiteId, string strDealerCode, object userState) {
            // Lazy LatestLisenceInfo delegate.
            if ((this.LatestLisenceInfoOperationCompleted == null)) {
                this.LatestLisenceInfoOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestLisenceInfoOperationCompleted);
            }
            // Non-blocking request for the same operation as the blocking call.
            this.InvokeAsync("LatestLisenceInfo", new object[] {
                        iSiteId,
                        strDealerCode}, this.LatestLisenceInfoOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for LatestLisenceInfo.
        /// </summary>
        private void OnLatestLisenceInfoOperationCompleted(object arg) {
            if ((this.LatestLisenceInfoCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with the wrapped base args.
                this.LatestLisenceInfoCompletedEvent?.Invoke(this, new LatestLisenceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscountCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscountCategoryList(int iDiscountCategoryID, string strDealerCode) {
            // iDiscountCategoryID comes first and strDealerCode second in the wrapped request.
            object[] results = this.Invoke("DiscountCategoryList", new object[] {
                        iDiscountCategoryID,
                        strDealerCode});
            // Result DataSet from the first response slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscountCategoryListAsync(int iDiscountCategoryID, string strDealerCode) {
            // Passes null as userState.
            this.DiscountCategoryListAsync(iDiscountCategoryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscountCategoryListAsync(int iDiscountCategoryID, string strDealerCode, object userState) {
            // One-time DiscountCategoryList delegate creation.
            if ((this.DiscountCategoryListOperationCompleted == null)) {
                this.DiscountCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscountCategoryListOperationCompleted);
            }
            // Starts the discount category lookup in the background.
            this.InvokeAsync("DiscountCategoryList", new object[] {
                        iDiscountCategoryID,
                        strDealerCode}, this.DiscountCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DiscountCategoryList.
        /// </summary>
        private void OnDiscountCategoryListOperationCompleted(object arg) {
            if ((this.DiscountCategoryListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards Results, Error, Cancelled and UserState in the typed args.
                this.DiscountCategoryListCompletedEvent?.Invoke(this, new DiscountCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscountCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DiscountCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the discount category change set and the dealer code.
            object[] results = this.Invoke("DiscountCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the server's DataSet from results[0].
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DiscountCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Null userState overload of the last save operation.
            this.DiscountCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DiscountCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazy creation of the DiscountCategorySave callback, reused by later calls on this
            // proxy.
            if ((this.DiscountCategorySaveOperationCompleted == null)) {
                this.DiscountCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDiscountCategorySaveOperationCompleted);
            }
            // Non-blocking save; completion comes only through DiscountCategorySaveCompletedEvent.
            this.InvokeAsync("DiscountCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.DiscountCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DiscountCategorySave; like the other handlers here, it does
        /// nothing when no subscriber is attached.
        /// </summary>
        private void OnDiscountCategorySaveOperationCompleted(object arg) {
            if ((this.DiscountCategorySaveCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the event with this proxy as sender and the caller's original userState.
                this.DiscountCategorySaveCompletedEvent?.Invoke(this, new DiscountCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
