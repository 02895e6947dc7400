/*
 * Wraps the wsMain SOAP service's reconciliation, commission-report, resolve-reason and
 * commission-statement-configuration calls as client methods on the wsMain proxy. Most operations
 * appear three ways: a blocking method that hands its arguments to Invoke and casts the first
 * returned element, an Async overload pair that queues the same call through InvokeAsync, and a
 * private handler that turns the completion into the operation's Completed event. The async path
 * keeps its state in a per-operation SendOrPostCallback field, which is created on first use and
 * then reused. Subscribe to the Completed event before calling an Async method, because the
 * handler drops the result when nobody is listening.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputeReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationDisputeReport(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // Invoke finds the SOAP binding by this string, which must equal the C# method name so
            // that the attribute above is picked up. The argument array is matched to the declared
            // parameters by position, so reordering either side sends values under the wrong
            // element names. The call blocks until the response arrives. A SOAP fault surfaces as
            // an exception, not as a return value.
            object[] results = this.Invoke("ReconciliationDisputeReport", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode});
            // Invoke puts the operation's return value at index 0, followed by any out parameters.
            // This operation has no out parameters, so only the first element is read. A null
            // element casts to a null DataSet without error.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationDisputeReportAsync(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // Forwards with a null userState, so the completion carries no caller token for
            // telling overlapping calls of this operation apart.
            this.ReconciliationDisputeReportAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationDisputeReportAsync(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, object userState) {
            // The callback delegate is allocated only on the first async call of this operation
            // and kept in the field. Later calls reuse it instead of building a new delegate.
            if ((this.ReconciliationDisputeReportOperationCompleted == null)) {
                // Binding the private handler here links the transport's completion to the public
                // ReconciliationDisputeReportCompleted event.
                this.ReconciliationDisputeReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationDisputeReportOperationCompleted);
            }
            // The same name string selects the same binding as the blocking method, so that
            // method's attribute also governs this call. InvokeAsync returns at once. When the
            // response or an error arrives, the callback is posted through the synchronization
            // context captured at this call, such as a UI thread. userState comes back unchanged
            // in the completion arguments.
            this.InvokeAsync("ReconciliationDisputeReport", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode}, this.ReconciliationDisputeReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the posted completion is delivered. The argument arrives typed as object,
        /// although it is an InvokeCompletedEventArgs.
        /// </summary>
        private void OnReconciliationDisputeReportOperationCompleted(object arg) {
            // With no subscriber, the result, any error and the cancellation flag are discarded
            // without notice.
            if ((this.ReconciliationDisputeReportCompleted != null)) {
                // The cast is needed to reach Results, Error, Cancelled and UserState. It would
                // fail only if this handler were wired to a different kind of callback.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A failed call reaches the subscriber through Error rather than as a thrown
                // exception, because the asynchronous path captures the failure and passes it
                // along here.
                this.ReconciliationDisputeReportCompleted(this, new ReconciliationDisputeReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCommissionDisputeReportUnrecognized" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCommissionDisputeReportUnrecognized(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, int StatementID, string strDealerCode) {
            // Same shape as the dispute report, with an extra StatementID in fifth position. The
            // object array must keep the order of the method signature, e.g. the statement number
            // sits between dtEndDate and strDealerCode.
            object[] results = this.Invoke("ListCommissionDisputeReportUnrecognized", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        dtStartDate,
                        dtEndDate,
                        StatementID,
                        strDealerCode});
            // Only index 0 is read, because the operation declares no out parameters. The element
            // is cast straight to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCommissionDisputeReportUnrecognizedAsync(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, int StatementID, string strDealerCode) {
            // Forwards to the full overload with a null userState, so callers that need to tell
            // overlapping requests apart should use that overload.
            this.ListCommissionDisputeReportUnrecognizedAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCommissionDisputeReportUnrecognizedAsync(int iServiceprovider, int iNetworkID, System.DateTime dtStartDate, System.DateTime dtEndDate, int StatementID, string strDealerCode, object userState) {
            // Null only before the first asynchronous list request. Afterwards the stored delegate
            // is shared by every later call of this operation.
            if ((this.ListCommissionDisputeReportUnrecognizedOperationCompleted == null)) {
                // Connects the completion of this operation to its own handler, so results never
                // reach another operation's event.
                this.ListCommissionDisputeReportUnrecognizedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCommissionDisputeReportUnrecognizedOperationCompleted);
            }
            // Queues the request and returns without waiting. The six values are sent in the order
            // the binding expects, and the stored callback is handed over with userState.
            this.InvokeAsync("ListCommissionDisputeReportUnrecognized", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        dtStartDate,
                        dtEndDate,
                        StatementID,
                        strDealerCode}, this.ListCommissionDisputeReportUnrecognizedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked through the captured synchronization context once the list request finishes,
        /// fails or is cancelled.
        /// </summary>
        private void OnListCommissionDisputeReportUnrecognizedOperationCompleted(object arg) {
            // If no handler is attached to ListCommissionDisputeReportUnrecognizedCompleted, the
            // returned DataSet is simply lost.
            if ((this.ListCommissionDisputeReportUnrecognizedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Repackages the four completion values into the operation's own argument type,
                // and passes the proxy as sender so a subscriber can tell which client raised it.
                this.ListCommissionDisputeReportUnrecognizedCompleted(this, new ListCommissionDisputeReportUnrecognizedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDescrepencyReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationDescrepencyReport(int iServiceprovider, int iNetworkID, int iChannelID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // Adds iChannelID as the third value, ahead of the date range. Moving it would shift
            // dtStartDate into the channel slot on the wire.
            object[] results = this.Invoke("ReconciliationDescrepencyReport", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        iChannelID,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode});
            // The DataSet returned by the service is at index 0. A missing value comes back as
            // null, not as an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationDescrepencyReportAsync(int iServiceprovider, int iNetworkID, int iChannelID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode) {
            // Forwards with a null userState, so the completion arguments carry no caller token.
            this.ReconciliationDescrepencyReportAsync(iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationDescrepencyReportAsync(int iServiceprovider, int iNetworkID, int iChannelID, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, object userState) {
            // The lazy check means the delegate field is set once per proxy instance and then left
            // as it is.
            if ((this.ReconciliationDescrepencyReportOperationCompleted == null)) {
                this.ReconciliationDescrepencyReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationDescrepencyReportOperationCompleted);
            }
            // Uses the same six-value order as the blocking call, so both paths send identical
            // requests.
            this.InvokeAsync("ReconciliationDescrepencyReport", new object[] {
                        iServiceprovider,
                        iNetworkID,
                        iChannelID,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode}, this.ReconciliationDescrepencyReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivered on the context that was current when ReconciliationDescrepencyReportAsync was
        /// called, not necessarily on a pool thread.
        /// </summary>
        private void OnReconciliationDescrepencyReportOperationCompleted(object arg) {
            if ((this.ReconciliationDescrepencyReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled travel alongside Results, so a subscriber must look at them
                // before trusting the report data.
                this.ReconciliationDescrepencyReportCompleted(this, new ReconciliationDescrepencyReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationReport(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, int iPaymentStatusID, int iConnectionTypeID, string strDealerCode) {
            // Ten values are sent in signature order. bPrePay is an int, not a bool, so it goes on
            // the wire as an integer element. sSelectedNetworks and sFilter travel as plain
            // strings for the service to read.
            object[] results = this.Invoke("ReconciliationReport", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        sSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        sFilter,
                        iPaymentStatusID,
                        iConnectionTypeID,
                        strDealerCode});
            // Reads the single return value. Any out values would follow at index 1 onward, but
            // this operation declares none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationReportAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, int iPaymentStatusID, int iConnectionTypeID, string strDealerCode) {
            // Passes all ten arguments through unchanged and adds a null userState.
            this.ReconciliationReportAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationReportAsync(int iServiceprovider, System.DateTime dtPeriodStartDate, System.DateTime dtPeriodEndDate, string sSelectedNetworks, int bPrePay, int iReconciliationStatusID, string sFilter, int iPaymentStatusID, int iConnectionTypeID, string strDealerCode, object userState) {
            // The first asynchronous report call creates the delegate; later calls skip this
            // branch.
            if ((this.ReconciliationReportOperationCompleted == null)) {
                this.ReconciliationReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationReportOperationCompleted);
            }
            // The same ten values are queued in the same order as the blocking call. The request
            // runs in the background while the caller continues.
            this.InvokeAsync("ReconciliationReport", new object[] {
                        iServiceprovider,
                        dtPeriodStartDate,
                        dtPeriodEndDate,
                        sSelectedNetworks,
                        bPrePay,
                        iReconciliationStatusID,
                        sFilter,
                        iPaymentStatusID,
                        iConnectionTypeID,
                        strDealerCode}, this.ReconciliationReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of ReconciliationReportAsync, posted back through the context
        /// captured when that call was made.
        /// </summary>
        private void OnReconciliationReportOperationCompleted(object arg) {
            // Nothing happens when the event has no subscribers, so set the event handler before
            // starting the request.
            if ((this.ReconciliationReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The copied UserState is the token the caller supplied, or null when the shorter
                // overload was used.
                this.ReconciliationReportCompleted(this, new ReconciliationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommisionClaimReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationCommisionClaimReport(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, string strDealerCode) {
            // Differs from CommisionClaimReport only in lacking the IncludeDisconnectedComponents
            // flag. The product type and paid-status integers are passed through without checks.
            object[] results = this.Invoke("ReconciliationCommisionClaimReport", new object[] {
                        iServiceprovider,
                        dtStartDate,
                        dtEndDate,
                        iProductType,
                        iCommisionPaidStatus,
                        strDealerCode});
            // Casts the first result to DataSet; a null element simply yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationCommisionClaimReportAsync(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, string strDealerCode) {
            // Supplies a null userState to the full overload.
            this.ReconciliationCommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationCommisionClaimReportAsync(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, string strDealerCode, object userState) {
            // Creates the shared callback only when the field is still unset, so concurrent calls
            // of this operation share one delegate.
            if ((this.ReconciliationCommisionClaimReportOperationCompleted == null)) {
                this.ReconciliationCommisionClaimReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationCommisionClaimReportOperationCompleted);
            }
            // The six values match the blocking method's order, which the binding found by this
            // name expects.
            this.InvokeAsync("ReconciliationCommisionClaimReport", new object[] {
                        iServiceprovider,
                        dtStartDate,
                        dtEndDate,
                        iProductType,
                        iCommisionPaidStatus,
                        strDealerCode}, this.ReconciliationCommisionClaimReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the transport completion for this claim report into the public event.
        /// </summary>
        private void OnReconciliationCommisionClaimReportOperationCompleted(object arg) {
            if ((this.ReconciliationCommisionClaimReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Sender is this proxy instance. Results holds the DataSet when the call
                // succeeded, and Error holds the failure otherwise.
                this.ReconciliationCommisionClaimReportCompleted(this, new ReconciliationCommisionClaimReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommisionClaimReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommisionClaimReport(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, bool IncludeDisconnectedComponents, string strDealerCode) {
            // Sends seven values. The bool IncludeDisconnectedComponents goes sixth, between
            // iCommisionPaidStatus and strDealerCode, and must stay there to match the signature.
            object[] results = this.Invoke("CommisionClaimReport", new object[] {
                        iServiceprovider,
                        dtStartDate,
                        dtEndDate,
                        iProductType,
                        iCommisionPaidStatus,
                        IncludeDisconnectedComponents,
                        strDealerCode});
            // Index 0 holds the report, and the cast assumes the service answers with a DataSet
            // element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommisionClaimReportAsync(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, bool IncludeDisconnectedComponents, string strDealerCode) {
            // Forwards every argument plus a null userState.
            this.CommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommisionClaimReportAsync(int iServiceprovider, System.DateTime dtStartDate, System.DateTime dtEndDate, int iProductType, int iCommisionPaidStatus, bool IncludeDisconnectedComponents, string strDealerCode, object userState) {
            // The delegate for this operation is built on first use and then kept for later calls.
            if ((this.CommisionClaimReportOperationCompleted == null)) {
                this.CommisionClaimReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommisionClaimReportOperationCompleted);
            }
            // Queues the seven values in signature order and returns immediately. The response is
            // delivered through the stored callback.
            this.InvokeAsync("CommisionClaimReport", new object[] {
                        iServiceprovider,
                        dtStartDate,
                        dtEndDate,
                        iProductType,
                        iCommisionPaidStatus,
                        IncludeDisconnectedComponents,
                        strDealerCode}, this.CommisionClaimReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured context after the claim report request completes.
        /// </summary>
        private void OnCommisionClaimReportOperationCompleted(object arg) {
            if ((this.CommisionClaimReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Forwards results, error, cancellation and the caller's token to the event's
                // subscribers.
                this.CommisionClaimReportCompleted(this, new CommisionClaimReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ResolveReasonList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ResolveReasonList(int iResolveReasonID, string strDealerCode) {
            // Two values: the resolve-reason identifier and the dealer code. Their order is fixed
            // by the signature.
            object[] results = this.Invoke("ResolveReasonList", new object[] {
                        iResolveReasonID,
                        strDealerCode});
            // The list comes back at index 0 as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ResolveReasonListAsync(int iResolveReasonID, string strDealerCode) {
            // The shorter overload leaves userState null.
            this.ResolveReasonListAsync(iResolveReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ResolveReasonListAsync(int iResolveReasonID, string strDealerCode, object userState) {
            // Assigned once and then reused, so starting many list requests does not allocate a
            // delegate each time.
            if ((this.ResolveReasonListOperationCompleted == null)) {
                this.ResolveReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnResolveReasonListOperationCompleted);
            }
            // Starts the request without blocking. userState is returned in the completion so that
            // overlapping requests can be matched up.
            this.InvokeAsync("ResolveReasonList", new object[] {
                        iResolveReasonID,
                        strDealerCode}, this.ResolveReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles completion of ResolveReasonListAsync on the posted context.
        /// </summary>
        private void OnResolveReasonListOperationCompleted(object arg) {
            if ((this.ResolveReasonListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A subscriber sees a failed call through Error, not as an exception thrown here.
                this.ResolveReasonListCompleted(this, new ResolveReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ResolveReasonUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ResolveReasonUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // The dsChanges DataSet is serialized into the request as it stands, so it must
            // already hold the rows the service should apply. The service answers with a DataSet
            // of its own.
            object[] results = this.Invoke("ResolveReasonUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is a separate object from dsChanges, not the caller's instance
            // updated in place.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ResolveReasonUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the change set and the dealer code with a null userState.
            this.ResolveReasonUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ResolveReasonUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The delegate is created at most once per proxy and shared by every later update.
            if ((this.ResolveReasonUpdateOperationCompleted == null)) {
                this.ResolveReasonUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnResolveReasonUpdateOperationCompleted);
            }
            // dsChanges is serialized when the request is sent, so the call does not see changes
            // made to that DataSet after it is sent.
            this.InvokeAsync("ResolveReasonUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.ResolveReasonUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Reached when the update round trip ends, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnResolveReasonUpdateOperationCompleted(object arg) {
            if ((this.ResolveReasonUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes along the service's reply DataSet, or the failure in Error, together with
                // the caller's token.
                this.ResolveReasonUpdateCompleted(this, new ResolveReasonUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementMapFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementMapFieldList(string strDealerCode) {
            // The dealer code is the only argument, so the array has a single element.
            object[] results = this.Invoke("CommissionStatementMapFieldList", new object[] {
                        strDealerCode});
            // The field list arrives as the single return value at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementMapFieldListAsync(string strDealerCode) {
            // Adds a null userState and defers to the full overload.
            this.CommissionStatementMapFieldListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementMapFieldListAsync(string strDealerCode, object userState) {
            // Checks the field so that the callback is built only on the first async request.
            if ((this.CommissionStatementMapFieldListOperationCompleted == null)) {
                this.CommissionStatementMapFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementMapFieldListOperationCompleted);
            }
            // Queues the one-element request and returns. Completion comes back through the stored
            // callback.
            this.InvokeAsync("CommissionStatementMapFieldList", new object[] {
                        strDealerCode}, this.CommissionStatementMapFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the finished map-field request into its public event.
        /// </summary>
        private void OnCommissionStatementMapFieldListOperationCompleted(object arg) {
            if ((this.CommissionStatementMapFieldListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // If the call failed, Results must not be relied on; Error carries the reason.
                this.CommissionStatementMapFieldListCompleted(this, new CommissionStatementMapFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementComElementList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementComElementList(int iServiceProvider, string strDealerCode) {
            // Sends iServiceProvider and then strDealerCode, in signature order.
            object[] results = this.Invoke("CommissionStatementComElementList", new object[] {
                        iServiceProvider,
                        strDealerCode});
            // Casts the lone return value to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementComElementListAsync(int iServiceProvider, string strDealerCode) {
            // Calls the full overload with userState set to null.
            this.CommissionStatementComElementListAsync(iServiceProvider, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementComElementListAsync(int iServiceProvider, string strDealerCode, object userState) {
            // Creates the delegate the first time this operation runs asynchronously, then keeps
            // it.
            if ((this.CommissionStatementComElementListOperationCompleted == null)) {
                this.CommissionStatementComElementListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementComElementListOperationCompleted);
            }
            // The same two values as the blocking call are queued for background execution.
            this.InvokeAsync("CommissionStatementComElementList", new object[] {
                        iServiceProvider,
                        strDealerCode}, this.CommissionStatementComElementListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the captured context once the element-list request finishes.
        /// </summary>
        private void OnCommissionStatementComElementListOperationCompleted(object arg) {
            if ((this.CommissionStatementComElementListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CommissionStatementComElementListCompleted with the proxy as sender and
                // the copied completion values.
                this.CommissionStatementComElementListCompleted(this, new CommissionStatementComElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementConfigurationList(int CommissionStatementConfigurationID, string strDealerCode) {
            // Sends the configuration identifier and the dealer code. What the service does with a
            // particular identifier value is decided on the server.
            object[] results = this.Invoke("CommissionStatementConfigurationList", new object[] {
                        CommissionStatementConfigurationID,
                        strDealerCode});
            // Returns the configuration rows that the service put at index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementConfigurationListAsync(int CommissionStatementConfigurationID, string strDealerCode) {
            // Forwards with a null userState.
            this.CommissionStatementConfigurationListAsync(CommissionStatementConfigurationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementConfigurationListAsync(int CommissionStatementConfigurationID, string strDealerCode, object userState) {
            // The shared callback is created on the first asynchronous configuration request only.
            if ((this.CommissionStatementConfigurationListOperationCompleted == null)) {
                this.CommissionStatementConfigurationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementConfigurationListOperationCompleted);
            }
            // Queues the two values and hands over the callback and userState for completion.
            this.InvokeAsync("CommissionStatementConfigurationList", new object[] {
                        CommissionStatementConfigurationID,
                        strDealerCode}, this.CommissionStatementConfigurationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handles the finished configuration-list request on the posted context.
        /// </summary>
        private void OnCommissionStatementConfigurationListOperationCompleted(object arg) {
            if ((this.CommissionStatementConfigurationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the four completion values into the event argument type for this
                // operation.
                this.CommissionStatementConfigurationListCompleted(this, new CommissionStatementConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkNotPaid", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationMarkNotPaid(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // iConnectionIDs travels as an array element, so the whole set of identifiers goes in
            // one request along with the employee, provider and dealer values.
            object[] results = this.Invoke("ReconciliationMarkNotPaid", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode});
            // Unlike the other methods, this one returns the raw first element without a cast, so
            // its runtime type is whatever the serializer built from the response.
            return results[0];
        }
        
        /// <remarks/>
        public void ReconciliationMarkNotPaidAsync(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode) {
            // Passes the ID array and the other values with a null userState.
            this.ReconciliationMarkNotPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationMarkNotPaidAsync(int[] iConnectionIDs, int iCurrentEmployeeID, int iServiceProviderID, string strDealerCode, object userState) {
            // Creates the mark-not-paid callback once and reuses it for later calls.
            if ((this.ReconciliationMarkNotPaidOperationCompleted == null)) {
                this.ReconciliationMarkNotPaidOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationMarkNotPaidOperationCompleted);
            }
            // The int array is serialized when the request is sent, so the call does not see
            // changes made to that array after it is sent.
            this.InvokeAsync("ReconciliationMarkNotPaid", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        strDealerCode}, this.ReconciliationMarkNotPaidOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion of ReconciliationMarkNotPaidAsync.
        /// </summary>
        private void OnReconciliationMarkNotPaidOperationCompleted(object arg) {
            if ((this.ReconciliationMarkNotPaidCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results carries the untyped return value, matching the object return of the
                // blocking method.
                this.ReconciliationMarkNotPaidCompleted(this, new ReconciliationMarkNotPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementConfigurationSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the configuration change set and the dealer code. The service replies with a
            // DataSet.
            object[] results = this.Invoke("CommissionStatementConfigurationSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The reply is cast from index 0; a null reply yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementConfigurationSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Supplies a null userState to the full overload.
            this.CommissionStatementConfigurationSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementConfigurationSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Builds the save callback on first use only.
            if ((this.CommissionStatementConfigurationSaveOperationCompleted == null)) {
                this.CommissionStatementConfigurationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementConfigurationSaveOperationCompleted);
            }
            // Queues the save without waiting. The change set is serialized when the request is
            // sent.
            this.InvokeAsync("CommissionStatementConfigurationSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CommissionStatementConfigurationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when the save round trip ends, on the captured synchronization context.
        /// </summary>
        private void OnCommissionStatementConfigurationSaveOperationCompleted(object arg) {
            if ((this.CommissionStatementConfigurationSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Any server-side failure of the save reaches subscribers through Error.
                this.CommissionStatementConfigurationSaveCompleted(this, new CommissionStatementConfigurationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementCheckFileValidity", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CommissionStatementCheckFileValidity(System.Data.DataSet ds, int iServiceProvider, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Sends the DataSet under test, the provider and the FromDate to ToDate range, then
            // the dealer code. The service decides validity and answers with one boolean.
            object[] results = this.Invoke("CommissionStatementCheckFileValidity", new object[] {
                        ds,
                        iServiceProvider,
                        FromDate,
                        ToDate,
                        strDealerCode});
            // The first element is unboxed to bool, so the answer is true or false with no third
            // state.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementCheckFileValidityAsync(System.Data.DataSet ds, int iServiceProvider, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode) {
            // Forwards with a null userState.
            this.CommissionStatementCheckFileValidityAsync(ds, iServiceProvider, FromDate, ToDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementCheckFileValidityAsync(System.Data.DataSet ds, int iServiceProvider, System.DateTime FromDate, System.DateTime ToDate, string strDealerCode, object userState) {
            // Creates the validity-check callback only the first time it is needed.
            if ((this.CommissionStatementCheckFileValidityOperationCompleted == null)) {
                this.CommissionStatementCheckFileValidityOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementCheckFileValidityOperationCompleted);
            }
            // Queues the same five values as the blocking call and returns at once.
            this.InvokeAsync("CommissionStatementCheckFileValidity", new object[] {
                        ds,
                        iServiceProvider,
                        FromDate,
                        ToDate,
                        strDealerCode}, this.CommissionStatementCheckFileValidityOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the validity check completes, is cancelled or fails.
        /// </summary>
        private void OnCommissionStatementCheckFileValidityOperationCompleted(object arg) {
            if ((this.CommissionStatementCheckFileValidityCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results carries the boxed boolean answer, which is only meaningful when Error is
                // null and the call was not cancelled.
                this.CommissionStatementCheckFileValidityCompleted(this, new CommissionStatementCheckFileValidityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationNameVa" +
            "lidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementConfigurationNameValidation(string ConfigName, int ConfigID, int ServiceProviderID, string strDealerCode) {
            // Sends the candidate configuration name with its ConfigID, the provider and the
            // dealer code. The outcome comes back as a DataSet, not as a boolean.
            object[] results = this.Invoke("CommissionStatementConfigurationNameValidation", new object[] {
                        ConfigName,
                        ConfigID,
                        ServiceProviderID,
                        strDealerCode});
            // Reads the validation result DataSet from index 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementConfigurationNameValidationAsync(string ConfigName, int ConfigID, int ServiceProviderID, string strDealerCode) {
            // Forwards the four values with a null userState to the overload that takes one.
            this.CommissionStatementConfigurationNameValidationAsync(ConfigName, ConfigID, ServiceProviderID, strDealerCode, null);
        }
    }
}
