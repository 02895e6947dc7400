/*
 * Client-side calls to reconciliation and commission-payment operations of a SOAP web service,
 * each offered as a blocking method and as an event-based asynchronous pair. A blocking method
 * packs its arguments into an object array in declared order and passes it, with its own method
 * name, to the base class Invoke. Invoke builds a wrapped document-literal request from that
 * method's attribute and parameters, posts it to this client's Url and returns the response
 * values; element 0 is cast to the declared return type. An asynchronous pair forwards the short
 * overload to the one taking userState, which caches a SendOrPostCallback in a per-operation field
 * and starts InvokeAsync. When the call ends, the base class runs that callback, which wraps the
 * outcome in an operation-specific completed-args object and raises the matching event if it has
 * subscribers.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public void ReconciliationPaymentElementDetailListAsync(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode) {
            // Forwards with a null userState, so the completed event reports UserState as null and
            // the handler cannot use it to tell overlapping calls of this operation apart.
            this.ReconciliationPaymentElementDetailListAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationPaymentElementDetailListAsync(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode, object userState) {
            // The callback is built on first use and kept in a field of this client instance, so
            // later calls reuse the same delegate instead of allocating a new one each time.
            if ((this.ReconciliationPaymentElementDetailListOperationCompleted == null)) {
                // The base class runs this delegate through the SynchronizationContext captured
                // when the call starts, so in a UI application the handler runs on the thread that
                // began the call.
                this.ReconciliationPaymentElementDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationPaymentElementDetailListOperationCompleted);
            }
            // InvokeAsync looks up the SOAP settings by the method name given here, and serializes
            // the array against that method's parameters in order. A reordered array would put
            // values into the wrong elements. The call returns at once and the result arrives
            // later through the callback.
            this.InvokeAsync("ReconciliationPaymentElementDetailList", new object[] {
                        iConnectionID,
                        iServiceProviderID,
                        dCutOfDate,
                        strDealerCode}, this.ReconciliationPaymentElementDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished call, whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnReconciliationPaymentElementDetailListOperationCompleted(object arg) {
            // With no subscriber, the outcome, including any error, is dropped without notice.
            if ((this.ReconciliationPaymentElementDetailListCompleted != null)) {
                // The base class passes the callback an InvokeCompletedEventArgs, and this cast
                // exposes its results array, error, cancel flag and caller token.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Errors are carried in the args instead of being thrown, so a subscriber has to
                // check Error and Cancelled before it reads any result.
                this.ReconciliationPaymentElementDetailListCompleted(this, new ReconciliationPaymentElementDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentElementDetailListFo" +
            "rDisplay", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationPaymentElementDetailListForDisplay(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode) {
            // Invoke blocks until the response arrives. A SOAP fault from the server surfaces here
            // as a SoapException, and a transport failure as a WebException; neither is caught in
            // this method. dCutOfDate is written as xsd:dateTime, and its Kind decides whether an
            // offset or Z suffix is sent.
            object[] results = this.Invoke("ReconciliationPaymentElementDetailListForDisplay", new object[] {
                        iConnectionID,
                        iServiceProviderID,
                        dCutOfDate,
                        strDealerCode});
            // Element 0 of the results holds the operation's return value. A null element casts to
            // null, so callers should allow for a null DataSet rather than assume one was always
            // returned.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationPaymentElementDetailListForDisplayAsync(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode) {
            // Forwards with a null token; apart from the operation name, the arguments match the
            // non-ForDisplay pair above.
            this.ReconciliationPaymentElementDetailListForDisplayAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationPaymentElementDetailListForDisplayAsync(int iConnectionID, int iServiceProviderID, System.DateTime dCutOfDate, string strDealerCode, object userState) {
            // This operation has its own cached callback field, separate from the one above, so
            // each completion is routed only to its own operation's event.
            if ((this.ReconciliationPaymentElementDetailListForDisplayOperationCompleted == null)) {
                this.ReconciliationPaymentElementDetailListForDisplayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationPaymentElementDetailListForDisplayOperationCompleted);
            }
            // The name here must equal the blocking method's name, because InvokeAsync reads the
            // SOAP action and namespaces from that method's attribute.
            this.InvokeAsync("ReconciliationPaymentElementDetailListForDisplay", new object[] {
                        iConnectionID,
                        iServiceProviderID,
                        dCutOfDate,
                        strDealerCode}, this.ReconciliationPaymentElementDetailListForDisplayOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ReconciliationPaymentElementDetailListForDisplayCompleted, which is a different
        /// event from the one raised for the non-ForDisplay operation, even though both take the
        /// same arguments.
        /// </summary>
        private void OnReconciliationPaymentElementDetailListForDisplayOperationCompleted(object arg) {
            if ((this.ReconciliationPaymentElementDetailListForDisplayCompleted != null)) {
                // The cast relies on the base class handing over InvokeCompletedEventArgs, as for
                // every callback in this class.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The Results array is passed on whole, and the typed args object decides how to
                // expose element 0.
                this.ReconciliationPaymentElementDetailListForDisplayCompleted(this, new ReconciliationPaymentElementDetailListForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationConnectionDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationConnectionDetailList(int iConnectionID, int iSaleOrderID, string strDealerCode) {
            // In wrapped literal style, the request element is named after the operation and each
            // argument becomes a child element named after its C# parameter. Renaming iSaleOrderID
            // would therefore change the XML the server receives.
            object[] results = this.Invoke("ReconciliationConnectionDetailList", new object[] {
                        iConnectionID,
                        iSaleOrderID,
                        strDealerCode});
            // The cast expects the response to deserialize as a DataSet; a value of any other type
            // would raise InvalidCastException here rather than in the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationConnectionDetailListAsync(int iConnectionID, int iSaleOrderID, string strDealerCode) {
            // Same forwarding pattern, with a null token and the three arguments in declared
            // order.
            this.ReconciliationConnectionDetailListAsync(iConnectionID, iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationConnectionDetailListAsync(int iConnectionID, int iSaleOrderID, string strDealerCode, object userState) {
            // The null check means the delegate is created only on the first asynchronous call of
            // this operation on this instance.
            if ((this.ReconciliationConnectionDetailListOperationCompleted == null)) {
                this.ReconciliationConnectionDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationConnectionDetailListOperationCompleted);
            }
            // Three arguments go in the same order as the blocking method's parameters:
            // connection, sale order, dealer code.
            this.InvokeAsync("ReconciliationConnectionDetailList", new object[] {
                        iConnectionID,
                        iSaleOrderID,
                        strDealerCode}, this.ReconciliationConnectionDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called by the base class when the ReconciliationConnectionDetailList request completes,
        /// fails or is cancelled.
        /// </summary>
        private void OnReconciliationConnectionDetailListOperationCompleted(object arg) {
            if ((this.ReconciliationConnectionDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The caller's userState is handed back unchanged, so a handler can match the
                // result to the request it started.
                this.ReconciliationConnectionDetailListCompleted(this, new ReconciliationConnectionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionReconciliationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CommissionReconciliationSave(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode) {
            // DataSet arguments are serialized as their schema plus a diffgram, which keeps row
            // states and original values. The server therefore sees which rows were added, changed
            // or deleted, not only their current values.
            object[] results = this.Invoke("CommissionReconciliationSave", new object[] {
                        dsConnectionComponentCommission,
                        dsPayment,
                        strDealerCode});
            // The result is unboxed straight to bool. A null in results[0] would throw
            // NullReferenceException rather than yield false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionReconciliationSaveAsync(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode) {
            // Forwards both DataSets and the dealer code with a null token.
            this.CommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionReconciliationSaveAsync(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode, object userState) {
            // Separate cached callback for the save operation, filled on first use.
            if ((this.CommissionReconciliationSaveOperationCompleted == null)) {
                this.CommissionReconciliationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionReconciliationSaveOperationCompleted);
            }
            // The DataSets are serialized when the request is written, not at this call. Changing
            // them before the request goes out can affect what is sent.
            this.InvokeAsync("CommissionReconciliationSave", new object[] {
                        dsConnectionComponentCommission,
                        dsPayment,
                        strDealerCode}, this.CommissionReconciliationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CommissionReconciliationSave; the bool outcome is inside the
        /// results array, not returned here.
        /// </summary>
        private void OnCommissionReconciliationSaveOperationCompleted(object arg) {
            if ((this.CommissionReconciliationSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Cancelled through, so a subscriber can tell a call stopped with
                // CancelAsync apart from one that failed.
                this.CommissionReconciliationSaveCompleted(this, new CommissionReconciliationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentAmtAdjusted", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationPaymentAmtAdjusted(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, decimal dPaidAmt, int bIsResolved, string strDealerCode) {
            // The int array is written as one parameter element holding each ID in array order.
            // dPaidAmt goes out as xsd:decimal, without binary rounding, and bIsResolved goes out
            // as an integer.
            object[] results = this.Invoke("ReconciliationPaymentAmtAdjusted", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        dPaidAmt,
                        bIsResolved,
                        strDealerCode});
            // The cast to object only widens the type. The caller gets whatever the serializer
            // produced for the response element and must test its runtime type before using it.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationPaymentAmtAdjustedAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, decimal dPaidAmt, int bIsResolved, string strDealerCode) {
            // Forwards all eight arguments in declared order with a null token.
            this.ReconciliationPaymentAmtAdjustedAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationPaymentAmtAdjustedAsync(int[] iConnectionIDs, int iCommissionStatementID, string sPaymentRef, int iCurrentEmployeeID, int iServiceProviderID, decimal dPaidAmt, int bIsResolved, string strDealerCode, object userState) {
            // Own lazily created callback, so completions of this operation never reach the other
            // operations' events.
            if ((this.ReconciliationPaymentAmtAdjustedOperationCompleted == null)) {
                this.ReconciliationPaymentAmtAdjustedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationPaymentAmtAdjustedOperationCompleted);
            }
            // The eight values must keep the blocking method's parameter order, because they are
            // matched by position, not by name.
            this.InvokeAsync("ReconciliationPaymentAmtAdjusted", new object[] {
                        iConnectionIDs,
                        iCommissionStatementID,
                        sPaymentRef,
                        iCurrentEmployeeID,
                        iServiceProviderID,
                        dPaidAmt,
                        bIsResolved,
                        strDealerCode}, this.ReconciliationPaymentAmtAdjustedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationPaymentAmtAdjusted; it passes on the untyped
        /// result.
        /// </summary>
        private void OnReconciliationPaymentAmtAdjustedOperationCompleted(object arg) {
            if ((this.ReconciliationPaymentAmtAdjustedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the operation-specific args from the four values the base class supplies:
                // results, error, cancel flag and user token.
                this.ReconciliationPaymentAmtAdjustedCompleted(this, new ReconciliationPaymentAmtAdjustedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveDisputes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationResolveDisputes(int[] iConnectionIDs, int iServiceProvider, int iCurrentEmployeeID, string strDealerCode) {
            // iConnectionIDs is sent as a list in array order; iServiceProvider and
            // iCurrentEmployeeID are plain integers.
            object[] results = this.Invoke("ReconciliationResolveDisputes", new object[] {
                        iConnectionIDs,
                        iServiceProvider,
                        iCurrentEmployeeID,
                        strDealerCode});
            // The result is returned untyped, as for the other object-returning operations here.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationResolveDisputesAsync(int[] iConnectionIDs, int iServiceProvider, int iCurrentEmployeeID, string strDealerCode) {
            // Null token; each call's result can still be told apart by order of arrival, but not
            // by UserState.
            this.ReconciliationResolveDisputesAsync(iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationResolveDisputesAsync(int[] iConnectionIDs, int iServiceProvider, int iCurrentEmployeeID, string strDealerCode, object userState) {
            // A separate callback field for dispute resolution, created once per client instance.
            if ((this.ReconciliationResolveDisputesOperationCompleted == null)) {
                this.ReconciliationResolveDisputesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationResolveDisputesOperationCompleted);
            }
            // The argument order matches the blocking method: IDs, service provider, employee,
            // dealer code.
            this.InvokeAsync("ReconciliationResolveDisputes", new object[] {
                        iConnectionIDs,
                        iServiceProvider,
                        iCurrentEmployeeID,
                        strDealerCode}, this.ReconciliationResolveDisputesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationResolveDisputes.
        /// </summary>
        private void OnReconciliationResolveDisputesOperationCompleted(object arg) {
            if ((this.ReconciliationResolveDisputesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The Error carried here is the exception the blocking form would have thrown, for
                // example a SoapException for a server fault.
                this.ReconciliationResolveDisputesCompleted(this, new ReconciliationResolveDisputesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveUnrecognisedPayment" +
            "s", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationResolveUnrecognisedPayments(int[] iCommissionPaymentIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Takes several payment IDs in one request, whereas
            // ReconciliationResolveUnrecognisedPayment below takes one ID per round trip.
            object[] results = this.Invoke("ReconciliationResolveUnrecognisedPayments", new object[] {
                        iCommissionPaymentIDs,
                        iCurrentEmployeeID,
                        strDealerCode});
            // The untyped result goes back to the caller unchanged.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationResolveUnrecognisedPaymentsAsync(int[] iCommissionPaymentIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Forwards the ID array, employee and dealer code with a null token.
            this.ReconciliationResolveUnrecognisedPaymentsAsync(iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationResolveUnrecognisedPaymentsAsync(int[] iCommissionPaymentIDs, int iCurrentEmployeeID, string strDealerCode, object userState) {
            // The plural operation keeps its own callback field, distinct from the singular one,
            // so their completions stay separate.
            if ((this.ReconciliationResolveUnrecognisedPaymentsOperationCompleted == null)) {
                this.ReconciliationResolveUnrecognisedPaymentsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationResolveUnrecognisedPaymentsOperationCompleted);
            }
            // The name string selects the plural method's metadata. Passing the singular name
            // would serialize the array against an int parameter.
            this.InvokeAsync("ReconciliationResolveUnrecognisedPayments", new object[] {
                        iCommissionPaymentIDs,
                        iCurrentEmployeeID,
                        strDealerCode}, this.ReconciliationResolveUnrecognisedPaymentsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the plural unrecognised-payments operation.
        /// </summary>
        private void OnReconciliationResolveUnrecognisedPaymentsOperationCompleted(object arg) {
            if ((this.ReconciliationResolveUnrecognisedPaymentsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the plural event only; subscribers to the singular operation's event are
                // not notified.
                this.ReconciliationResolveUnrecognisedPaymentsCompleted(this, new ReconciliationResolveUnrecognisedPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveUnrecognisedPayment" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationResolveUnrecognisedPayment(int iCommissionPaymentID, int iCurrentEmployeeID, string strDealerCode) {
            // Single-ID form: one integer payment ID instead of an array.
            object[] results = this.Invoke("ReconciliationResolveUnrecognisedPayment", new object[] {
                        iCommissionPaymentID,
                        iCurrentEmployeeID,
                        strDealerCode});
            // Same untyped return as the plural form.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationResolveUnrecognisedPaymentAsync(int iCommissionPaymentID, int iCurrentEmployeeID, string strDealerCode) {
            // Null token forwarding for the single-ID form.
            this.ReconciliationResolveUnrecognisedPaymentAsync(iCommissionPaymentID, iCurrentEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationResolveUnrecognisedPaymentAsync(int iCommissionPaymentID, int iCurrentEmployeeID, string strDealerCode, object userState) {
            // Separate lazily built callback for the singular operation.
            if ((this.ReconciliationResolveUnrecognisedPaymentOperationCompleted == null)) {
                this.ReconciliationResolveUnrecognisedPaymentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationResolveUnrecognisedPaymentOperationCompleted);
            }
            // The SOAP action for this name comes from the attribute on the blocking method, which
            // builds its action string by concatenation.
            this.InvokeAsync("ReconciliationResolveUnrecognisedPayment", new object[] {
                        iCommissionPaymentID,
                        iCurrentEmployeeID,
                        strDealerCode}, this.ReconciliationResolveUnrecognisedPaymentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the single-ID operation.
        /// </summary>
        private void OnReconciliationResolveUnrecognisedPaymentOperationCompleted(object arg) {
            if ((this.ReconciliationResolveUnrecognisedPaymentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in the singular operation's own args type before raising its
                // event.
                this.ReconciliationResolveUnrecognisedPaymentCompleted(this, new ReconciliationResolveUnrecognisedPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkEnqWithNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationMarkEnqWithNetwork(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Same parameter shape as ReconciliationAwaitingPayment below, but it names a
            // different operation, so the server runs different logic.
            object[] results = this.Invoke("ReconciliationMarkEnqWithNetwork", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        strDealerCode});
            // The untyped result is returned as received.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationMarkEnqWithNetworkAsync(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Forwards with a null token.
            this.ReconciliationMarkEnqWithNetworkAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationMarkEnqWithNetworkAsync(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode, object userState) {
            // Own callback field; not shared with the operation of the same shape below.
            if ((this.ReconciliationMarkEnqWithNetworkOperationCompleted == null)) {
                this.ReconciliationMarkEnqWithNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationMarkEnqWithNetworkOperationCompleted);
            }
            // The operation name chosen here, not the argument shape, decides which server
            // operation runs.
            this.InvokeAsync("ReconciliationMarkEnqWithNetwork", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        strDealerCode}, this.ReconciliationMarkEnqWithNetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationMarkEnqWithNetwork.
        /// </summary>
        private void OnReconciliationMarkEnqWithNetworkOperationCompleted(object arg) {
            if ((this.ReconciliationMarkEnqWithNetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raised only when a subscriber exists; otherwise the result and any error are
                // discarded.
                this.ReconciliationMarkEnqWithNetworkCompleted(this, new ReconciliationMarkEnqWithNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationAwaitingPayment", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object ReconciliationAwaitingPayment(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Sends the connection IDs, employee and dealer code; apart from the operation name,
            // the request body has the same layout as the mark-enquiry call above.
            object[] results = this.Invoke("ReconciliationAwaitingPayment", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        strDealerCode});
            // Untyped result, inspected by the caller.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationAwaitingPaymentAsync(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode) {
            // Null token forwarding.
            this.ReconciliationAwaitingPaymentAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationAwaitingPaymentAsync(int[] iConnectionIDs, int iCurrentEmployeeID, string strDealerCode, object userState) {
            // Lazily cached callback for this operation.
            if ((this.ReconciliationAwaitingPaymentOperationCompleted == null)) {
                this.ReconciliationAwaitingPaymentOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationAwaitingPaymentOperationCompleted);
            }
            // Argument order: IDs, employee, dealer code.
            this.InvokeAsync("ReconciliationAwaitingPayment", new object[] {
                        iConnectionIDs,
                        iCurrentEmployeeID,
                        strDealerCode}, this.ReconciliationAwaitingPaymentOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationAwaitingPayment.
        /// </summary>
        private void OnReconciliationAwaitingPaymentOperationCompleted(object arg) {
            if ((this.ReconciliationAwaitingPaymentCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The user token is handed back so a handler can match the result to the request
                // it started.
                this.ReconciliationAwaitingPaymentCompleted(this, new ReconciliationAwaitingPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationEnquiryWithNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationEnquiryWithNetwork(int iServiceProviderID, string sSelectedConnectionIDs, bool bWithBreakDown, string strDealerCode) {
            // sSelectedConnectionIDs is sent as one string, unlike the int arrays above, so the
            // caller builds it in whatever form the server reads. bWithBreakDown is sent as
            // xsd:boolean.
            object[] results = this.Invoke("ReconciliationEnquiryWithNetwork", new object[] {
                        iServiceProviderID,
                        sSelectedConnectionIDs,
                        bWithBreakDown,
                        strDealerCode});
            // The DataSet is rebuilt from the schema and data in the response, so its table layout
            // is decided by the server.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationEnquiryWithNetworkAsync(int iServiceProviderID, string sSelectedConnectionIDs, bool bWithBreakDown, string strDealerCode) {
            // Forwards the four arguments with a null token.
            this.ReconciliationEnquiryWithNetworkAsync(iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationEnquiryWithNetworkAsync(int iServiceProviderID, string sSelectedConnectionIDs, bool bWithBreakDown, string strDealerCode, object userState) {
            // Separate callback field for this enquiry operation.
            if ((this.ReconciliationEnquiryWithNetworkOperationCompleted == null)) {
                this.ReconciliationEnquiryWithNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationEnquiryWithNetworkOperationCompleted);
            }
            // Argument order: service provider, ID string, breakdown flag, dealer code.
            this.InvokeAsync("ReconciliationEnquiryWithNetwork", new object[] {
                        iServiceProviderID,
                        sSelectedConnectionIDs,
                        bWithBreakDown,
                        strDealerCode}, this.ReconciliationEnquiryWithNetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationEnquiryWithNetwork.
        /// </summary>
        private void OnReconciliationEnquiryWithNetworkOperationCompleted(object arg) {
            if ((this.ReconciliationEnquiryWithNetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet stays inside the Results array until the typed args expose it.
                this.ReconciliationEnquiryWithNetworkCompleted(this, new ReconciliationEnquiryWithNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommissionPaymentList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationCommissionPaymentList(int iCommissionPaymentID, string strDealerCode) {
            // Needs only a payment ID and dealer code;
            // ReconciliationCommissionPaymentComponentList below takes the same two arguments but
            // names a different operation.
            object[] results = this.Invoke("ReconciliationCommissionPaymentList", new object[] {
                        iCommissionPaymentID,
                        strDealerCode});
            // The response is cast to a DataSet; a null element yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationCommissionPaymentListAsync(int iCommissionPaymentID, string strDealerCode) {
            // Null token forwarding.
            this.ReconciliationCommissionPaymentListAsync(iCommissionPaymentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationCommissionPaymentListAsync(int iCommissionPaymentID, string strDealerCode, object userState) {
            // Own callback field for the payment list operation.
            if ((this.ReconciliationCommissionPaymentListOperationCompleted == null)) {
                this.ReconciliationCommissionPaymentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationCommissionPaymentListOperationCompleted);
            }
            // Two arguments, in declared order.
            this.InvokeAsync("ReconciliationCommissionPaymentList", new object[] {
                        iCommissionPaymentID,
                        strDealerCode}, this.ReconciliationCommissionPaymentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationCommissionPaymentList.
        /// </summary>
        private void OnReconciliationCommissionPaymentListOperationCompleted(object arg) {
            if ((this.ReconciliationCommissionPaymentListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the payment list event with the unpacked completion data.
                this.ReconciliationCommissionPaymentListCompleted(this, new ReconciliationCommissionPaymentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommissionPaymentComponen" +
            "tList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationCommissionPaymentComponentList(int iCommissionPaymentID, string strDealerCode) {
            // Same two arguments as the payment list call, but this is a distinct SOAP operation
            // with its own action string.
            object[] results = this.Invoke("ReconciliationCommissionPaymentComponentList", new object[] {
                        iCommissionPaymentID,
                        strDealerCode});
            // The returned DataSet is independent of the one from the payment list call; each call
            // builds its own.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationCommissionPaymentComponentListAsync(int iCommissionPaymentID, string strDealerCode) {
            // Null token forwarding.
            this.ReconciliationCommissionPaymentComponentListAsync(iCommissionPaymentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationCommissionPaymentComponentListAsync(int iCommissionPaymentID, string strDealerCode, object userState) {
            // Separate callback field, so payment and component list completions do not mix.
            if ((this.ReconciliationCommissionPaymentComponentListOperationCompleted == null)) {
                this.ReconciliationCommissionPaymentComponentListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationCommissionPaymentComponentListOperationCompleted);
            }
            // The name selects the component list method's metadata.
            this.InvokeAsync("ReconciliationCommissionPaymentComponentList", new object[] {
                        iCommissionPaymentID,
                        strDealerCode}, this.ReconciliationCommissionPaymentComponentListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the component list operation.
        /// </summary>
        private void OnReconciliationCommissionPaymentComponentListOperationCompleted(object arg) {
            if ((this.ReconciliationCommissionPaymentComponentListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ReconciliationCommissionPaymentComponentListCompleted with the unpacked
                // data.
                this.ReconciliationCommissionPaymentComponentListCompleted(this, new ReconciliationCommissionPaymentComponentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReconciliationPaymentSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is sent as schema plus diffgram, with row states included, and the server
            // returns a DataSet of its own rather than updating the one passed in.
            object[] results = this.Invoke("ReconciliationPaymentSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The caller receives a new DataSet object, so rows it holds in dsChanges are not
            // updated by this call.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReconciliationPaymentSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards the change set and dealer code with a null token.
            this.ReconciliationPaymentSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReconciliationPaymentSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Own lazily created callback for the payment save.
            if ((this.ReconciliationPaymentSaveOperationCompleted == null)) {
                this.ReconciliationPaymentSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReconciliationPaymentSaveOperationCompleted);
            }
            // The DataSet is serialized when the request is written.
            this.InvokeAsync("ReconciliationPaymentSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ReconciliationPaymentSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for ReconciliationPaymentSave.
        /// </summary>
        private void OnReconciliationPaymentSaveOperationCompleted(object arg) {
            if ((this.ReconciliationPaymentSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The saved DataSet reaches subscribers inside Results; check Error before using
                // it.
                this.ReconciliationPaymentSaveCompleted(this, new ReconciliationPaymentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionPaymentHistory", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionPaymentHistory(int iConnectionID, int iConnectionComponentID, string strDealerCode) {
            // Requests history for one connection and one connection component, scoped by dealer
            // code.
            object[] results = this.Invoke("CommissionPaymentHistory", new object[] {
                        iConnectionID,
                        iConnectionComponentID,
                        strDealerCode});
            // The history is returned as a DataSet whose tables come from the response schema.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionPaymentHistoryAsync(int iConnectionID, int iConnectionComponentID, string strDealerCode) {
            // Null token forwarding.
            this.CommissionPaymentHistoryAsync(iConnectionID, iConnectionComponentID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionPaymentHistoryAsync(int iConnectionID, int iConnectionComponentID, string strDealerCode, object userState) {
            // Separate callback field for the history operation, built on first use.
            if ((this.CommissionPaymentHistoryOperationCompleted == null)) {
                this.CommissionPaymentHistoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionPaymentHistoryOperationCompleted);
            }
            // Argument order: connection, component, dealer code.
            this.InvokeAsync("CommissionPaymentHistory", new object[] {
                        iConnectionID,
                        iConnectionComponentID,
                        strDealerCode}, this.CommissionPaymentHistoryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CommissionPaymentHistory.
        /// </summary>
        private void OnCommissionPaymentHistoryOperationCompleted(object arg) {
            if ((this.CommissionPaymentHistoryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CommissionPaymentHistoryCompleted, carrying the result, error, cancel
                // flag and caller token.
                this.CommissionPaymentHistoryCompleted(this, new CommissionPaymentHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
