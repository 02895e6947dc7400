/*
 * Client-side SOAP proxy methods that let the email manager call a remote web service to read and
 * save communication history, audio content, calls, call types and results, prospects,
 * lead-to-customer conversion and campaign categories and groups. Each remote operation is exposed
 * three ways: a blocking method that serializes its arguments through Invoke and casts the first
 * returned value, a short async overload that passes a null user state, and a full async overload
 * that starts InvokeAsync. The full overload creates a SendOrPostCallback on first use and keeps
 * it in a per-operation field for later calls. When the call ends, that callback wraps the
 * framework's completion data in an operation-specific event args object and raises the matching
 * Completed event, but only if a handler is attached. Apart from those cached delegates, calls
 * share only the endpoint and connection settings that the proxy inherits from
 * SoapHttpClientProtocol.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Completion callback for the CommunicationHistoryList operation. If
        /// CommunicationHistoryListCompleted has a subscriber, it repackages the completion data
        /// into CommunicationHistoryListCompletedEventArgs and raises the event. If nobody
        /// subscribed, the outcome is dropped without notice, and that includes any error.
        /// </summary>
        private void OnCommunicationHistoryListOperationCompleted(object arg) {
            if ((this.CommunicationHistoryListCompleted != null)) {
                // The cast relies on InvokeAsync handing its callback an InvokeCompletedEventArgs.
                // It holds only as long as this method is used only as an InvokeAsync callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results holds the decoded response values. Error is non-null when the call
                // failed or the server returned a fault. Cancelled is set after CancelAsync was
                // called with the same user state. UserState is the object given to the async
                // overload, which lets one handler tell overlapping calls apart.
                this.CommunicationHistoryListCompleted(this, new CommunicationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The first attribute string is sent as the SOAPAction header. Wrapped literal style puts
        /// the request body in one element named after the operation in the request namespace, with
        /// one child element per parameter named exactly like the C# parameter. Renaming a
        /// parameter therefore changes the XML the server must accept.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationHistoryForLeadScreenList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommunicationHistoryForLeadScreenList(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, int iEmployeeID, string strDealerCode) {
            // Invoke looks up this method's serialization metadata by the string name, so the
            // string must equal the C# method name. It maps the array to the parameters by
            // position, so these nine values must stay in signature order. The call blocks until
            // the response arrives. On failure it throws instead of returning: SoapException for a
            // server fault, WebException for transport errors.
            object[] results = this.Invoke("CommunicationHistoryForLeadScreenList", new object[] {
                        iCustomerID,
                        iLeadID,
                        iProspectID,
                        iCustomerHistoryID,
                        iMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        iEmployeeID,
                        strDealerCode});
            // In a wrapped response the return value is the first entry of results. The DataSet
            // here has been rebuilt from the schema and rows carried in the response XML.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that passes a null user state. The completed handler then sees
        /// UserState as null, and this call cannot be targeted on its own by CancelAsync.
        /// </summary>
        public void CommunicationHistoryForLeadScreenListAsync(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, int iEmployeeID, string strDealerCode) {
            this.CommunicationHistoryForLeadScreenListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode, null);
        }

        public void CommunicationHistoryForLeadScreenListAsync(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, int iEmployeeID, string strDealerCode, object userState) {
            // The delegate is built once per proxy instance and reused by every later async call
            // of this operation. Every completion of this operation therefore goes through
            // OnCommunicationHistoryForLeadScreenListOperationCompleted.
            if ((this.CommunicationHistoryForLeadScreenListOperationCompleted == null)) {
                this.CommunicationHistoryForLeadScreenListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommunicationHistoryForLeadScreenListOperationCompleted);
            }
            // InvokeAsync returns at once. It captures the caller's synchronization context, so
            // the callback is posted back to it, for example the UI thread of a Windows Forms
            // caller. The argument order must match the blocking call, because both use the same
            // serialization metadata.
            this.InvokeAsync("CommunicationHistoryForLeadScreenList", new object[] {
                        iCustomerID,
                        iLeadID,
                        iProspectID,
                        iCustomerHistoryID,
                        iMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        iEmployeeID,
                        strDealerCode}, this.CommunicationHistoryForLeadScreenListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises CommunicationHistoryForLeadScreenListCompleted with a typed wrapper around the
        /// finished call's results, error, cancel flag and user state. When no handler is attached,
        /// the response is discarded.
        /// </summary>
        private void OnCommunicationHistoryForLeadScreenListOperationCompleted(object arg) {
            if ((this.CommunicationHistoryForLeadScreenListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CommunicationHistoryForLeadScreenListCompleted(this, new CommunicationHistoryForLeadScreenListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// AudioContentList sends three values. Two integer identifiers are serialized as elements
        /// named iCustomerHistoryId and iCallId, so the lowercase "d" in those names is part of the
        /// wire contract.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AudioContentList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AudioContentList(int iCustomerHistoryId, int iCallId, string strDealerCode) {
            // These positions must line up with the parameter list, because the serializer reads
            // the array in declaration order: history id, call id, dealer code.
            object[] results = this.Invoke("AudioContentList", new object[] {
                        iCustomerHistoryId,
                        iCallId,
                        strDealerCode});
            // Blocking call: a fault or network failure surfaces as an exception thrown from
            // Invoke, so this cast runs only after a successful response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void AudioContentListAsync(int iCustomerHistoryId, int iCallId, string strDealerCode) {
            this.AudioContentListAsync(iCustomerHistoryId, iCallId, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async form. Passing a distinct userState per outstanding call makes it possible to
        /// cancel one call through CancelAsync and to match each completion to its request.
        /// </summary>
        public void AudioContentListAsync(int iCustomerHistoryId, int iCallId, string strDealerCode, object userState) {
            if ((this.AudioContentListOperationCompleted == null)) {
                this.AudioContentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAudioContentListOperationCompleted);
            }
            // The cached AudioContentListOperationCompleted delegate is handed over so that the
            // completion is routed back to OnAudioContentListOperationCompleted.
            this.InvokeAsync("AudioContentList", new object[] {
                        iCustomerHistoryId,
                        iCallId,
                        strDealerCode}, this.AudioContentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the generic completion data into AudioContentListCompletedEventArgs and raises
        /// AudioContentListCompleted, provided a handler is attached.
        /// </summary>
        private void OnAudioContentListOperationCompleted(object arg) {
            if ((this.AudioContentListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AudioContentListCompleted(this, new AudioContentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// SaveCommunicationHistory uploads a DataSet and gets back a single integer, unlike the
        /// list operations, which return DataSets.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCommunicationHistory", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveCommunicationHistory(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet is serialized whole, as its schema plus a DiffGram of its rows. Row
            // states such as added, modified and deleted reach the server, and the message grows
            // with every row the DataSet holds.
            object[] results = this.Invoke("SaveCommunicationHistory", new object[] {
                        dsChanges,
                        strDealerCode});
            // results[0] holds the boxed integer read from the response, and this cast unboxes it.
            return ((int)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the full overload with a null user state.
        /// </summary>
        public void SaveCommunicationHistoryAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveCommunicationHistoryAsync(dsChanges, strDealerCode, null);
        }
        
        public void SaveCommunicationHistoryAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Same lazy pattern as the other operations: the callback is created on the first
            // async save and reused afterwards.
            if ((this.SaveCommunicationHistoryOperationCompleted == null)) {
                this.SaveCommunicationHistoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCommunicationHistoryOperationCompleted);
            }
            // Starts the save without blocking. The integer result is available only through
            // SaveCommunicationHistoryCompleted.
            this.InvokeAsync("SaveCommunicationHistory", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveCommunicationHistoryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveCommunicationHistoryCompleted. Callers that start the async save without
        /// subscribing never learn whether it succeeded.
        /// </summary>
        private void OnSaveCommunicationHistoryOperationCompleted(object arg) {
            if ((this.SaveCommunicationHistoryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveCommunicationHistoryCompleted(this, new SaveCommunicationHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// SaveAudioSale has the same shape as SaveCommunicationHistory: a changes DataSet and a
        /// dealer code go out, and one integer comes back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveAudioSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveAudioSale(System.Data.DataSet dsChanges, string strDealerCode) {
            // The DataSet travels as schema plus DiffGram, so the row states of dsChanges are
            // preserved in the request.
            object[] results = this.Invoke("SaveAudioSale", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the integer returned by the service.
            return ((int)(results[0]));
        }
        
        public void SaveAudioSaleAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveAudioSaleAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The async variant of SaveAudioSale reports its result only through
        /// SaveAudioSaleCompleted.
        /// </summary>
        public void SaveAudioSaleAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveAudioSaleOperationCompleted == null)) {
                this.SaveAudioSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveAudioSaleOperationCompleted);
            }
            this.InvokeAsync("SaveAudioSale", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveAudioSaleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data in SaveAudioSaleCompletedEventArgs and raises the event when a
        /// handler is attached.
        /// </summary>
        private void OnSaveAudioSaleOperationCompleted(object arg) {
            if ((this.SaveAudioSaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveAudioSaleCompleted(this, new SaveAudioSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CallList sends one integer filter and the dealer code, and receives a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallList(int iCallID, string strDealerCode) {
            // The values go out as elements named iCallID and strDealerCode, in that order.
            object[] results = this.Invoke("CallList", new object[] {
                        iCallID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CallListAsync(int iCallID, string strDealerCode) {
            this.CallListAsync(iCallID, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async overload. The userState is stored with the pending call and returned
        /// unchanged in CallListCompletedEventArgs.
        /// </summary>
        public void CallListAsync(int iCallID, string strDealerCode, object userState) {
            if ((this.CallListOperationCompleted == null)) {
                this.CallListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallListOperationCompleted);
            }
            this.InvokeAsync("CallList", new object[] {
                        iCallID,
                        strDealerCode}, this.CallListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the finished CallList call to CallListCompleted subscribers.
        /// </summary>
        private void OnCallListOperationCompleted(object arg) {
            if ((this.CallListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallListCompleted(this, new CallListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CallTypeList follows the same single-filter pattern as CallList, with iCallTypeID as the
        /// filter element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallTypeList(int iCallTypeID, string strDealerCode) {
            // Blocking request. The DataSet is returned once the response has been deserialized.
            object[] results = this.Invoke("CallTypeList", new object[] {
                        iCallTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CallTypeListAsync(int iCallTypeID, string strDealerCode) {
            this.CallTypeListAsync(iCallTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The lazily created delegate sends CallTypeList completions to
        /// OnCallTypeListOperationCompleted.
        /// </summary>
        public void CallTypeListAsync(int iCallTypeID, string strDealerCode, object userState) {
            if ((this.CallTypeListOperationCompleted == null)) {
                this.CallTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallTypeListOperationCompleted);
            }
            this.InvokeAsync("CallTypeList", new object[] {
                        iCallTypeID,
                        strDealerCode}, this.CallTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CallTypeListCompleted with the wrapped results, error, cancel flag and user
        /// state.
        /// </summary>
        private void OnCallTypeListOperationCompleted(object arg) {
            if ((this.CallTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallTypeListCompleted(this, new CallTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CallResultList sends iCallResultID and the dealer code, and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallResultList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallResultList(int iCallResultID, string strDealerCode) {
            // Array order must match the parameter order for the positional mapping to hold.
            object[] results = this.Invoke("CallResultList", new object[] {
                        iCallResultID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CallResultListAsync(int iCallResultID, string strDealerCode) {
            this.CallResultListAsync(iCallResultID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts CallResultList asynchronously. Completion is posted to the context that was
        /// current when this method was called.
        /// </summary>
        public void CallResultListAsync(int iCallResultID, string strDealerCode, object userState) {
            if ((this.CallResultListOperationCompleted == null)) {
                this.CallResultListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallResultListOperationCompleted);
            }
            this.InvokeAsync("CallResultList", new object[] {
                        iCallResultID,
                        strDealerCode}, this.CallResultListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the CallResultList outcome to CallResultListCompleted handlers, if any.
        /// </summary>
        private void OnCallResultListOperationCompleted(object arg) {
            if ((this.CallResultListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallResultListCompleted(this, new CallResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// GetNextProspectToCall sends five scalar values plus the dealer code. The bool bGetNext
        /// is serialized as an xs:boolean element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNextProspectToCall", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetNextProspectToCall(int iCampaignID, int iLogedInSiteID, int iLogedInEmployeeID, int iCampaignProspectListID, bool bGetNext, string strDealerCode) {
            // The six values must stay in this order: campaign, site, employee, prospect list id,
            // the bGetNext flag, dealer code. A swap of two int arguments still compiles but sends
            // the values under the wrong element names.
            object[] results = this.Invoke("GetNextProspectToCall", new object[] {
                        iCampaignID,
                        iLogedInSiteID,
                        iLogedInEmployeeID,
                        iCampaignProspectListID,
                        bGetNext,
                        strDealerCode});
            // Returns the DataSet taken from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GetNextProspectToCallAsync(int iCampaignID, int iLogedInSiteID, int iLogedInEmployeeID, int iCampaignProspectListID, bool bGetNext, string strDealerCode) {
            this.GetNextProspectToCallAsync(iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode, null);
        }
        
        /// <summary>
        /// The async form carries the same six arguments plus userState, which comes back in
        /// GetNextProspectToCallCompletedEventArgs.
        /// </summary>
        public void GetNextProspectToCallAsync(int iCampaignID, int iLogedInSiteID, int iLogedInEmployeeID, int iCampaignProspectListID, bool bGetNext, string strDealerCode, object userState) {
            if ((this.GetNextProspectToCallOperationCompleted == null)) {
                this.GetNextProspectToCallOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNextProspectToCallOperationCompleted);
            }
            this.InvokeAsync("GetNextProspectToCall", new object[] {
                        iCampaignID,
                        iLogedInSiteID,
                        iLogedInEmployeeID,
                        iCampaignProspectListID,
                        bGetNext,
                        strDealerCode}, this.GetNextProspectToCallOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GetNextProspectToCallCompleted once the async request has finished or failed.
        /// </summary>
        private void OnGetNextProspectToCallOperationCompleted(object arg) {
            if ((this.GetNextProspectToCallCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetNextProspectToCallCompleted(this, new GetNextProspectToCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// ProspectDetailList declares iEmployeeID as a string, so that value is sent as text,
        /// while iOwnerID and iProspectTypeID are sent as integers.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspectDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProspectDetailList(int iOwnerID, int iProspectTypeID, string iEmployeeID, string strDealerCode) {
            // Four positional values, in signature order, serialized under the parameter names.
            object[] results = this.Invoke("ProspectDetailList", new object[] {
                        iOwnerID,
                        iProspectTypeID,
                        iEmployeeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProspectDetailListAsync(int iOwnerID, int iProspectTypeID, string iEmployeeID, string strDealerCode) {
            this.ProspectDetailListAsync(iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// The async version keeps the string type of iEmployeeID, so both paths produce the same
        /// request XML.
        /// </summary>
        public void ProspectDetailListAsync(int iOwnerID, int iProspectTypeID, string iEmployeeID, string strDealerCode, object userState) {
            if ((this.ProspectDetailListOperationCompleted == null)) {
                this.ProspectDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProspectDetailListOperationCompleted);
            }
            this.InvokeAsync("ProspectDetailList", new object[] {
                        iOwnerID,
                        iProspectTypeID,
                        iEmployeeID,
                        strDealerCode}, this.ProspectDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the ProspectDetailList result to ProspectDetailListCompleted subscribers.
        /// </summary>
        private void OnProspectDetailListOperationCompleted(object arg) {
            if ((this.ProspectDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProspectDetailListCompleted(this, new ProspectDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CallSave uploads a changes DataSet and gets back a boolean instead of an integer or a
        /// DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CallSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized with its schema and DiffGram, exactly as in the other save
            // operations.
            object[] results = this.Invoke("CallSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Unboxes the boolean read from the first response value.
            return ((bool)(results[0]));
        }
        
        public void CallSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.CallSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Async save. The boolean result reaches callers only through CallSaveCompleted.
        /// </summary>
        public void CallSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.CallSaveOperationCompleted == null)) {
                this.CallSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallSaveOperationCompleted);
            }
            this.InvokeAsync("CallSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CallSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the CallSave outcome in CallSaveCompletedEventArgs and raises the event when a
        /// handler exists.
        /// </summary>
        private void OnCallSaveOperationCompleted(object arg) {
            if ((this.CallSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallSaveCompleted(this, new CallSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// SetLeadAsCustomer sends lead, site, workstation and employee ids, a bCheckCreditTerms
        /// flag and the dealer code, and receives a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SetLeadAsCustomer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SetLeadAsCustomer(int iLeadID, int iSiteID, int iWorkstationID, int iEmployeeID, bool bCheckCreditTerms, string strDealerCode) {
            // Order here mirrors the signature. The flag is the fifth element, just before the
            // dealer code.
            object[] results = this.Invoke("SetLeadAsCustomer", new object[] {
                        iLeadID,
                        iSiteID,
                        iWorkstationID,
                        iEmployeeID,
                        bCheckCreditTerms,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void SetLeadAsCustomerAsync(int iLeadID, int iSiteID, int iWorkstationID, int iEmployeeID, bool bCheckCreditTerms, string strDealerCode) {
            this.SetLeadAsCustomerAsync(iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form with the same six arguments. The delegate is created on first use and then
        /// reused.
        /// </summary>
        public void SetLeadAsCustomerAsync(int iLeadID, int iSiteID, int iWorkstationID, int iEmployeeID, bool bCheckCreditTerms, string strDealerCode, object userState) {
            if ((this.SetLeadAsCustomerOperationCompleted == null)) {
                this.SetLeadAsCustomerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSetLeadAsCustomerOperationCompleted);
            }
            this.InvokeAsync("SetLeadAsCustomer", new object[] {
                        iLeadID,
                        iSiteID,
                        iWorkstationID,
                        iEmployeeID,
                        bCheckCreditTerms,
                        strDealerCode}, this.SetLeadAsCustomerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SetLeadAsCustomerCompleted with the wrapped completion data.
        /// </summary>
        private void OnSetLeadAsCustomerOperationCompleted(object arg) {
            if ((this.SetLeadAsCustomerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SetLeadAsCustomerCompleted(this, new SetLeadAsCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// ListCallsWithOutAudios takes a date range as two DateTime values, which the serializer
        /// writes as xs:dateTime elements.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCallsWithOutAudios", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCallsWithOutAudios(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate) {
            // dtFromDate and dtToDate are the fourth and fifth elements, after the dealer code.
            // Keeping this order matters because the serializer maps by position.
            object[] results = this.Invoke("ListCallsWithOutAudios", new object[] {
                        iSiteID,
                        iLogedInEmployeeID,
                        strDealerCode,
                        dtFromDate,
                        dtToDate});
            // Casts the first response value back to a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ListCallsWithOutAudiosAsync(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate) {
            this.ListCallsWithOutAudiosAsync(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate, null);
        }
        
        /// <summary>
        /// Async form with the same five values plus userState.
        /// </summary>
        public void ListCallsWithOutAudiosAsync(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate, object userState) {
            if ((this.ListCallsWithOutAudiosOperationCompleted == null)) {
                this.ListCallsWithOutAudiosOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCallsWithOutAudiosOperationCompleted);
            }
            this.InvokeAsync("ListCallsWithOutAudios", new object[] {
                        iSiteID,
                        iLogedInEmployeeID,
                        strDealerCode,
                        dtFromDate,
                        dtToDate}, this.ListCallsWithOutAudiosOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the finished ListCallsWithOutAudios call to ListCallsWithOutAudiosCompleted.
        /// </summary>
        private void OnListCallsWithOutAudiosOperationCompleted(object arg) {
            if ((this.ListCallsWithOutAudiosCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListCallsWithOutAudiosCompleted(this, new ListCallsWithOutAudiosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same inputs as ListCallsWithOutAudios, but the return attribute declares the result as
        /// base64Binary. The response element therefore holds base64 text, which the XML serializer
        /// decodes into the byte array.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCallsWithOutAudiosByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] ListCallsWithOutAudiosByte(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate) {
            // Arguments are sent in the same five-position order as the DataSet-returning variant.
            object[] results = this.Invoke("ListCallsWithOutAudiosByte", new object[] {
                        iSiteID,
                        iLogedInEmployeeID,
                        strDealerCode,
                        dtFromDate,
                        dtToDate});
            // results[0] is already the decoded byte array. How to interpret those bytes is left
            // to the caller.
            return ((byte[])(results[0]));
        }
        
        public void ListCallsWithOutAudiosByteAsync(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate) {
            this.ListCallsWithOutAudiosByteAsync(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate, null);
        }
        
        /// <summary>
        /// The async variant has its own cached callback, separate from the one used by
        /// ListCallsWithOutAudiosAsync.
        /// </summary>
        public void ListCallsWithOutAudiosByteAsync(int iSiteID, int iLogedInEmployeeID, string strDealerCode, System.DateTime dtFromDate, System.DateTime dtToDate, object userState) {
            if ((this.ListCallsWithOutAudiosByteOperationCompleted == null)) {
                this.ListCallsWithOutAudiosByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCallsWithOutAudiosByteOperationCompleted);
            }
            this.InvokeAsync("ListCallsWithOutAudiosByte", new object[] {
                        iSiteID,
                        iLogedInEmployeeID,
                        strDealerCode,
                        dtFromDate,
                        dtToDate}, this.ListCallsWithOutAudiosByteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListCallsWithOutAudiosByteCompleted with the decoded bytes wrapped in the typed
        /// event args.
        /// </summary>
        private void OnListCallsWithOutAudiosByteOperationCompleted(object arg) {
            if ((this.ListCallsWithOutAudiosByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListCallsWithOutAudiosByteCompleted(this, new ListCallsWithOutAudiosByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CampaignCategoryList sends CampaignCategoryID without the "i" prefix the other
        /// operations use. That exact spelling is the element name on the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignCategoryList(int CampaignCategoryID, string strDealerCode) {
            // Two positional values: the category id, then the dealer code.
            object[] results = this.Invoke("CampaignCategoryList", new object[] {
                        CampaignCategoryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CampaignCategoryListAsync(int CampaignCategoryID, string strDealerCode) {
            this.CampaignCategoryListAsync(CampaignCategoryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async overload. The callback field is filled on the first call.
        /// </summary>
        public void CampaignCategoryListAsync(int CampaignCategoryID, string strDealerCode, object userState) {
            if ((this.CampaignCategoryListOperationCompleted == null)) {
                this.CampaignCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignCategoryListOperationCompleted);
            }
            this.InvokeAsync("CampaignCategoryList", new object[] {
                        CampaignCategoryID,
                        strDealerCode}, this.CampaignCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards CampaignCategoryList completion data to CampaignCategoryListCompleted
        /// subscribers.
        /// </summary>
        private void OnCampaignCategoryListOperationCompleted(object arg) {
            if ((this.CampaignCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CampaignCategoryListCompleted(this, new CampaignCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CampaignCategorySave sends a changes DataSet and, unlike the other saves, gets a DataSet
        /// back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCategorySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignCategorySave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized as schema plus DiffGram, like every DataSet argument in this
            // proxy.
            object[] results = this.Invoke("CampaignCategorySave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is rebuilt from the response XML, so it is a separate object
            // from dsChanges.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CampaignCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.CampaignCategorySaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Async save. The returned DataSet is available only through
        /// CampaignCategorySaveCompleted.
        /// </summary>
        public void CampaignCategorySaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.CampaignCategorySaveOperationCompleted == null)) {
                this.CampaignCategorySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignCategorySaveOperationCompleted);
            }
            this.InvokeAsync("CampaignCategorySave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CampaignCategorySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CampaignCategorySaveCompleted with the wrapped response, error, cancel flag and
        /// user state.
        /// </summary>
        private void OnCampaignCategorySaveOperationCompleted(object arg) {
            if ((this.CampaignCategorySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CampaignCategorySaveCompleted(this, new CampaignCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// CampaignGroupList mirrors CampaignCategoryList, with CampaignGroupID as the unprefixed
        /// filter element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignGroupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignGroupList(int CampaignGroupID, string strDealerCode) {
            // The group id and dealer code go out in this order under their parameter names.
            object[] results = this.Invoke("CampaignGroupList", new object[] {
                        CampaignGroupID,
                        strDealerCode});
            // Returns the deserialized DataSet from the first response value.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Convenience overload that supplies a null user state.
        /// </summary>
        public void CampaignGroupListAsync(int CampaignGroupID, string strDealerCode) {
            this.CampaignGroupListAsync(CampaignGroupID, strDealerCode, null);
        }
        
        public void CampaignGroupListAsync(int CampaignGroupID, string strDealerCode, object userState) {
            // Caches the completion delegate on the first async call so that later calls reuse it.
            if ((this.CampaignGroupListOperationCompleted == null)) {
                this.CampaignGroupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignGroupListOperationCompleted);
            }
            // Non-blocking request. Completion is posted back to the synchronization context
            // captured here.
            this.InvokeAsync("CampaignGroupList", new object[] {
                        CampaignGroupID,
                        strDealerCode}, this.CampaignGroupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Final completion handler: wraps the CampaignGroupList outcome in
        /// CampaignGroupListCompletedEventArgs and raises CampaignGroupListCompleted when a handler
        /// is attached.
        /// </summary>
        private void OnCampaignGroupListOperationCompleted(object arg) {
            if ((this.CampaignGroupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CampaignGroupListCompleted(this, new CampaignGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
