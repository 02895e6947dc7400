#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// The attribute sets the SOAPAction value and the namespaces of the request and response
        /// wrapper elements. With Literal use and Wrapped style, the arguments travel as child
        /// elements of one element named after the operation. Changing any of these values changes
        /// the wire format that the service must accept.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignStatusList(int CampaignStatusID, string strDealerCode) {
            // Invoke blocks until the response arrives. It finds this method's serialization
            // metadata by the name string, so the string must equal the C# method name. The array
            // order must match the declared parameters, here CampaignStatusID and then
            // strDealerCode. A SOAP fault from the service is raised as an exception here rather
            // than returned.
            object[] results = this.Invoke("CampaignStatusList", new object[] {
                        CampaignStatusID,
                        strDealerCode});
            // The reply holds a single return value at index 0, deserialized according to this
            // method's declared return type. A null reply element passes through the cast as a
            // null DataSet, so callers should check for null before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// This overload passes a null userState, so a Completed handler cannot use UserState to
        /// tell apart overlapping calls started through it.
        /// </summary>
        public void CampaignStatusListAsync(int CampaignStatusID, string strDealerCode) {
            // The forwarding keeps a single code path for starting the call, so any change to how
            // the call starts belongs in the three-argument overload.
            this.CampaignStatusListAsync(CampaignStatusID, strDealerCode, null);
        }
        
        /// <summary>
        /// userState comes back unchanged as UserState on the event args. It is also the key that
        /// CancelAsync takes to cancel this particular call.
        /// </summary>
        public void CampaignStatusListAsync(int CampaignStatusID, string strDealerCode, object userState) {
            // The delegate is built on the first asynchronous call and reused by every later one,
            // so repeated calls do not allocate a new callback. It points at the private
            // completion handler below.
            if ((this.CampaignStatusListOperationCompleted == null)) {
                this.CampaignStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignStatusListOperationCompleted);
            }
            // InvokeAsync returns at once. When the call ends, the base class posts the callback
            // with an InvokeCompletedEventArgs through the synchronization context captured when
            // the call started, so a UI caller receives the event on its own thread.
            this.InvokeAsync("CampaignStatusList", new object[] {
                        CampaignStatusID,
                        strDealerCode}, this.CampaignStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The cast below assumes that arg is the InvokeCompletedEventArgs the base class hands to
        /// this operation's callback.
        /// </summary>
        private void OnCampaignStatusListOperationCompleted(object arg) {
            // If no handler is subscribed, the completion is dropped, including any Error. A
            // caller using the Async overloads must therefore subscribe to the Completed event
            // before starting the call to learn the outcome.
            if ((this.CampaignStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed into the operation-specific
                // args type. Results is the same object array from which the synchronous path
                // reads index 0.
                this.CampaignStatusListCompleted(this, new CampaignStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action and namespaces follow the same scheme as the other operations here. Only the
        /// trailing operation name differs, and it must stay in step with the service.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallListAllocationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallListAllocationList(int CallListAllocationID, string strDealerCode) {
            // The argument order is CallListAllocationID and then strDealerCode, matching the
            // signature. The name string must keep matching the C# method name so that Invoke can
            // find the metadata.
            object[] results = this.Invoke("CallListAllocationList", new object[] {
                        CallListAllocationID,
                        strDealerCode});
            // This is the same single-element reply shape as the other list operations; a null
            // element yields a null DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CallListAllocationListAsync(int CallListAllocationID, string strDealerCode) {
            // This overload forwards with a null state, so concurrent calls started this way share
            // the same UserState value of null.
            this.CallListAllocationListAsync(CallListAllocationID, strDealerCode, null);
        }
        
        public void CallListAllocationListAsync(int CallListAllocationID, string strDealerCode, object userState) {
            // The field is checked before use so the delegate is created once per client instance
            // and shared by every call of this operation.
            if ((this.CallListAllocationListOperationCompleted == null)) {
                this.CallListAllocationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallListAllocationListOperationCompleted);
            }
            // The operation name passed here must be the same string as in the synchronous call,
            // since the base class uses it to find the same method metadata.
            this.InvokeAsync("CallListAllocationList", new object[] {
                        CallListAllocationID,
                        strDealerCode}, this.CallListAllocationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler is reached only through the callback created above, once for each finished
        /// call.
        /// </summary>
        private void OnCallListAllocationListOperationCompleted(object arg) {
            // An unsubscribed event means the result and any error from this call are discarded.
            if ((this.CallListAllocationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled is true when the call was stopped through CancelAsync with this call's
                // userState.
                this.CallListAllocationListCompleted(this, new CallListAllocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This attribute differs from its neighbours only in the operation name at the end of the
        /// action.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallListAllocationOptionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallListAllocationOptionList(int CallListAllocationOptionID, string strDealerCode) {
            // The single integer identifier is sent first and strDealerCode second, as the
            // signature declares.
            object[] results = this.Invoke("CallListAllocationOptionList", new object[] {
                        CallListAllocationOptionID,
                        strDealerCode});
            // The cast yields the DataSet deserialized from the reply, or null if the reply
            // element was empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CallListAllocationOptionListAsync(int CallListAllocationOptionID, string strDealerCode) {
            // A null userState is forwarded, so this form suits single outstanding calls where the
            // handler needs no state to tell calls apart.
            this.CallListAllocationOptionListAsync(CallListAllocationOptionID, strDealerCode, null);
        }
        
        public void CallListAllocationOptionListAsync(int CallListAllocationOptionID, string strDealerCode, object userState) {
            // The delegate is created lazily on first use and reused for every later call on this
            // instance.
            if ((this.CallListAllocationOptionListOperationCompleted == null)) {
                this.CallListAllocationOptionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallListAllocationOptionListOperationCompleted);
            }
            // The call starts immediately, and control returns before the service replies.
            this.InvokeAsync("CallListAllocationOptionList", new object[] {
                        CallListAllocationOptionID,
                        strDealerCode}, this.CallListAllocationOptionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This converts the generic completion data into the typed args for this operation.
        /// </summary>
        private void OnCallListAllocationOptionListOperationCompleted(object arg) {
            if ((this.CallListAllocationOptionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The handler receives this client as sender, so one handler can serve several
                // client instances.
                this.CallListAllocationOptionListCompleted(this, new CallListAllocationOptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The action string is split across two literals joined with a plus sign. The compiler
        /// folds them into one constant, so the action carries the full operation name without a
        /// break.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AllocationOptionListForOriginatingSiteAndAccou" +
            "ntManager", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AllocationOptionListForOriginatingSiteAndAccountManager(int CampaignID, int AllocationType, string strDealerCode) {
            // There are three arguments. CampaignID and AllocationType are both int, so swapping
            // them would still compile but send each value in the other's place. The array must
            // follow the signature order exactly.
            object[] results = this.Invoke("AllocationOptionListForOriginatingSiteAndAccountManager", new object[] {
                        CampaignID,
                        AllocationType,
                        strDealerCode});
            // Index 0 holds the single returned DataSet, as in the other list operations.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void AllocationOptionListForOriginatingSiteAndAccountManagerAsync(int CampaignID, int AllocationType, string strDealerCode) {
            // The null userState is appended as the fourth argument of the full overload.
            this.AllocationOptionListForOriginatingSiteAndAccountManagerAsync(CampaignID, AllocationType, strDealerCode, null);
        }
        
        public void AllocationOptionListForOriginatingSiteAndAccountManagerAsync(int CampaignID, int AllocationType, string strDealerCode, object userState) {
            // One callback per operation means this operation's completions never reach another
            // operation's handler.
            if ((this.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted == null)) {
                this.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted);
            }
            // The array order here must match the synchronous version and the method signature:
            // CampaignID, then AllocationType, then strDealerCode.
            this.InvokeAsync("AllocationOptionListForOriginatingSiteAndAccountManager", new object[] {
                        CampaignID,
                        AllocationType,
                        strDealerCode}, this.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion arrives here on the context captured when the asynchronous call began.
        /// </summary>
        private void OnAllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted(object arg) {
            // If this event has no subscriber, the finished call has no visible effect on the
            // caller.
            if ((this.AllocationOptionListForOriginatingSiteAndAccountManagerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The args type is specific to this operation, so subscribers receive a typed
                // result rather than the raw object array.
                this.AllocationOptionListForOriginatingSiteAndAccountManagerCompleted(this, new AllocationOptionListForOriginatingSiteAndAccountManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This uses the same binding settings as every other operation on this client.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignAttachmentList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignAttachmentList(int CampaignID, string strDealerCode) {
            // CampaignID goes first and strDealerCode second, matching the signature.
            object[] results = this.Invoke("CampaignAttachmentList", new object[] {
                        CampaignID,
                        strDealerCode});
            // The reply's only element is the DataSet, which can be null if the reply element
            // carried no content.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CampaignAttachmentListAsync(int CampaignID, string strDealerCode) {
            // This overload delegates to the stateful one with null, so the state-based cancel
            // form cannot target calls made through it.
            this.CampaignAttachmentListAsync(CampaignID, strDealerCode, null);
        }
        
        public void CampaignAttachmentListAsync(int CampaignID, string strDealerCode, object userState) {
            // The lazy creation keeps a single delegate instance for this operation across calls.
            if ((this.CampaignAttachmentListOperationCompleted == null)) {
                this.CampaignAttachmentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignAttachmentListOperationCompleted);
            }
            // The operation name string matches the synchronous Invoke call and the C# method
            // name.
            this.InvokeAsync("CampaignAttachmentList", new object[] {
                        CampaignID,
                        strDealerCode}, this.CampaignAttachmentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler wraps the outcome for subscribers to CampaignAttachmentListCompleted.
        /// </summary>
        private void OnCampaignAttachmentListOperationCompleted(object arg) {
            // Without a subscriber, errors from this asynchronous call go unseen.
            if ((this.CampaignAttachmentListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CampaignAttachmentListCompleted(this, new CampaignAttachmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// As with the earlier split literal, the compiler folds the two parts into one action
        /// string, so there is no break in the operation name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCommunicationHistoryForMarketingCam" +
            "paign", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveCommunicationHistoryForMarketingCampaign(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet argument is written through its IXmlSerializable support as schema plus
            // diffgram, so row states such as added, modified or deleted travel with the values.
            object[] results = this.Invoke("SaveCommunicationHistoryForMarketingCampaign", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxing requires results[0] to be a boxed int; a null reply element would make the
            // unbox throw instead of yielding zero.
            return ((int)(results[0]));
        }
        
        public void SaveCommunicationHistoryForMarketingCampaignAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet and dealer code are forwarded together with a null state.
            this.SaveCommunicationHistoryForMarketingCampaignAsync(dsChanges, strDealerCode, null);
        }
        
        public void SaveCommunicationHistoryForMarketingCampaignAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback is created once, on the first asynchronous save, and reused afterwards.
            if ((this.SaveCommunicationHistoryForMarketingCampaignOperationCompleted == null)) {
                this.SaveCommunicationHistoryForMarketingCampaignOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCommunicationHistoryForMarketingCampaignOperationCompleted);
            }
            // The DataSet is serialized when the request is written, so changing it before the
            // call finishes can affect what gets sent.
            this.InvokeAsync("SaveCommunicationHistoryForMarketingCampaign", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveCommunicationHistoryForMarketingCampaignOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler forwards the int result, inside Results, to subscribers of the save's
        /// Completed event.
        /// </summary>
        private void OnSaveCommunicationHistoryForMarketingCampaignOperationCompleted(object arg) {
            if ((this.SaveCommunicationHistoryForMarketingCampaignCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args carry the raw Results array; the typed args class exposes the int
                // from it.
                this.SaveCommunicationHistoryForMarketingCampaignCompleted(this, new SaveCommunicationHistoryForMarketingCampaignCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This is the first query operation here whose key is a string rather than an integer
        /// identifier.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BuiltQueryList(string strQueryName, string strDealerCode) {
            // strQueryName is sent as given, ahead of strDealerCode, and nothing in this method
            // checks or trims it.
            object[] results = this.Invoke("BuiltQueryList", new object[] {
                        strQueryName,
                        strDealerCode});
            // The DataSet returned by the service is read from the single reply slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void BuiltQueryListAsync(string strQueryName, string strDealerCode) {
            // The null state makes this the simplest form when only one lookup is pending.
            this.BuiltQueryListAsync(strQueryName, strDealerCode, null);
        }
        
        public void BuiltQueryListAsync(string strQueryName, string strDealerCode, object userState) {
            // The delegate field is filled on first use and kept for the lifetime of this client
            // instance.
            if ((this.BuiltQueryListOperationCompleted == null)) {
                this.BuiltQueryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBuiltQueryListOperationCompleted);
            }
            // The call returns at once, and the outcome arrives only through
            // BuiltQueryListCompleted.
            this.InvokeAsync("BuiltQueryList", new object[] {
                        strQueryName,
                        strDealerCode}, this.BuiltQueryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler raises the typed event, and only when a handler is attached.
        /// </summary>
        private void OnBuiltQueryListOperationCompleted(object arg) {
            if ((this.BuiltQueryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState lets one handler match this result to the BuiltQueryListAsync call
                // that caused it.
                this.BuiltQueryListCompleted(this, new BuiltQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation has the same shape as BuiltQueryList, but takes an integer identifier
        /// instead of a name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryListById", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BuiltQueryListById(int intBuiltQueryId, string strDealerCode) {
            // intBuiltQueryId must stay first in the array to match the signature order.
            object[] results = this.Invoke("BuiltQueryListById", new object[] {
                        intBuiltQueryId,
                        strDealerCode});
            // The single DataSet result is taken from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void BuiltQueryListByIdAsync(int intBuiltQueryId, string strDealerCode) {
            // A null userState is forwarded to the full overload.
            this.BuiltQueryListByIdAsync(intBuiltQueryId, strDealerCode, null);
        }
        
        public void BuiltQueryListByIdAsync(int intBuiltQueryId, string strDealerCode, object userState) {
            // A single callback instance serves every asynchronous call of this operation.
            if ((this.BuiltQueryListByIdOperationCompleted == null)) {
                this.BuiltQueryListByIdOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBuiltQueryListByIdOperationCompleted);
            }
            // The argument array mirrors the synchronous call exactly, in the same order.
            this.InvokeAsync("BuiltQueryListById", new object[] {
                        intBuiltQueryId,
                        strDealerCode}, this.BuiltQueryListByIdOperationCompleted, userState);
        }
        
        /// <summary>
        /// The handler runs once for each completed BuiltQueryListById call.
        /// </summary>
        private void OnBuiltQueryListByIdOperationCompleted(object arg) {
            if ((this.BuiltQueryListByIdCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error holds any exception from the call, and subscribers should check it before
                // reading a result.
                this.BuiltQueryListByIdCompleted(this, new BuiltQueryListByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This takes a campaign identifier rather than a query identifier, and otherwise follows
        /// the same pattern.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryListByCampaignId", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BuiltQueryListByCampaignId(int intCampaignId, string strDealerCode) {
            // intCampaignId is sent first and the dealer code second.
            object[] results = this.Invoke("BuiltQueryListByCampaignId", new object[] {
                        intCampaignId,
                        strDealerCode});
            // The reply's DataSet, possibly null, is returned to the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void BuiltQueryListByCampaignIdAsync(int intCampaignId, string strDealerCode) {
            // This is the stateless form and forwards null as the user state.
            this.BuiltQueryListByCampaignIdAsync(intCampaignId, strDealerCode, null);
        }
        
        public void BuiltQueryListByCampaignIdAsync(int intCampaignId, string strDealerCode, object userState) {
            // The delegate is built once and then reused for every asynchronous call on this
            // client.
            if ((this.BuiltQueryListByCampaignIdOperationCompleted == null)) {
                this.BuiltQueryListByCampaignIdOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBuiltQueryListByCampaignIdOperationCompleted);
            }
            // The request is queued and the method returns without waiting for the service.
            this.InvokeAsync("BuiltQueryListByCampaignId", new object[] {
                        intCampaignId,
                        strDealerCode}, this.BuiltQueryListByCampaignIdOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler is called back by the base class when the call finishes, fails or is
        /// cancelled.
        /// </summary>
        private void OnBuiltQueryListByCampaignIdOperationCompleted(object arg) {
            if ((this.BuiltQueryListByCampaignIdCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled, Error and Results reach subscribers through the typed args.
                this.BuiltQueryListByCampaignIdCompleted(this, new BuiltQueryListByCampaignIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation returns a bool, so its reply is unboxed rather than cast to a reference
        /// type.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckQueryNameExistency", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckQueryNameExistency(string strQueryName, string strDealerCode) {
            // The query name and dealer code are sent in that order, and the service decides the
            // answer.
            object[] results = this.Invoke("CheckQueryNameExistency", new object[] {
                        strQueryName,
                        strDealerCode});
            // Unboxing needs a boxed bool at index 0; a null element would throw here instead of
            // meaning false.
            return ((bool)(results[0]));
        }
        
        public void CheckQueryNameExistencyAsync(string strQueryName, string strDealerCode) {
            // A null userState is forwarded, as in the other short overloads.
            this.CheckQueryNameExistencyAsync(strQueryName, strDealerCode, null);
        }
        
        public void CheckQueryNameExistencyAsync(string strQueryName, string strDealerCode, object userState) {
            // The callback delegate is created on the first call only.
            if ((this.CheckQueryNameExistencyOperationCompleted == null)) {
                this.CheckQueryNameExistencyOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckQueryNameExistencyOperationCompleted);
            }
            // The operation name must match both the synchronous path and the C# method name.
            this.InvokeAsync("CheckQueryNameExistency", new object[] {
                        strQueryName,
                        strDealerCode}, this.CheckQueryNameExistencyOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler delivers the bool, inside Results, to subscribers of the Completed event.
        /// </summary>
        private void OnCheckQueryNameExistencyOperationCompleted(object arg) {
            if ((this.CheckQueryNameExistencyCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args expose the bool taken from Results.
                this.CheckQueryNameExistencyCompleted(this, new CheckQueryNameExistencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This is a save operation that takes a DataSet and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBuiltQuery", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveBuiltQuery(System.Data.DataSet dsSource, string strDealerCode) {
            // dsSource is serialized with its schema and diffgram, so pending row changes are sent
            // along with the data.
            object[] results = this.Invoke("SaveBuiltQuery", new object[] {
                        dsSource,
                        strDealerCode});
            // The DataSet the service sends back is returned as a new object; dsSource is not
            // updated by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaveBuiltQueryAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // The null state is forwarded along with the DataSet.
            this.SaveBuiltQueryAsync(dsSource, strDealerCode, null);
        }
        
        public void SaveBuiltQueryAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // The delegate is created once and shared by every asynchronous save of this kind.
            if ((this.SaveBuiltQueryOperationCompleted == null)) {
                this.SaveBuiltQueryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveBuiltQueryOperationCompleted);
            }
            // dsSource is read when the request is written, so it should not be edited until the
            // call completes.
            this.InvokeAsync("SaveBuiltQuery", new object[] {
                        dsSource,
                        strDealerCode}, this.SaveBuiltQueryOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler wraps the returned DataSet for subscribers.
        /// </summary>
        private void OnSaveBuiltQueryOperationCompleted(object arg) {
            if ((this.SaveBuiltQueryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers receive the returned DataSet through the typed args, not through
                // dsSource.
                this.SaveBuiltQueryCompleted(this, new SaveBuiltQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation returns an int count rather than a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountQueryResult", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int CountQueryResult(string strSql, string strDealerCode) {
            // strSql is sent as text exactly as given, ahead of strDealerCode, and nothing in this
            // method checks or changes it.
            object[] results = this.Invoke("CountQueryResult", new object[] {
                        strSql,
                        strDealerCode});
            // The unbox requires a boxed int at index 0.
            return ((int)(results[0]));
        }
        
        public void CountQueryResultAsync(string strSql, string strDealerCode) {
            // This overload forwards the SQL text and dealer code with a null state.
            this.CountQueryResultAsync(strSql, strDealerCode, null);
        }
        
        public void CountQueryResultAsync(string strSql, string strDealerCode, object userState) {
            // Lazy creation gives one delegate per client instance for this operation.
            if ((this.CountQueryResultOperationCompleted == null)) {
                this.CountQueryResultOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCountQueryResultOperationCompleted);
            }
            // The call returns immediately, and the count arrives later in the Completed event.
            this.InvokeAsync("CountQueryResult", new object[] {
                        strSql,
                        strDealerCode}, this.CountQueryResultOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler raises the count event only when a handler is attached.
        /// </summary>
        private void OnCountQueryResultOperationCompleted(object arg) {
            if ((this.CountQueryResultCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the int result inside Results.
                this.CountQueryResultCompleted(this, new CountQueryResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation takes the same integer key as BuiltQueryListById but calls a different
        /// operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BuiltQueryConfigurationList(int intBuiltQueryId, string strDealerCode) {
            // intBuiltQueryId goes first and strDealerCode second.
            object[] results = this.Invoke("BuiltQueryConfigurationList", new object[] {
                        intBuiltQueryId,
                        strDealerCode});
            // The DataSet from the reply's single element is returned, or null if the element is
            // empty.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void BuiltQueryConfigurationListAsync(int intBuiltQueryId, string strDealerCode) {
            // A null state is forwarded to the full overload.
            this.BuiltQueryConfigurationListAsync(intBuiltQueryId, strDealerCode, null);
        }
        
        public void BuiltQueryConfigurationListAsync(int intBuiltQueryId, string strDealerCode, object userState) {
            // The delegate is created on the first call and reused on every later call.
            if ((this.BuiltQueryConfigurationListOperationCompleted == null)) {
                this.BuiltQueryConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBuiltQueryConfigurationListOperationCompleted);
            }
            // The argument order mirrors the synchronous call.
            this.InvokeAsync("BuiltQueryConfigurationList", new object[] {
                        intBuiltQueryId,
                        strDealerCode}, this.BuiltQueryConfigurationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler converts the raw completion data into typed args for this operation.
        /// </summary>
        private void OnBuiltQueryConfigurationListOperationCompleted(object arg) {
            if ((this.BuiltQueryConfigurationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers should check Error before reading the result.
                this.BuiltQueryConfigurationListCompleted(this, new BuiltQueryConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This save follows the same DataSet-in, DataSet-out pattern as SaveBuiltQuery.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBuiltQueryConfiguration", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveBuiltQueryConfiguration(System.Data.DataSet dsSource, string strDealerCode) {
            // dsSource travels with its diffgram, so deleted rows are represented as well as
            // current values.
            object[] results = this.Invoke("SaveBuiltQueryConfiguration", new object[] {
                        dsSource,
                        strDealerCode});
            // The service's reply DataSet is returned separately from the DataSet that was sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SaveBuiltQueryConfigurationAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // The null userState is forwarded.
            this.SaveBuiltQueryConfigurationAsync(dsSource, strDealerCode, null);
        }
        
        public void SaveBuiltQueryConfigurationAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // One callback instance serves this operation for the life of this client.
            if ((this.SaveBuiltQueryConfigurationOperationCompleted == null)) {
                this.SaveBuiltQueryConfigurationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveBuiltQueryConfigurationOperationCompleted);
            }
            // The request serializes dsSource when it is sent, so the caller should leave it
            // unchanged until completion.
            this.InvokeAsync("SaveBuiltQueryConfiguration", new object[] {
                        dsSource,
                        strDealerCode}, this.SaveBuiltQueryConfigurationOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler wraps the saved configuration result for subscribers.
        /// </summary>
        private void OnSaveBuiltQueryConfigurationOperationCompleted(object arg) {
            if ((this.SaveBuiltQueryConfigurationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState identifies which save finished when several are outstanding.
                this.SaveBuiltQueryConfigurationCompleted(this, new SaveBuiltQueryConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation sends two integer keys before the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BaseQueryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet BaseQueryList(int intQueryTypeId, int intBaseQueryId, string strDealerCode) {
            // intQueryTypeId and intBaseQueryId are both int, so the array order is the only thing
            // that keeps them apart on the wire.
            object[] results = this.Invoke("BaseQueryList", new object[] {
                        intQueryTypeId,
                        intBaseQueryId,
                        strDealerCode});
            // The DataSet reply is read from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void BaseQueryListAsync(int intQueryTypeId, int intBaseQueryId, string strDealerCode) {
            // The three arguments are forwarded with a null state.
            this.BaseQueryListAsync(intQueryTypeId, intBaseQueryId, strDealerCode, null);
        }
        
        public void BaseQueryListAsync(int intQueryTypeId, int intBaseQueryId, string strDealerCode, object userState) {
            // The delegate is created lazily, once per client instance.
            if ((this.BaseQueryListOperationCompleted == null)) {
                this.BaseQueryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnBaseQueryListOperationCompleted);
            }
            // The order here must stay identical to the synchronous call: query type, then base
            // query, then dealer code.
            this.InvokeAsync("BaseQueryList", new object[] {
                        intQueryTypeId,
                        intBaseQueryId,
                        strDealerCode}, this.BaseQueryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler runs when a BaseQueryList asynchronous call ends.
        /// </summary>
        private void OnBaseQueryListOperationCompleted(object arg) {
            if ((this.BaseQueryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args give subscribers the DataSet along with the error and cancel
                // flags.
                this.BaseQueryListCompleted(this, new BaseQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation sends three integer keys followed by the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QueryFilterFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet QueryFilterFieldList(int intFilterSectionId, int intQueryTypeID, int intBaseQueryID, string strDealerCode) {
            // The three int arguments can be swapped by mistake without a compile error, so the
            // array must follow the signature order exactly.
            object[] results = this.Invoke("QueryFilterFieldList", new object[] {
                        intFilterSectionId,
                        intQueryTypeID,
                        intBaseQueryID,
                        strDealerCode});
            // The DataSet reply is taken from the single reply slot.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void QueryFilterFieldListAsync(int intFilterSectionId, int intQueryTypeID, int intBaseQueryID, string strDealerCode) {
            // All four arguments are forwarded with a null user state.
            this.QueryFilterFieldListAsync(intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode, null);
        }
        
        public void QueryFilterFieldListAsync(int intFilterSectionId, int intQueryTypeID, int intBaseQueryID, string strDealerCode, object userState) {
            // The callback is created on the first asynchronous call and then reused.
            if ((this.QueryFilterFieldListOperationCompleted == null)) {
                this.QueryFilterFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnQueryFilterFieldListOperationCompleted);
            }
            // The element order must match both the synchronous method and the signature.
            this.InvokeAsync("QueryFilterFieldList", new object[] {
                        intFilterSectionId,
                        intQueryTypeID,
                        intBaseQueryID,
                        strDealerCode}, this.QueryFilterFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler raises the filter-field event if a subscriber exists.
        /// </summary>
        private void OnQueryFilterFieldListOperationCompleted(object arg) {
            if ((this.QueryFilterFieldListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed into the typed args for this
                // operation.
                this.QueryFilterFieldListCompleted(this, new QueryFilterFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation takes a single filter-field identifier plus the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExecuteLookUpQuery", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExecuteLookUpQuery(int intQueryFilterFieldId, string strDealerCode) {
            // intQueryFilterFieldId is sent first and strDealerCode second.
            object[] results = this.Invoke("ExecuteLookUpQuery", new object[] {
                        intQueryFilterFieldId,
                        strDealerCode});
            // The returned DataSet, or null for an empty reply element, comes from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ExecuteLookUpQueryAsync(int intQueryFilterFieldId, string strDealerCode) {
            // The null state is forwarded to the full overload.
            this.ExecuteLookUpQueryAsync(intQueryFilterFieldId, strDealerCode, null);
        }
        
        public void ExecuteLookUpQueryAsync(int intQueryFilterFieldId, string strDealerCode, object userState) {
            // A single delegate instance handles every completion of this operation.
            if ((this.ExecuteLookUpQueryOperationCompleted == null)) {
                this.ExecuteLookUpQueryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExecuteLookUpQueryOperationCompleted);
            }
            // The call starts immediately, and the result arrives only through
            // ExecuteLookUpQueryCompleted.
            this.InvokeAsync("ExecuteLookUpQuery", new object[] {
                        intQueryFilterFieldId,
                        strDealerCode}, this.ExecuteLookUpQueryOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler is the last step of the asynchronous path for this operation.
        /// </summary>
        private void OnExecuteLookUpQueryOperationCompleted(object arg) {
            if ((this.ExecuteLookUpQueryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers get the lookup DataSet, or the error, through the typed args.
                this.ExecuteLookUpQueryCompleted(this, new ExecuteLookUpQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
